<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class omallt
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	Public WithEvents CommandOK As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.CommandOK = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.CommandOK.Location = New System.Drawing.Point(104, 48)
		Me.CommandOK.Name = "CommandOK"
		Me.CommandOK.Size = New System.Drawing.Size(73, 25)
		Me.CommandOK.TabIndex = 0
		Me.CommandOK.Text = "OK"
		Me.Label1.Location = New System.Drawing.Point(8, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(265, 16)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Enhetskonvertering Ver. 3.0"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.AcceptButton = Me.CommandOK
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(281, 85)
		Me.Controls.Add(Me.CommandOK)
		Me.Controls.Add(Me.Label1)
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "omallt"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Om"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
