' Collects page margins in centimetres and header and footer text, then on OK applies the margins
' to Form1's print document and stores the header and footer text. A shared default instance is
' created on first use and again once disposed. Closing by either button raises Closed, which
' disposes the form, so the next DefInstance access builds a fresh one.
Partial Friend Class PrintFormat
	Inherits System.Windows.Forms.Form

	Private Shared m_vb6FormDefInstance As PrintFormat
	Private Shared m_InitializingDefInstance As Boolean

	Public Shared Property DefInstance() As PrintFormat
		Get
			' A closed form is disposed by ReleaseResources, so a disposed instance is replaced,
			' not reused.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New PrintFormat()
				m_InitializingDefInstance = False
			End If
			DefInstance = m_vb6FormDefInstance
		End Get
		Set(ByVal Value As PrintFormat)
			m_vb6FormDefInstance = Value
		End Set
	End Property

	Private Sub ReleaseResources(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Closed
		Me.Dispose(True)
	End Sub

	Private Sub CommandCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandCancel.Click
		Me.Close()
	End Sub

	Private Sub CommandOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandOK.Click
		Dim BottomMargin As Double
		' Val reads only the leading number, so "2.5cm" gives 2.5 and empty or non-numeric text
		' gives 0.
		Dim LeftMargin As Double = Val(Me.TextLeft.Text)
		Dim RightMargin As Double = Val(Me.TextRight.Text)
		Dim TopMargin As Double = Val(Me.TextTop.Text)
		BottomMargin = Val(Me.TextBottom.Text)
		' The main window prints with these margins, turned from cm into hundredths of an inch.
		Form1.DefInstance.PrintDocument1.DefaultPageSettings.Margins = New System.Drawing.Printing.Margins(LeftMargin / 2.54 * 100, RightMargin / 2.54 * 100, TopMargin / 2.54 * 100, BottomMargin / 2.54 * 100)

		Header = Me.TextHeader.Text
		Footer = Me.TextFooter.Text

		' Closing raises Closed, which disposes this instance.
		Me.Close()
	End Sub

	Private Sub PrintFormat_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim BottomMargin As String, LeftMargin As String
		Me.TextLeft.Text = LeftMargin
		Dim RightMargin As String
		Me.TextRight.Text = RightMargin
		Dim TopMargin As String
		Me.TextTop.Text = TopMargin
		Me.TextBottom.Text = BottomMargin

		Dim Footer As String, Header As String
		Me.TextHeader.Text = Header
		Me.TextFooter.Text = Footer
	End Sub
End Class
