<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PrintFormat
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				Try
					'For the start-up form, the first instance created is the default instance.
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
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTipMain As System.Windows.Forms.ToolTip
	Public WithEvents TextFooter As System.Windows.Forms.TextBox
	Public WithEvents TextHeader As System.Windows.Forms.TextBox
	Public WithEvents CommandCancel As System.Windows.Forms.Button
	Public WithEvents CommandOK As System.Windows.Forms.Button
	Public WithEvents TextBottom As System.Windows.Forms.TextBox
	Public WithEvents TextRight As System.Windows.Forms.TextBox
	Public WithEvents TextTop As System.Windows.Forms.TextBox
	Public WithEvents TextLeft As System.Windows.Forms.TextBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintFormat))
		Me.ToolTipMain = New System.Windows.Forms.ToolTip(components)
		Me.TextFooter = New System.Windows.Forms.TextBox
		Me.TextHeader = New System.Windows.Forms.TextBox
		Me.CommandCancel = New System.Windows.Forms.Button
		Me.CommandOK = New System.Windows.Forms.Button
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.TextBottom = New System.Windows.Forms.TextBox
		Me.TextRight = New System.Windows.Forms.TextBox
		Me.TextTop = New System.Windows.Forms.TextBox
		Me.TextLeft = New System.Windows.Forms.TextBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		Me.TextFooter.AcceptsReturn = True
		Me.TextFooter.AutoSize = False
		Me.TextFooter.BackColor = System.Drawing.SystemColors.Window
		Me.TextFooter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextFooter.CausesValidation = True
		Me.TextFooter.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextFooter.Enabled = True
		Me.TextFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextFooter.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextFooter.HideSelection = True
		Me.TextFooter.Location = New System.Drawing.Point(72, 48)
		Me.TextFooter.MaxLength = 0
		Me.TextFooter.Multiline = False
		Me.TextFooter.Name = "TextFooter"
		Me.TextFooter.ReadOnly = False
		Me.TextFooter.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextFooter.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TextFooter.Size = New System.Drawing.Size(113, 19)
		Me.TextFooter.TabIndex = 10
		Me.TextFooter.TabStop = True
		Me.TextFooter.Text = "Sida &p"
		Me.TextFooter.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TextFooter.Visible = True
		Me.TextHeader.AcceptsReturn = True
		Me.TextHeader.AutoSize = False
		Me.TextHeader.BackColor = System.Drawing.SystemColors.Window
		Me.TextHeader.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextHeader.CausesValidation = True
		Me.TextHeader.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextHeader.Enabled = True
		Me.TextHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextHeader.HideSelection = True
		Me.TextHeader.Location = New System.Drawing.Point(72, 16)
		Me.TextHeader.MaxLength = 0
		Me.TextHeader.Multiline = False
		Me.TextHeader.Name = "TextHeader"
		Me.TextHeader.ReadOnly = False
		Me.TextHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextHeader.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TextHeader.Size = New System.Drawing.Size(113, 19)
		Me.TextHeader.TabIndex = 9
		Me.TextHeader.TabStop = True
		Me.TextHeader.Text = "&f"
		Me.TextHeader.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TextHeader.Visible = True
		Me.CommandCancel.BackColor = System.Drawing.SystemColors.Control
		Me.CommandCancel.CausesValidation = True
		Me.CommandCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.CommandCancel.Enabled = True
		Me.CommandCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CommandCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CommandCancel.Location = New System.Drawing.Point(208, 40)
		Me.CommandCancel.Name = "CommandCancel"
		Me.CommandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CommandCancel.Size = New System.Drawing.Size(73, 25)
		Me.CommandCancel.TabIndex = 8
		Me.CommandCancel.TabStop = True
		Me.CommandCancel.Text = "Avbryt"
		Me.CommandCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CommandCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.CommandOK.BackColor = System.Drawing.SystemColors.Control
		Me.CommandOK.CausesValidation = True
		Me.CommandOK.Cursor = System.Windows.Forms.Cursors.Default
		Me.CommandOK.Enabled = True
		Me.CommandOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CommandOK.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CommandOK.Location = New System.Drawing.Point(208, 8)
		Me.CommandOK.Name = "CommandOK"
		Me.CommandOK.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CommandOK.Size = New System.Drawing.Size(73, 25)
		Me.CommandOK.TabIndex = 7
		Me.CommandOK.TabStop = True
		Me.CommandOK.Text = "OK"
		Me.CommandOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.CommandOK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Frame1.BackColor = System.Drawing.SystemColors.Window
		Me.Frame1.Controls.Add(Me.TextBottom)
		Me.Frame1.Controls.Add(Me.TextRight)
		Me.Frame1.Controls.Add(Me.TextTop)
		Me.Frame1.Controls.Add(Me.TextLeft)
		Me.Frame1.Controls.Add(Me.Label4)
		Me.Frame1.Controls.Add(Me.Label3)
		Me.Frame1.Controls.Add(Me.Label2)
		Me.Frame1.Controls.Add(Me.Label1)
		Me.Frame1.Enabled = True
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame1.Location = New System.Drawing.Point(8, 72)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(273, 89)
		Me.Frame1.TabIndex = 0
		Me.Frame1.Text = "Marginaler"
		Me.Frame1.Visible = True
		Me.TextBottom.AcceptsReturn = True
		Me.TextBottom.AutoSize = False
		Me.TextBottom.BackColor = System.Drawing.SystemColors.Window
		Me.TextBottom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextBottom.CausesValidation = True
		Me.TextBottom.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextBottom.Enabled = True
		Me.TextBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextBottom.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextBottom.HideSelection = True
		Me.TextBottom.Location = New System.Drawing.Point(192, 56)
		Me.TextBottom.MaxLength = 0
		Me.TextBottom.Multiline = False
		Me.TextBottom.Name = "TextBottom"
		Me.TextBottom.ReadOnly = False
		Me.TextBottom.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextBottom.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TextBottom.Size = New System.Drawing.Size(65, 19)
		Me.TextBottom.TabIndex = 14
		Me.TextBottom.TabStop = True
		Me.TextBottom.Text = "2.54"
		Me.TextBottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TextBottom.Visible = True
		Me.TextRight.AcceptsReturn = True
		Me.TextRight.AutoSize = False
		Me.TextRight.BackColor = System.Drawing.SystemColors.Window
		Me.TextRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextRight.CausesValidation = True
		Me.TextRight.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextRight.Enabled = True
		Me.TextRight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextRight.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextRight.HideSelection = True
		Me.TextRight.Location = New System.Drawing.Point(192, 32)
		Me.TextRight.MaxLength = 0
		Me.TextRight.Multiline = False
		Me.TextRight.Name = "TextRight"
		Me.TextRight.ReadOnly = False
		Me.TextRight.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextRight.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TextRight.Size = New System.Drawing.Size(65, 19)
		Me.TextRight.TabIndex = 13
		Me.TextRight.TabStop = True
		Me.TextRight.Text = "1.91"
		Me.TextRight.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TextRight.Visible = True
		Me.TextTop.AcceptsReturn = True
		Me.TextTop.AutoSize = False
		Me.TextTop.BackColor = System.Drawing.SystemColors.Window
		Me.TextTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextTop.CausesValidation = True
		Me.TextTop.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextTop.Enabled = True
		Me.TextTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextTop.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextTop.HideSelection = True
		Me.TextTop.Location = New System.Drawing.Point(72, 56)
		Me.TextTop.MaxLength = 0
		Me.TextTop.Multiline = False
		Me.TextTop.Name = "TextTop"
		Me.TextTop.ReadOnly = False
		Me.TextTop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextTop.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TextTop.Size = New System.Drawing.Size(65, 19)
		Me.TextTop.TabIndex = 12
		Me.TextTop.TabStop = True
		Me.TextTop.Text = "2.54"
		Me.TextTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TextTop.Visible = True
		Me.TextLeft.AcceptsReturn = True
		Me.TextLeft.AutoSize = False
		Me.TextLeft.BackColor = System.Drawing.SystemColors.Window
		Me.TextLeft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.TextLeft.CausesValidation = True
		Me.TextLeft.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TextLeft.Enabled = True
		Me.TextLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TextLeft.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TextLeft.HideSelection = True
		Me.TextLeft.Location = New System.Drawing.Point(72, 32)
		Me.TextLeft.MaxLength = 0
		Me.TextLeft.Multiline = False
		Me.TextLeft.Name = "TextLeft"
		Me.TextLeft.ReadOnly = False
		Me.TextLeft.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TextLeft.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me.TextLeft.Size = New System.Drawing.Size(65, 19)
		Me.TextLeft.TabIndex = 11
		Me.TextLeft.TabStop = True
		Me.TextLeft.Text = "1.91"
		Me.TextLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me.TextLeft.Visible = True
		Me.Label4.AutoSize = True
		Me.Label4.BackColor = System.Drawing.SystemColors.Window
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Enabled = True
		Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label4.Location = New System.Drawing.Point(144, 56)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(39, 13)
		Me.Label4.TabIndex = 4
		Me.Label4.Text = "&Under:"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label4.UseMnemonic = True
		Me.Label4.Visible = True
		Me.Label3.AutoSize = True
		Me.Label3.BackColor = System.Drawing.SystemColors.Window
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Enabled = True
		Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label3.Location = New System.Drawing.Point(144, 32)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(39, 13)
		Me.Label3.TabIndex = 3
		Me.Label3.Text = "Hö&ger:"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label2.AutoSize = True
		Me.Label2.BackColor = System.Drawing.SystemColors.Window
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Enabled = True
		Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label2.Location = New System.Drawing.Point(16, 56)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(32, 13)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "&Över:"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.SystemColors.Window
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Enabled = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label1.Location = New System.Drawing.Point(16, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(48, 13)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "&Vänster:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label6.AutoSize = True
		Me.Label6.BackColor = System.Drawing.SystemColors.Window
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Enabled = True
		Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label6.Location = New System.Drawing.Point(8, 16)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(58, 13)
		Me.Label6.TabIndex = 6
		Me.Label6.Text = "Sid&huvud:"
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label6.UseMnemonic = True
		Me.Label6.Visible = True
		Me.Label5.AutoSize = True
		Me.Label5.BackColor = System.Drawing.SystemColors.Window
		Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Enabled = True
		Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Label5.Location = New System.Drawing.Point(8, 48)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(38, 13)
		Me.Label5.TabIndex = 5
		Me.Label5.Text = "Sid&fot:"
		Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label5.UseMnemonic = True
		Me.Label5.Visible = True
		Me.AcceptButton = Me.CommandOK
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(292, 171)
		Me.ControlBox = True
		Me.Controls.Add(Me.TextFooter)
		Me.Controls.Add(Me.TextHeader)
		Me.Controls.Add(Me.CommandCancel)
		Me.Controls.Add(Me.CommandOK)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Enabled = True
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.HelpButton = False
		Me.KeyPreview = False
		Me.Location = New System.Drawing.Point(123, 147)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "PrintFormat"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Utskriftsformat"
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Frame1.ResumeLayout(False)
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
