Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents GroupBox7 As System.Windows.Forms.GroupBox
End Class
