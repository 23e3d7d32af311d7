Partial Class CutThroat
    Inherits System.Windows.Forms.Form

    Public WithEvents lblS1 As System.Windows.Forms.Label
    Public WithEvents timerlabel As System.Windows.Forms.Label
    Public WithEvents clocklabel As System.Windows.Forms.Label
    Public WithEvents namelabel As System.Windows.Forms.Label
    Public WithEvents Labelteam As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Labeltimerstate As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblQuestion As System.Windows.Forms.Label
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents gbScienceBowl As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnQuestionSB As System.Windows.Forms.Button
    Friend WithEvents btnRepeatSB As System.Windows.Forms.Button
    Friend WithEvents btnAnsSB As System.Windows.Forms.Button
    Friend WithEvents btnSolution As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents gbQuestTools As System.Windows.Forms.GroupBox
    Friend WithEvents btnAskQuestion As System.Windows.Forms.Button
    Friend WithEvents lblAns As System.Windows.Forms.Label
    Friend WithEvents btnRptQuestion As System.Windows.Forms.Button
    Friend WithEvents btnAnswer As System.Windows.Forms.Button
    Friend WithEvents lbl10 As System.Windows.Forms.Label
End Class
