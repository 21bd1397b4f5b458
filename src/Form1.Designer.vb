Partial Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents Läggtill As System.Windows.Forms.Button
    Public WithEvents kopiera As System.Windows.Forms.Button
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
End Class
