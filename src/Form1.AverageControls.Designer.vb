Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label24 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents Label42 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents Label47 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents Label49 As Label
    Friend WithEvents Label48 As Label
End Class
