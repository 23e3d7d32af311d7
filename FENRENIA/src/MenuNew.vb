' Declares the controls and fields of a Windows Forms menu form: menu items, group boxes, radio
' buttons, labels and two text boxes, plus four public form-level fields. Declaring the controls
' WithEvents lets methods of the class bind to their events with Handles clauses. The imports make
' HID, interop, socket and speech namespaces available in this file.
Imports HidAgentLib
Imports HIDagentX
Imports HIDagentXControl1
Imports System.Runtime.InteropServices 'used to call to dll
Imports System.Net.Sockets
Imports System.Speech                           'Imports this classs to allow Text-To-Speech syntheses
Imports System.Speech.Synthesis                 'Imports this classs to allow Text-To-Speech syntheses

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MenuNew
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With Friend access, any code in the same assembly can reach these controls. WithEvents moves
    ''' bound handlers from the old control to the new one whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents ChangeNumberOfTeamsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuestionToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComputerModeratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextToSpeechEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VoiceRecorderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Both boxes hold raw text, so any numeric use of team or player counts must parse and check
    ''' it first.
    ''' </summary>
    Friend WithEvents tbTeams As System.Windows.Forms.TextBox
    Friend WithEvents tbPlayersPerTeam As System.Windows.Forms.TextBox
    Friend WithEvents KeepMatchStatsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewStatsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoteCompetitionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HostToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents omitStatDisplayToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassicScoreboard9X16ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

#Region "Form Level Variables"
    ''' <summary>
    ''' These fields have no initializers, so the strings start as Nothing and MyColor starts as
    ''' Color.Empty until something assigns them.
    ''' </summary>
    Public strA As String
    Public strResult As String
    Public SetUpFile As String
    Public MyColor As Color

#End Region

End Class
