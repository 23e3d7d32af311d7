' Partial Windows Forms form class that declares a set of label controls and a group of public and
' private score, time, flag and text fields. Its constructor builds the controls, and disposing it
' releases its component container before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ScoreboardNew
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in this partial class attach to these labels through Handles
    ''' clauses; each field stays Nothing until it is assigned.
    ''' </summary>
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label

    ''' <summary>
    ''' In VB.NET all three names here are Short, so each starts at 0.
    ''' </summary>
    Public AlphaTeam, BetaTeam, GammaTeam As Short
    Public ScoreIncreasedFlag As Boolean
    Public oldSlideNumber As Integer
    Dim i As Object

    Dim nError As Short
    Public ndigit1 As Short
    ''' <summary>
    ''' Short limits each score to -32768 through 32767.
    ''' </summary>
    Dim alphascore, betascore As Short 'scores for teams
    Public bonustime, tossuptime As Short
    Public auxillarytime As Short
    Public timeouttime As Short
    Public Increment As Short
    Dim bAlphateam As Object
    Dim bbetateam As Boolean
    Dim splayer As String
    Public Pl As Integer
    Dim lretval As Integer
    Dim keypressed As Short
    Dim s As String

    Public pngFile As String

    ''' <summary>
    ''' InitializeComponent must run before any code touches the labels, or they are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose (disposing True), and the null
            ' check covers a form that never created its container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running this in Finally makes sure the base form is disposed even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
