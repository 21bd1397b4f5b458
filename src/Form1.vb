' Declares a Windows Forms window and its controls: a menu strip, a group of radio buttons, two
' combo boxes and two text boxes, file, font and color dialogs, and a print document with a
' preview dialog. Main starts the message loop on this form. A shared VB6-style default instance
' is kept in step with the constructor, so the first Form1 built becomes that instance. Closing
' the form disposes it, and the next DefInstance read builds a fresh one.
Imports Microsoft.VisualBasic.Compatibility
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	''' <summary>
	''' Windows Forms needs a single-threaded apartment for dialogs, the clipboard and similar
	''' COM-based features.
	''' </summary>
	<System.STAThread()> _
	Public Shared Sub Main()
		' This constructs a Form1, and the constructor records that first instance as the shared
		' default instance.
		System.Windows.Forms.Application.Run(My.Forms.Form1)
	End Sub
	''' <summary>
	''' Holds the shared default instance. It may hold a disposed form until the getter replaces it.
	''' </summary>
	Shared m_vb6FormDefInstance As Form1
	''' <summary>
	''' True only while the getter is constructing, so the constructor knows to claim the shared
	''' slot.
	''' </summary>
	Shared m_InitializingDefInstance As Boolean
	Public Shared Property DefInstance() As Form1
		Get
			' A closed form is disposed by ReleaseResources, so this check gives a new, usable
			' form after the window has been closed.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New Form1()
				m_InitializingDefInstance = False
			End If
			' Assigning to the property name sets the getter's return value.
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As Form1)
			m_vb6FormDefInstance = Value
		End Set
	End Property
	Public Sub New()
		MyBase.New()
		' Only a constructor run while the slot is empty can claim it, so later instances never
		' replace the default.
		If m_vb6FormDefInstance Is Nothing Then
			If m_InitializingDefInstance Then
				m_vb6FormDefInstance = Me
			Else
				' EntryPoint is Nothing when the assembly has no entry point, and reading
				' DeclaringType then throws. The empty Catch swallows that, and the instance stays
				' unclaimed.
				Try
					'For the start-up form, the first instance created is the default instance.
					If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
						m_vb6FormDefInstance = Me
					End If
				Catch
				End Try
			End If
		End If
		' The flag is true only while InitializeComponent runs.
		isInitializingComponent = True
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		isInitializingComponent = False
	End Sub
	''' <summary>
	''' Disposes on Closed so a later DefInstance read sees IsDisposed and creates a new form.
	''' </summary>
	Private Sub ReleaseResources(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		Dispose(True)
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' The designer's component container is released only on an explicit dispose, not from a
		' finalizer.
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
	Public WithEvents Utskriftsformat As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Skrivut As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Avsluta As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Arkiv As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Kopieraallt As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Kopiera1 As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Redigera As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents Om As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	Public CMDialog1Open As System.Windows.Forms.OpenFileDialog
	Public CMDialog1Save As System.Windows.Forms.SaveFileDialog
	Public CMDialog1Font As System.Windows.Forms.FontDialog
	Public CMDialog1Color As System.Windows.Forms.ColorDialog
	Public WithEvents AvslutaknpN As System.Windows.Forms.Button
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents vvsrör As System.Windows.Forms.RadioButton
	Public WithEvents Köldmedierör As System.Windows.Forms.RadioButton
	Public WithEvents Temperaturer As System.Windows.Forms.RadioButton
	Public WithEvents Värmeövergångstal As System.Windows.Forms.RadioButton
	Public WithEvents Värmeledning As System.Windows.Forms.RadioButton
	Public WithEvents SEntropi As System.Windows.Forms.RadioButton
	Public WithEvents Entropi As System.Windows.Forms.RadioButton
	Public WithEvents SEntalpi As System.Windows.Forms.RadioButton
	Public WithEvents Kraft As System.Windows.Forms.RadioButton
	Public WithEvents Tryck As System.Windows.Forms.RadioButton
	Public WithEvents EffektN As System.Windows.Forms.RadioButton
	Public WithEvents EnergiN As System.Windows.Forms.RadioButton
	Public WithEvents YtmassflödeN As System.Windows.Forms.RadioButton
	Public WithEvents VolymflödeN As System.Windows.Forms.RadioButton
	Public WithEvents MassflödeN As System.Windows.Forms.RadioButton
	Public WithEvents KinVisco As System.Windows.Forms.RadioButton
	Public WithEvents DynVisco As System.Windows.Forms.RadioButton
	Public WithEvents Hastighet As System.Windows.Forms.RadioButton
	Public WithEvents Volym As System.Windows.Forms.RadioButton
	Public WithEvents Yta As System.Windows.Forms.RadioButton
	Public WithEvents Värmeflöde As System.Windows.Forms.RadioButton
	Public WithEvents Densitet As System.Windows.Forms.RadioButton
	Public WithEvents MassaN As System.Windows.Forms.RadioButton
	Public WithEvents Längd As System.Windows.Forms.RadioButton
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Enhet1 As System.Windows.Forms.ComboBox
	Public WithEvents Enhet2 As System.Windows.Forms.ComboBox
	Public WithEvents Värde2 As System.Windows.Forms.TextBox
	Public WithEvents Värde1 As System.Windows.Forms.TextBox
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents Textbord As System.Windows.Forms.TextBox
	Public WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Public WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
	Private isInitializingComponent As Boolean
#End Region 
End Class
