' Shows one question from the shared PC_Consts table each time the form is activated. Reveals an
' answer on request, hides the form, and writes a hover or click hint into LabelText. The shared
' counter PC_Consts.Qnum is advanced on every activation before DisplayQuestion reads it, so the
' answer button and the display always use the current question number. One default instance is
' kept in shared fields so other code can reach this form through DefInstance.
Imports System.Windows.Forms

Partial Friend Class FormQuestion
    Inherits System.Windows.Forms.Form
#Region "Upgrade Support "
    Private Shared m_vb6FormDefInstance As FormQuestion
    Private Shared m_InitializingDefInstance As Boolean
    ''' <summary>
    ''' Builds a new form whenever the stored one is missing or disposed, so callers always get a
    ''' usable form. The initializing flag makes the constructor register itself as the default
    ''' instance.
    ''' </summary>
    Public Shared Property DefInstance() As FormQuestion
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New FormQuestion()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As FormQuestion)
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region
    Dim Q(50) As String ' Question array
    Dim A(50) As String ' Answer Array
    Dim Sound(50) As String ' Name of sound file that is played when answer is displayed
    Dim Pic(50) As String ' Name of Picture that is displayed when answer is displayed

    Public Sub New()
        MyBase.New()
        ' Only the first instance becomes the default. Later instances built directly with New
        ' leave the stored one untouched.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Any exception from the entry point lookup is swallowed, so construction never
                ' fails here. In that case the form just does not become the default.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub CommandAnswer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandAnswer.Click

        LabelAnswer.Visible = True
        ' A holds indices 0 to 50, so a Qnum above 50 throws an IndexOutOfRangeException.
        LabelAnswer.Text = A(PC_Consts.Qnum)
    End Sub

    Private Sub CommandAnswer_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles CommandAnswer.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        LabelText.Text = "Click to display answer to question."
    End Sub

    Private Sub CommandHide_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandHide.Click

        ' Hides the shared default instance rather than disposing it. DefInstance then returns the
        ' same form, with its state, next time.
        DefInstance.Hide()
    End Sub

    Private Sub CommandHide_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles CommandHide.MouseMove
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        LabelText.Text = "Click here to hide the Question Display and return to ScoreBoard."
    End Sub

    Private Sub CommandView_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        MsgBox("This screen will display ALL questions and answers for this Question Set.")
    End Sub

    Private Sub CommandView_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        LabelText.Text = "Click to show ALL questions and answers in Question Set."
    End Sub

    Private Sub FormQuestion_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus, not only on first show. So Qnum 3
        ' becomes 4 and question 4 is displayed on every return to this form.
        PC_Consts.Qnum = PC_Consts.Qnum + 1

        DisplayQuestion()

    End Sub

    Private Sub LabelQuestionSmall_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LabelQuestionSmall.Click
        LabelText.Text = "Clicking on the ScoreBoard Timer will display next question, start timer, and arm system."

    End Sub

    Private Sub Picture1_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Picture1.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        LabelText.Text = "Clicking on the ScoreBoard Timer will display next question, start timer, and arm system."

    End Sub
    'Modified to exclude the need for an answer.
    Public Sub DisplayQuestion()
        ' When QuestShowFlag is false, the label keeps its previous text but is still made
        ' visible.
        If PC_Consts.QuestShowFlag = True Then
            LabelQuestion.Text = PC_Consts.txtQuestions(PC_Consts.Qnum, 1)
        End If
        LabelQuestion.Visible = True
        ' Reading aloud is independent of showing, so the question can be spoken while its text
        ' stays hidden.
        If PC_Consts.QuestReadFlag = True Then
            Voice.speak(PC_Consts.txtQuestions(PC_Consts.Qnum, 1), 3)
        End If
    End Sub

End Class
