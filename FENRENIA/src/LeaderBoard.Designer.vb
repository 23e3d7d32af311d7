Partial Class LeaderBoard
    Inherits System.Windows.Forms.Form

    Public WithEvents lblS1 As System.Windows.Forms.Label
    Public WithEvents timerlabel As System.Windows.Forms.Label
    Public WithEvents Labelteam As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Labeltimerstate As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents lblAns As System.Windows.Forms.Label
    Friend WithEvents gbQuestTools As System.Windows.Forms.GroupBox
    Friend WithEvents btnAskQuestion As System.Windows.Forms.Button
    Friend WithEvents btnRptQuestion As System.Windows.Forms.Button
    Friend WithEvents btnAnswer As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents gbScienceBowl As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnQuestionSB As System.Windows.Forms.Button
    Friend WithEvents btnRepeatSB As System.Windows.Forms.Button
    Friend WithEvents btnAnsSB As System.Windows.Forms.Button
    Friend WithEvents btnSolution As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Public WithEvents clocklabel As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents namelabel As System.Windows.Forms.Label
End Class
