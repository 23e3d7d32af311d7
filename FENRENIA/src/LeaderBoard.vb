' Declares the controls and fields of a partial Windows Forms leaderboard window, along with its
' constructor and disposal. The constructor first decides whether this instance becomes the single
' shared default instance, and only then calls InitializeComponent. Dispose releases the
' components container before the base form is disposed. Most fields are Public so other code can
' read or set scores, team numbers and times directly.
Imports System.Reflection
Imports VB = Microsoft.VisualBasic
Imports Microsoft.Win32

Partial Friend Class LeaderBoard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these timers', buttons' and labels'
    ''' events.
    ''' </summary>
    Public WithEvents TimerBlink As System.Windows.Forms.Timer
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
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents TextLabel As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lbl8 As System.Windows.Forms.Label
    Public WithEvents lbl7 As System.Windows.Forms.Label
    Public WithEvents lbl6 As System.Windows.Forms.Label
    Public WithEvents _L5_4 As System.Windows.Forms.Label
    Public WithEvents _L4_3 As System.Windows.Forms.Label
    Public WithEvents lbl5 As System.Windows.Forms.Label
    Public WithEvents lbl2 As System.Windows.Forms.Label
    Public WithEvents lbl1 As System.Windows.Forms.Label
    Public WithEvents lblT8 As System.Windows.Forms.Label
    Public WithEvents lblT7 As System.Windows.Forms.Label
    Public WithEvents lblT6 As System.Windows.Forms.Label
    Public WithEvents lblT5 As System.Windows.Forms.Label
    Public WithEvents lblT4 As System.Windows.Forms.Label
    Public WithEvents lblT3 As System.Windows.Forms.Label
    Public WithEvents lblT2 As System.Windows.Forms.Label
    Public WithEvents lblT1 As System.Windows.Forms.Label
    Public WithEvents lblS8 As System.Windows.Forms.Label
    Public WithEvents lblS7 As System.Windows.Forms.Label
    Public WithEvents lblS6 As System.Windows.Forms.Label
    Public WithEvents lblS5 As System.Windows.Forms.Label
    Public WithEvents lblS4 As System.Windows.Forms.Label
    Public WithEvents lblS3 As System.Windows.Forms.Label
    Public WithEvents lblS2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Holds one default instance per process; the constructor only assigns it while it is still
    ''' Nothing.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As LeaderBoard
    ''' <summary>
    ''' When True, the next instance built becomes the default instance without the entry-point
    ''' check.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Dim JustStarting As Boolean

    Dim FourCh As New Collection

    Public AlphaTeam, BetaTeam, GammaTeam As Short
    Public ScoreIncreasedFlag As Boolean

    ''' <summary>
    ''' Declared As Object, so every use of i is late-bound.
    ''' </summary>
    Private i As Object
    Dim nError As Short

    Public ndigit1 As Short
    Private alphascore, betascore As Short

    Public bonustime, tossuptime, auxillarytime, timeouttime As Short
    Public Increment As Short

    ''' <summary>
    ''' Has no As clause, so it is typed Object, unlike the Boolean bbetateam below it.
    ''' </summary>
    Private bAlphateam

    Private bbetateam As Boolean

    Private splayer As String

    Public Pl As Integer

    Dim lretval As Integer
    Dim keypressed As Short
    Dim s As String

    Public pngFile As String

    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance is registered, and later instances leave the stored
        ' one unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' EntryPoint is Nothing when the assembly has no entry point, so this line can
                    ' throw; the empty Catch swallows that, and the instance is then simply not
                    ' registered.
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
        ' When Disposing is False (the finalizer path), the components container is left alone,
        ' and only the base form's cleanup runs.
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, whether or not components existed, so the base form releases its own
        ' handle.
        MyBase.Dispose(Disposing)
    End Sub

End Class
