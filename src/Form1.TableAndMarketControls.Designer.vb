Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox63 As TextBox
    Friend WithEvents Label99 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label93 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label65 As Label
    Friend WithEvents CheckBox2 As CheckBox
End Class
