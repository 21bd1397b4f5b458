Option Strict Off
Option Explicit On
Partial Class Form1
	Inherits System.Windows.Forms.Form
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		Me.ToolTipMain = New System.Windows.Forms.ToolTip(components)
		Me.MainMenu1 = New System.Windows.Forms.MenuStrip
		Me.Arkiv = New System.Windows.Forms.ToolStripMenuItem
		Me.Utskriftsformat = New System.Windows.Forms.ToolStripMenuItem
		Me.Skrivut = New System.Windows.Forms.ToolStripMenuItem
		Me.Avsluta = New System.Windows.Forms.ToolStripMenuItem
		Me.Redigera = New System.Windows.Forms.ToolStripMenuItem
		Me.Kopieraallt = New System.Windows.Forms.ToolStripMenuItem
		Me.Kopiera1 = New System.Windows.Forms.ToolStripMenuItem
		Me.Om = New System.Windows.Forms.ToolStripMenuItem
		Me.Frame4 = New System.Windows.Forms.GroupBox
		Me.AvslutaknpN = New System.Windows.Forms.Button
		Me.CMDialog1Open = New System.Windows.Forms.OpenFileDialog
		Me.CMDialog1Save = New System.Windows.Forms.SaveFileDialog
		Me.CMDialog1Font = New System.Windows.Forms.FontDialog
		Me.CMDialog1Color = New System.Windows.Forms.ColorDialog
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.vvsrör = New System.Windows.Forms.RadioButton
		Me.Köldmedierör = New System.Windows.Forms.RadioButton
		Me.Temperaturer = New System.Windows.Forms.RadioButton
		Me.Värmeövergångstal = New System.Windows.Forms.RadioButton
		Me.Värmeledning = New System.Windows.Forms.RadioButton
		Me.SEntropi = New System.Windows.Forms.RadioButton
		Me.Entropi = New System.Windows.Forms.RadioButton
		Me.SEntalpi = New System.Windows.Forms.RadioButton
		Me.Kraft = New System.Windows.Forms.RadioButton
		Me.Tryck = New System.Windows.Forms.RadioButton
		Me.EffektN = New System.Windows.Forms.RadioButton
		Me.EnergiN = New System.Windows.Forms.RadioButton
		Me.YtmassflödeN = New System.Windows.Forms.RadioButton
		Me.VolymflödeN = New System.Windows.Forms.RadioButton
		Me.MassflödeN = New System.Windows.Forms.RadioButton
		Me.KinVisco = New System.Windows.Forms.RadioButton
		Me.DynVisco = New System.Windows.Forms.RadioButton
		Me.Hastighet = New System.Windows.Forms.RadioButton
		Me.Volym = New System.Windows.Forms.RadioButton
		Me.Yta = New System.Windows.Forms.RadioButton
		Me.Värmeflöde = New System.Windows.Forms.RadioButton
		Me.Densitet = New System.Windows.Forms.RadioButton
		Me.MassaN = New System.Windows.Forms.RadioButton
		Me.Längd = New System.Windows.Forms.RadioButton
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Enhet1 = New System.Windows.Forms.ComboBox
		Me.Enhet2 = New System.Windows.Forms.ComboBox
		Me.Värde2 = New System.Windows.Forms.TextBox
		Me.Värde1 = New System.Windows.Forms.TextBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.Textbord = New System.Windows.Forms.TextBox
		Me.Läggtill = New System.Windows.Forms.Button
		Me.kopiera = New System.Windows.Forms.Button
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
		Me.MainMenu1.SuspendLayout()
		Me.Frame4.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame1.SuspendLayout()
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Arkiv, Me.Redigera, Me.Om})
		Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
		Me.MainMenu1.Name = "MainMenu1"
		Me.MainMenu1.Size = New System.Drawing.Size(500, 24)
		Me.MainMenu1.TabIndex = 35
		'
		'Arkiv
		'
		Me.Arkiv.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Utskriftsformat, Me.Skrivut, Me.Avsluta})
		Me.Arkiv.Name = "Arkiv"
		Me.Arkiv.Size = New System.Drawing.Size(46, 20)
		Me.Arkiv.Text = "Arkiv"
		'
		'Utskriftsformat
		'
		Me.Utskriftsformat.Name = "Utskriftsformat"
		Me.Utskriftsformat.Text = "Utskriftsformat"
		'
		'Skrivut
		'
		Me.Skrivut.Name = "Skrivut"
		Me.Skrivut.Size = New System.Drawing.Size(113, 22)
		Me.Skrivut.Text = "Skriv ut"
		'
		'Avsluta
		'
		Me.Avsluta.Name = "Avsluta"
		Me.Avsluta.Size = New System.Drawing.Size(113, 22)
		Me.Avsluta.Text = "Avsluta"
		'
		'Redigera
		'
		Me.Redigera.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Kopieraallt, Me.Kopiera1})
		Me.Redigera.Name = "Redigera"
		Me.Redigera.Size = New System.Drawing.Size(65, 20)
		Me.Redigera.Text = "Redigera"
		'
		'Kopieraallt
		'
		Me.Kopieraallt.Name = "Kopieraallt"
		Me.Kopieraallt.Size = New System.Drawing.Size(171, 22)
		Me.Kopieraallt.Text = "Kopiera allt"
		'
		'Kopiera1
		'
		Me.Kopiera1.Name = "Kopiera1"
		Me.Kopiera1.Size = New System.Drawing.Size(171, 22)
		Me.Kopiera1.Text = "Kopiera markering"
		'
		'Om
		'
		Me.Om.Name = "Om"
		Me.Om.Size = New System.Drawing.Size(39, 20)
		Me.Om.Text = "Om"
		'
		'Frame4
		'
		Me.Frame4.BackColor = System.Drawing.SystemColors.Control
		Me.Frame4.Controls.Add(Me.AvslutaknpN)
		Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame4.Location = New System.Drawing.Point(0, 352)
		Me.Frame4.Name = "Frame4"
		Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame4.Size = New System.Drawing.Size(500, 73)
		Me.Frame4.TabIndex = 34
		Me.Frame4.TabStop = False
		'
		'AvslutaknpN
		'
		Me.AvslutaknpN.BackColor = System.Drawing.SystemColors.Control
		Me.AvslutaknpN.Cursor = System.Windows.Forms.Cursors.Default
		Me.AvslutaknpN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.AvslutaknpN.ForeColor = System.Drawing.SystemColors.ControlText
		Me.AvslutaknpN.Location = New System.Drawing.Point(187, 16)
		Me.AvslutaknpN.Name = "AvslutaknpN"
		Me.AvslutaknpN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AvslutaknpN.Size = New System.Drawing.Size(107, 30)
		Me.AvslutaknpN.TabIndex = 35
		Me.AvslutaknpN.Text = "Avsluta"
		Me.AvslutaknpN.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.AvslutaknpN.UseVisualStyleBackColor = False
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.SystemColors.Control
		Me.Frame3.Controls.Add(Me.vvsrör)
		Me.Frame3.Controls.Add(Me.Köldmedierör)
		Me.Frame3.Controls.Add(Me.Temperaturer)
		Me.Frame3.Controls.Add(Me.Värmeövergångstal)
		Me.Frame3.Controls.Add(Me.Värmeledning)
		Me.Frame3.Controls.Add(Me.SEntropi)
		Me.Frame3.Controls.Add(Me.Entropi)
		Me.Frame3.Controls.Add(Me.SEntalpi)
		Me.Frame3.Controls.Add(Me.Kraft)
		Me.Frame3.Controls.Add(Me.Tryck)
		Me.Frame3.Controls.Add(Me.EffektN)
		Me.Frame3.Controls.Add(Me.EnergiN)
		Me.Frame3.Controls.Add(Me.YtmassflödeN)
		Me.Frame3.Controls.Add(Me.VolymflödeN)
		Me.Frame3.Controls.Add(Me.MassflödeN)
		Me.Frame3.Controls.Add(Me.KinVisco)
		Me.Frame3.Controls.Add(Me.DynVisco)
		Me.Frame3.Controls.Add(Me.Hastighet)
		Me.Frame3.Controls.Add(Me.Volym)
		Me.Frame3.Controls.Add(Me.Yta)
		Me.Frame3.Controls.Add(Me.Värmeflöde)
		Me.Frame3.Controls.Add(Me.Densitet)
		Me.Frame3.Controls.Add(Me.MassaN)
		Me.Frame3.Controls.Add(Me.Längd)
		Me.Frame3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame3.Location = New System.Drawing.Point(0, 184)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(500, 169)
		Me.Frame3.TabIndex = 9
		Me.Frame3.TabStop = False
		'
		'vvsrör
		'
		Me.vvsrör.BackColor = System.Drawing.SystemColors.Control
		Me.vvsrör.Cursor = System.Windows.Forms.Cursors.Default
		Me.vvsrör.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.vvsrör.ForeColor = System.Drawing.SystemColors.WindowText
		Me.vvsrör.Location = New System.Drawing.Point(333, 144)
		Me.vvsrör.Name = "vvsrör"
		Me.vvsrör.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.vvsrör.Size = New System.Drawing.Size(123, 16)
		Me.vvsrör.TabIndex = 33
		Me.vvsrör.TabStop = True
		Me.vvsrör.Text = "VVS-Rör"
		Me.vvsrör.UseVisualStyleBackColor = False
		'
		'Köldmedierör
		'
		Me.Köldmedierör.BackColor = System.Drawing.SystemColors.Control
		Me.Köldmedierör.Cursor = System.Windows.Forms.Cursors.Default
		Me.Köldmedierör.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Köldmedierör.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Köldmedierör.Location = New System.Drawing.Point(333, 120)
		Me.Köldmedierör.Name = "Köldmedierör"
		Me.Köldmedierör.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Köldmedierör.Size = New System.Drawing.Size(123, 16)
		Me.Köldmedierör.TabIndex = 32
		Me.Köldmedierör.TabStop = True
		Me.Köldmedierör.Text = "Köldmedierör"
		Me.Köldmedierör.UseVisualStyleBackColor = False
		'
		'Temperaturer
		'
		Me.Temperaturer.BackColor = System.Drawing.SystemColors.Control
		Me.Temperaturer.Cursor = System.Windows.Forms.Cursors.Default
		Me.Temperaturer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Temperaturer.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Temperaturer.Location = New System.Drawing.Point(333, 96)
		Me.Temperaturer.Name = "Temperaturer"
		Me.Temperaturer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Temperaturer.Size = New System.Drawing.Size(123, 16)
		Me.Temperaturer.TabIndex = 31
		Me.Temperaturer.TabStop = True
		Me.Temperaturer.Text = "Temperaturer"
		Me.Temperaturer.UseVisualStyleBackColor = False
		'
		'Värmeövergångstal
		'
		Me.Värmeövergångstal.BackColor = System.Drawing.SystemColors.Control
		Me.Värmeövergångstal.Cursor = System.Windows.Forms.Cursors.Default
		Me.Värmeövergångstal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Värmeövergångstal.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Värmeövergångstal.Location = New System.Drawing.Point(333, 72)
		Me.Värmeövergångstal.Name = "Värmeövergångstal"
		Me.Värmeövergångstal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Värmeövergångstal.Size = New System.Drawing.Size(123, 16)
		Me.Värmeövergångstal.TabIndex = 30
		Me.Värmeövergångstal.TabStop = True
		Me.Värmeövergångstal.Text = "Värmeövergångstal"
		Me.Värmeövergångstal.UseVisualStyleBackColor = False
		'
		'Värmeledning
		'
		Me.Värmeledning.BackColor = System.Drawing.SystemColors.Control
		Me.Värmeledning.Cursor = System.Windows.Forms.Cursors.Default
		Me.Värmeledning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Värmeledning.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Värmeledning.Location = New System.Drawing.Point(333, 48)
		Me.Värmeledning.Name = "Värmeledning"
		Me.Värmeledning.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Värmeledning.Size = New System.Drawing.Size(123, 16)
		Me.Värmeledning.TabIndex = 29
		Me.Värmeledning.TabStop = True
		Me.Värmeledning.Text = "Värmeledning"
		Me.Värmeledning.UseVisualStyleBackColor = False
		'
		'SEntropi
		'
		Me.SEntropi.BackColor = System.Drawing.SystemColors.Control
		Me.SEntropi.Cursor = System.Windows.Forms.Cursors.Default
		Me.SEntropi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SEntropi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SEntropi.Location = New System.Drawing.Point(213, 144)
		Me.SEntropi.Name = "SEntropi"
		Me.SEntropi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SEntropi.Size = New System.Drawing.Size(112, 16)
		Me.SEntropi.TabIndex = 28
		Me.SEntropi.TabStop = True
		Me.SEntropi.Text = "Specifik entropi"
		Me.SEntropi.UseVisualStyleBackColor = False
		'
		'Entropi
		'
		Me.Entropi.BackColor = System.Drawing.SystemColors.Control
		Me.Entropi.Cursor = System.Windows.Forms.Cursors.Default
		Me.Entropi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Entropi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Entropi.Location = New System.Drawing.Point(213, 120)
		Me.Entropi.Name = "Entropi"
		Me.Entropi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Entropi.Size = New System.Drawing.Size(112, 16)
		Me.Entropi.TabIndex = 27
		Me.Entropi.TabStop = True
		Me.Entropi.Text = "Entropi"
		Me.Entropi.UseVisualStyleBackColor = False
		'
		'SEntalpi
		'
		Me.SEntalpi.BackColor = System.Drawing.SystemColors.Control
		Me.SEntalpi.Cursor = System.Windows.Forms.Cursors.Default
		Me.SEntalpi.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SEntalpi.ForeColor = System.Drawing.SystemColors.WindowText
		Me.SEntalpi.Location = New System.Drawing.Point(213, 96)
		Me.SEntalpi.Name = "SEntalpi"
		Me.SEntalpi.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SEntalpi.Size = New System.Drawing.Size(112, 16)
		Me.SEntalpi.TabIndex = 26
		Me.SEntalpi.TabStop = True
		Me.SEntalpi.Text = "Specifik entalpi"
		Me.SEntalpi.UseVisualStyleBackColor = False
		'
		'Kraft
		'
		Me.Kraft.BackColor = System.Drawing.SystemColors.Control
		Me.Kraft.Cursor = System.Windows.Forms.Cursors.Default
		Me.Kraft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Kraft.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Kraft.Location = New System.Drawing.Point(213, 72)
		Me.Kraft.Name = "Kraft"
		Me.Kraft.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Kraft.Size = New System.Drawing.Size(112, 16)
		Me.Kraft.TabIndex = 25
		Me.Kraft.TabStop = True
		Me.Kraft.Text = "Kraft"
		Me.Kraft.UseVisualStyleBackColor = False
		'
		'Tryck
		'
		Me.Tryck.BackColor = System.Drawing.SystemColors.Control
		Me.Tryck.Cursor = System.Windows.Forms.Cursors.Default
		Me.Tryck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Tryck.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Tryck.Location = New System.Drawing.Point(213, 48)
		Me.Tryck.Name = "Tryck"
		Me.Tryck.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Tryck.Size = New System.Drawing.Size(112, 16)
		Me.Tryck.TabIndex = 24
		Me.Tryck.TabStop = True
		Me.Tryck.Text = "Tryck"
		Me.Tryck.UseVisualStyleBackColor = False
		'
		'EffektN
		'
		Me.EffektN.BackColor = System.Drawing.SystemColors.Control
		Me.EffektN.Cursor = System.Windows.Forms.Cursors.Default
		Me.EffektN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EffektN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EffektN.Location = New System.Drawing.Point(113, 144)
		Me.EffektN.Name = "EffektN"
		Me.EffektN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EffektN.Size = New System.Drawing.Size(92, 16)
		Me.EffektN.TabIndex = 23
		Me.EffektN.TabStop = True
		Me.EffektN.Text = "Effekt"
		Me.EffektN.UseVisualStyleBackColor = False
		'
		'EnergiN
		'
		Me.EnergiN.BackColor = System.Drawing.SystemColors.Control
		Me.EnergiN.Cursor = System.Windows.Forms.Cursors.Default
		Me.EnergiN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EnergiN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EnergiN.Location = New System.Drawing.Point(113, 120)
		Me.EnergiN.Name = "EnergiN"
		Me.EnergiN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EnergiN.Size = New System.Drawing.Size(92, 16)
		Me.EnergiN.TabIndex = 22
		Me.EnergiN.TabStop = True
		Me.EnergiN.Text = "Energi"
		Me.EnergiN.UseVisualStyleBackColor = False
		'
		'YtmassflödeN
		'
		Me.YtmassflödeN.BackColor = System.Drawing.SystemColors.Control
		Me.YtmassflödeN.Cursor = System.Windows.Forms.Cursors.Default
		Me.YtmassflödeN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.YtmassflödeN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.YtmassflödeN.Location = New System.Drawing.Point(113, 96)
		Me.YtmassflödeN.Name = "YtmassflödeN"
		Me.YtmassflödeN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.YtmassflödeN.Size = New System.Drawing.Size(92, 16)
		Me.YtmassflödeN.TabIndex = 21
		Me.YtmassflödeN.TabStop = True
		Me.YtmassflödeN.Text = "Massflöde/yta"
		Me.YtmassflödeN.UseVisualStyleBackColor = False
		'
		'VolymflödeN
		'
		Me.VolymflödeN.BackColor = System.Drawing.SystemColors.Control
		Me.VolymflödeN.Cursor = System.Windows.Forms.Cursors.Default
		Me.VolymflödeN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.VolymflödeN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.VolymflödeN.Location = New System.Drawing.Point(113, 72)
		Me.VolymflödeN.Name = "VolymflödeN"
		Me.VolymflödeN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.VolymflödeN.Size = New System.Drawing.Size(92, 16)
		Me.VolymflödeN.TabIndex = 20
		Me.VolymflödeN.TabStop = True
		Me.VolymflödeN.Text = "Volymflöde"
		Me.VolymflödeN.UseVisualStyleBackColor = False
		'
		'MassflödeN
		'
		Me.MassflödeN.BackColor = System.Drawing.SystemColors.Control
		Me.MassflödeN.Cursor = System.Windows.Forms.Cursors.Default
		Me.MassflödeN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MassflödeN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MassflödeN.Location = New System.Drawing.Point(113, 48)
		Me.MassflödeN.Name = "MassflödeN"
		Me.MassflödeN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MassflödeN.Size = New System.Drawing.Size(92, 16)
		Me.MassflödeN.TabIndex = 19
		Me.MassflödeN.TabStop = True
		Me.MassflödeN.Text = "Massflöde"
		Me.MassflödeN.UseVisualStyleBackColor = False
		'
		'KinVisco
		'
		Me.KinVisco.BackColor = System.Drawing.SystemColors.Control
		Me.KinVisco.Cursor = System.Windows.Forms.Cursors.Default
		Me.KinVisco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.KinVisco.ForeColor = System.Drawing.SystemColors.WindowText
		Me.KinVisco.Location = New System.Drawing.Point(7, 144)
		Me.KinVisco.Name = "KinVisco"
		Me.KinVisco.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.KinVisco.Size = New System.Drawing.Size(100, 16)
		Me.KinVisco.TabIndex = 18
		Me.KinVisco.TabStop = True
		Me.KinVisco.Text = "Kin Viskositet"
		Me.KinVisco.UseVisualStyleBackColor = False
		'
		'DynVisco
		'
		Me.DynVisco.BackColor = System.Drawing.SystemColors.Control
		Me.DynVisco.Cursor = System.Windows.Forms.Cursors.Default
		Me.DynVisco.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DynVisco.ForeColor = System.Drawing.SystemColors.WindowText
		Me.DynVisco.Location = New System.Drawing.Point(7, 120)
		Me.DynVisco.Name = "DynVisco"
		Me.DynVisco.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DynVisco.Size = New System.Drawing.Size(100, 16)
		Me.DynVisco.TabIndex = 17
		Me.DynVisco.TabStop = True
		Me.DynVisco.Text = "Dyn Viskositet"
		Me.DynVisco.UseVisualStyleBackColor = False
		'
		'Hastighet
		'
		Me.Hastighet.BackColor = System.Drawing.SystemColors.Control
		Me.Hastighet.Cursor = System.Windows.Forms.Cursors.Default
		Me.Hastighet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Hastighet.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Hastighet.Location = New System.Drawing.Point(7, 96)
		Me.Hastighet.Name = "Hastighet"
		Me.Hastighet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Hastighet.Size = New System.Drawing.Size(100, 16)
		Me.Hastighet.TabIndex = 16
		Me.Hastighet.TabStop = True
		Me.Hastighet.Text = "Hastighet"
		Me.Hastighet.UseVisualStyleBackColor = False
		'
		'Volym
		'
		Me.Volym.BackColor = System.Drawing.SystemColors.Control
		Me.Volym.Cursor = System.Windows.Forms.Cursors.Default
		Me.Volym.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Volym.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Volym.Location = New System.Drawing.Point(7, 72)
		Me.Volym.Name = "Volym"
		Me.Volym.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Volym.Size = New System.Drawing.Size(100, 16)
		Me.Volym.TabIndex = 15
		Me.Volym.TabStop = True
		Me.Volym.Text = "Volym"
		Me.Volym.UseVisualStyleBackColor = False
		'
		'Yta
		'
		Me.Yta.BackColor = System.Drawing.SystemColors.Control
		Me.Yta.Cursor = System.Windows.Forms.Cursors.Default
		Me.Yta.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Yta.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Yta.Location = New System.Drawing.Point(7, 48)
		Me.Yta.Name = "Yta"
		Me.Yta.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Yta.Size = New System.Drawing.Size(100, 16)
		Me.Yta.TabIndex = 14
		Me.Yta.TabStop = True
		Me.Yta.Text = "Yta"
		Me.Yta.UseVisualStyleBackColor = False
		'
		'Värmeflöde
		'
		Me.Värmeflöde.BackColor = System.Drawing.SystemColors.Control
		Me.Värmeflöde.Cursor = System.Windows.Forms.Cursors.Default
		Me.Värmeflöde.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Värmeflöde.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Värmeflöde.Location = New System.Drawing.Point(333, 24)
		Me.Värmeflöde.Name = "Värmeflöde"
		Me.Värmeflöde.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Värmeflöde.Size = New System.Drawing.Size(123, 16)
		Me.Värmeflöde.TabIndex = 13
		Me.Värmeflöde.TabStop = True
		Me.Värmeflöde.Text = "Värmeflöde"
		Me.Värmeflöde.UseVisualStyleBackColor = False
		'
		'Densitet
		'
		Me.Densitet.BackColor = System.Drawing.SystemColors.Control
		Me.Densitet.Cursor = System.Windows.Forms.Cursors.Default
		Me.Densitet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Densitet.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Densitet.Location = New System.Drawing.Point(213, 24)
		Me.Densitet.Name = "Densitet"
		Me.Densitet.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Densitet.Size = New System.Drawing.Size(112, 16)
		Me.Densitet.TabIndex = 12
		Me.Densitet.TabStop = True
		Me.Densitet.Text = "Densitet"
		Me.Densitet.UseVisualStyleBackColor = False
		'
		'MassaN
		'
		Me.MassaN.BackColor = System.Drawing.SystemColors.Control
		Me.MassaN.Cursor = System.Windows.Forms.Cursors.Default
		Me.MassaN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MassaN.ForeColor = System.Drawing.SystemColors.WindowText
		Me.MassaN.Location = New System.Drawing.Point(113, 24)
		Me.MassaN.Name = "MassaN"
		Me.MassaN.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MassaN.Size = New System.Drawing.Size(92, 16)
		Me.MassaN.TabIndex = 11
		Me.MassaN.TabStop = True
		Me.MassaN.Text = "Massa"
		Me.MassaN.UseVisualStyleBackColor = False
		'
		'Längd
		'
		Me.Längd.BackColor = System.Drawing.SystemColors.Control
		Me.Längd.Cursor = System.Windows.Forms.Cursors.Default
		Me.Längd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Längd.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Längd.Location = New System.Drawing.Point(7, 24)
		Me.Längd.Name = "Längd"
		Me.Längd.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Längd.Size = New System.Drawing.Size(100, 16)
		Me.Längd.TabIndex = 10
		Me.Längd.TabStop = True
		Me.Längd.Text = "Längd"
		Me.Längd.UseVisualStyleBackColor = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.Enhet1)
		Me.Frame2.Controls.Add(Me.Enhet2)
		Me.Frame2.Controls.Add(Me.Värde2)
		Me.Frame2.Controls.Add(Me.Värde1)
		Me.Frame2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame2.Location = New System.Drawing.Point(0, 136)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(500, 49)
		Me.Frame2.TabIndex = 4
		Me.Frame2.TabStop = False
		'
		'Enhet1
		'
		Me.Enhet1.BackColor = System.Drawing.SystemColors.Window
		Me.Enhet1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Enhet1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Enhet1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Enhet1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Enhet1.Location = New System.Drawing.Point(100, 16)
		Me.Enhet1.Name = "Enhet1"
		Me.Enhet1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Enhet1.Size = New System.Drawing.Size(127, 21)
		Me.Enhet1.TabIndex = 6
		'
		'Enhet2
		'
		Me.Enhet2.BackColor = System.Drawing.SystemColors.Window
		Me.Enhet2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Enhet2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.Enhet2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Enhet2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Enhet2.Location = New System.Drawing.Point(367, 16)
		Me.Enhet2.Name = "Enhet2"
		Me.Enhet2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Enhet2.Size = New System.Drawing.Size(109, 21)
		Me.Enhet2.TabIndex = 8
		'
		'Värde2
		'
		Me.Värde2.AcceptsReturn = True
		Me.Värde2.BackColor = System.Drawing.SystemColors.Control
		Me.Värde2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Värde2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Värde2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Värde2.ForeColor = System.Drawing.Color.Black
		Me.Värde2.Location = New System.Drawing.Point(240, 16)
		Me.Värde2.MaxLength = 0
		Me.Värde2.Name = "Värde2"
		Me.Värde2.ReadOnly = True
		Me.Värde2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Värde2.Size = New System.Drawing.Size(127, 20)
		Me.Värde2.TabIndex = 7
		Me.Värde2.Text = "Text2"
		Me.Värde2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Värde1
		'
		Me.Värde1.AcceptsReturn = True
		Me.Värde1.BackColor = System.Drawing.SystemColors.Window
		Me.Värde1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Värde1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Värde1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Värde1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Värde1.Location = New System.Drawing.Point(7, 16)
		Me.Värde1.MaxLength = 0
		Me.Värde1.Name = "Värde1"
		Me.Värde1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Värde1.Size = New System.Drawing.Size(95, 20)
		Me.Värde1.TabIndex = 5
		Me.Värde1.Text = "1"
		Me.Värde1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'Frame1
		'
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.Textbord)
		Me.Frame1.Controls.Add(Me.Läggtill)
		Me.Frame1.Controls.Add(Me.kopiera)
		Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Frame1.Location = New System.Drawing.Point(0, 24)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(500, 113)
		Me.Frame1.TabIndex = 0
		Me.Frame1.TabStop = False
		'
		'Textbord
		'
		Me.Textbord.AcceptsReturn = True
		Me.Textbord.BackColor = System.Drawing.SystemColors.Window
		Me.Textbord.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Textbord.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.Textbord.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Textbord.ForeColor = System.Drawing.SystemColors.WindowText
		Me.Textbord.Location = New System.Drawing.Point(7, 8)
		Me.Textbord.MaxLength = 0
		Me.Textbord.Multiline = True
		Me.Textbord.Name = "Textbord"
		Me.Textbord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Textbord.Size = New System.Drawing.Size(332, 99)
		Me.Textbord.TabIndex = 3
		'
		'Läggtill
		'
		Me.Läggtill.BackColor = System.Drawing.SystemColors.Control
		Me.Läggtill.Cursor = System.Windows.Forms.Cursors.Default
		Me.Läggtill.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Läggtill.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Läggtill.Location = New System.Drawing.Point(347, 56)
		Me.Läggtill.Name = "Läggtill"
		Me.Läggtill.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Läggtill.Size = New System.Drawing.Size(129, 30)
		Me.Läggtill.TabIndex = 2
		Me.Läggtill.Text = "Lägg till text till textbord"
		Me.Läggtill.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.Läggtill.UseVisualStyleBackColor = False
		'
		'kopiera
		'
		Me.kopiera.BackColor = System.Drawing.SystemColors.Control
		Me.kopiera.Cursor = System.Windows.Forms.Cursors.Default
		Me.kopiera.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.kopiera.ForeColor = System.Drawing.SystemColors.ControlText
		Me.kopiera.Location = New System.Drawing.Point(347, 16)
		Me.kopiera.Name = "kopiera"
		Me.kopiera.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.kopiera.Size = New System.Drawing.Size(129, 30)
		Me.kopiera.TabIndex = 1
		Me.kopiera.Text = "Ersätt text i textbord"
		Me.kopiera.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
		Me.kopiera.UseVisualStyleBackColor = False
		'
		'PrintPreviewDialog1
		'
		Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
		Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
		Me.PrintPreviewDialog1.Enabled = True
		Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
		Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
		Me.PrintPreviewDialog1.Visible = False
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Window
		Me.ClientSize = New System.Drawing.Size(500, 427)
		Me.Controls.Add(Me.Frame4)
		Me.Controls.Add(Me.Frame3)
		Me.Controls.Add(Me.Frame2)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.MainMenu1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(44, 122)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Enhetskonvertering Ver. 3.0"
		Me.MainMenu1.ResumeLayout(False)
		Me.MainMenu1.PerformLayout()
		Me.Frame4.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.Frame2.ResumeLayout(False)
		Me.Frame2.PerformLayout()
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
