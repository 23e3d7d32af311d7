' Declares a Windows Forms form with its buttons, radio buttons, labels and timers, plus public
' and private fields for teams, scores and timing values. The constructor first decides whether
' this instance becomes the shared default instance and then builds the controls through
' InitializeComponent. Dispose releases the components container before handing off to the base
' form. Only the first instance to qualify is kept as the default, so later instances never
' replace it.
Partial Class CutThroat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container of components, released in Dispose only when it is not Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip

    Public WithEvents TimerBlink As System.Windows.Forms.Timer
    Public WithEvents CommandShowAll As System.Windows.Forms.Button
    Public WithEvents Option1 As System.Windows.Forms.RadioButton
    Public WithEvents Option5 As System.Windows.Forms.RadioButton
    Public WithEvents Option10 As System.Windows.Forms.RadioButton
    Public WithEvents ResponseTimer As System.Windows.Forms.Timer
    Public WithEvents Timer2 As System.Windows.Forms.Timer
    Public WithEvents porttimer As System.Windows.Forms.Timer
    Public WithEvents soundtimer As System.Windows.Forms.Timer
    Public WithEvents Commandsetupmenu As System.Windows.Forms.Button
    Public WithEvents CommandB As System.Windows.Forms.Button
    Public WithEvents CommandA As System.Windows.Forms.Button
    Public WithEvents CommandT As System.Windows.Forms.Button
    Public WithEvents Command20 As System.Windows.Forms.Button
    Public WithEvents TextLabel As System.Windows.Forms.Label
    Public WithEvents ScoreLabel As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblT10 As System.Windows.Forms.Label
    Public WithEvents lblT9 As System.Windows.Forms.Label
    Public WithEvents lblT8 As System.Windows.Forms.Label
    Public WithEvents lblT7 As System.Windows.Forms.Label
    Public WithEvents lblT6 As System.Windows.Forms.Label
    Public WithEvents lblT5 As System.Windows.Forms.Label
    Public WithEvents lblT4 As System.Windows.Forms.Label
    Public WithEvents lblT3 As System.Windows.Forms.Label
    Public WithEvents lblT2 As System.Windows.Forms.Label
    Public WithEvents lblT1 As System.Windows.Forms.Label
    Public WithEvents lblS10 As System.Windows.Forms.Label
    Public WithEvents lblS9 As System.Windows.Forms.Label
    Public WithEvents lblS8 As System.Windows.Forms.Label
    Public WithEvents lblS7 As System.Windows.Forms.Label
    Public WithEvents lblS6 As System.Windows.Forms.Label
    Public WithEvents lblS5 As System.Windows.Forms.Label
    Public WithEvents lblS4 As System.Windows.Forms.Label
    Public WithEvents lblS3 As System.Windows.Forms.Label
    Public WithEvents lblS2 As System.Windows.Forms.Label

#Region "Upgrade Support "
    ''' <summary>
    ''' Shared default instance, assigned only while it is still Nothing, so it is set at most once.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As CutThroat
    ''' <summary>
    ''' When True, the next instance built while no default exists becomes the default without
    ''' checking the entry point.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Private JustStarting As Boolean
#End Region
    Dim FourCh As New Collection

    Public AlphaTeam As Short
    Public BetaTeam As Short
    Public GammaTeam As Short
    Public ScoreIncreasedFlag As Boolean

    ''' <summary>
    ''' Declared with no As clause, so its type is Object.
    ''' </summary>
    Dim i
    Dim nError As Short
    Public ndigit1 As Short
    Dim alphascore As Short
    Dim betascore As Short
    Public bonustime As Short
    Public tossuptime As Short
    Public auxillarytime As Short
    Public timeouttime As Short
    Public Increment As Short
    Public CutNumber As Integer


    ''' <summary>
    ''' Also declared with no As clause, so it is typed Object, while bbetateam below is Boolean.
    ''' </summary>
    Dim bAlphateam
    Dim bbetateam As Boolean
    Dim splayer As String

    Public Pl As Integer

    Dim lretval As Integer
    Dim keypressed As Short
    Dim s As String
    Public pngFile As String

    Public Sub New()
        MyBase.New()
        ' A default already set leaves this instance unregistered; it still runs
        ' InitializeComponent below.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' The empty Catch swallows any failure of the reflection lookup. For example,
                ' EntryPoint is Nothing when there is no entry method, and the default instance
                ' simply stays unset.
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

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False on the finalizer path, so components is released only on an explicit
        ' Dispose call.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case, whether or not components existed.
        MyBase.Dispose(Disposing)
    End Sub
End Class
