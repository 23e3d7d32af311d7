' Defines part of a Windows Forms scoreboard window: its controls, its timers, and its team, score
' and timing values. The constructor may record the first qualifying instance in a shared field,
' and then builds the controls through InitializeComponent. Dispose releases the component
' container and then lets the base form clean up. Other parts of the class read and change the
' public score and time fields.
Imports System.Math
Imports System.Threading
Partial Friend Class ScoreBoard
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' The timers are declared WithEvents, so handlers can attach to their Tick events through
    ''' Handles clauses.
    ''' </summary>
    Public WithEvents TimerBlink As System.Windows.Forms.Timer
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
    Public WithEvents bscorelabel As System.Windows.Forms.Label
    Public WithEvents LabelBeta As System.Windows.Forms.Label
    Public WithEvents LabelGamma As System.Windows.Forms.Label
    Public WithEvents Labelalpha As System.Windows.Forms.Label
    Public WithEvents gscorelabel As System.Windows.Forms.Label
    Public WithEvents ascorelabel As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents timerlabel As System.Windows.Forms.Label
    Public WithEvents ClockLabel As System.Windows.Forms.Label
    Public WithEvents namelabel As System.Windows.Forms.Label
    Public WithEvents Labelteam As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents gbQuestTools As System.Windows.Forms.GroupBox
    Friend WithEvents btnRptQuestion As System.Windows.Forms.Button
    Friend WithEvents btnAnswer As System.Windows.Forms.Button
    Friend WithEvents btnAskQuestion As System.Windows.Forms.Button
    Friend WithEvents lblAns As System.Windows.Forms.Label
    Public WithEvents Option10 As System.Windows.Forms.RadioButton
    Public WithEvents Option5 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' Shared default instance of the form. Only the constructor sets it, and only while it is
    ''' still Nothing.
    ''' </summary>
    Private Shared m_vb6FormDefInstance As ScoreBoard
    ''' <summary>
    ''' When this is True, the next constructed form becomes the default instance without the
    ''' entry-point check.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Dim JustStarting As Boolean
    Public AlphaTeam As Short
    Public BetaTeam As Short
    Public GammaTeam As Short
    'holds all X4 nomenclature
    Dim FourCh As New Collection

    'UPGRADE_NOTE: Object i may not be destroyed until it is garbage collected.
    Dim i As Object, nError As Short
    Public ndigit1 As Short
    Dim alphascore, betascore As Short
    Public bonustime, tossuptime, auxillarytime, timeouttime, Increment As Short
    ''' <summary>
    ''' With no As clause, this field is typed Object, unlike the Boolean bbetateam below it.
    ''' </summary>
    Dim bAlphateam
    Dim bbetateam As Boolean
    Dim splayer As String
    Public Pl As Integer
    Dim lretval As Integer
    Dim keypressed As Short
    Dim s As String
    Public pngFile As String
    Public ScoreIncreasedFlag As Boolean
    Public oldSlideNumber As Integer

    ''' <summary>
    ''' MyBase.New runs first, so the form base is ready before the default instance is recorded or
    ''' the controls are built.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' Once a default instance exists, later forms never replace it.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    ' A form becomes the default only when the program's startup method is
                    ' declared in ScoreBoard. If EntryPoint is Nothing, reading DeclaringType
                    ' throws, and the empty Catch lets construction continue.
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

    ''' <summary>
    ''' The component container is disposed only on an explicit dispose (Disposing True) and only if
    ''' it was created.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's own resources are released even when
        ' there is no container.
        MyBase.Dispose(Disposing)
    End Sub
End Class
