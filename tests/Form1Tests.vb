Imports System.Drawing.Printing

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Drives the main window as the program builds it: its default instance, shown, with the real events raised
' by setting a control's Text, SelectedIndex or Checked, by focus, or by clicking.
Public Class Form1Tests
	''' <summary>
	''' Every test shares this one default instance, so unit choices, board text and print settings
	''' carry over from test to test. This is why parallel test runs are turned off for the
	''' assembly.
	''' </summary>
	Private ReadOnly f As Form1 = Form1.DefInstance

	Public Sub New()
		' The form is shown only once. DoEvents lets its pending window messages run before any
		' test sets a control.
		If Not f.Visible Then f.Show()
		Application.DoEvents()
	End Sub

	' A quantity chosen as the keyboard chooses it: checked, then focused.
	Private Sub Choose(ByVal quantity As RadioButton)
		' The button is checked before it gets focus. Moving focus to Värde1 first makes the
		' button's Enter event run again, even when the button already had focus.
		quantity.Checked = True
		f.Värde1.Focus()
		quantity.Focus()
		Application.DoEvents()
	End Sub

	<Fact>
	Public Sub MainWindow_OpensWithTitleMenusAndQuantities()
		Assert.Equal("Enhetskonvertering Ver. 3.0", f.Text)
		Assert.Equal({"Arkiv", "Redigera", "Om"}, f.MainMenu1.Items.Cast(Of ToolStripItem).Select(Function(m) m.Text))
		Assert.Equal(24, f.Frame3.Controls.OfType(Of RadioButton).Count())
	End Sub

	<Fact>
	Public Sub Om_OpensTheAboutDialog_AndOkClosesIt()
		Dim seen As String = Nothing
		' Every 100 ms the timer looks for an open omallt form. When it finds one, it stops itself
		' so it acts once, records the title and label, and clicks OK. This lets a dialog that Om
		' shows and waits on be closed from inside its own message loop.
		Dim closer As New Timer With {.Interval = 100}
		AddHandler closer.Tick, Sub()
			Dim about As omallt = Application.OpenForms.OfType(Of omallt).FirstOrDefault()
			If about Is Nothing Then Return
			closer.Stop()
			seen = about.Text & " / " & about.Label1.Text
			about.CommandOK.PerformClick()
		End Sub
		closer.Start()
		f.Om.PerformClick()
		Assert.Equal("Om / Enhetskonvertering Ver. 3.0", seen)
		Assert.Empty(Application.OpenForms.OfType(Of omallt))
	End Sub

	<Fact>
	Public Sub Längd_ConvertsAndReconvertsOnEachChangeOfUnitOrValue()
		' Traced: 1 in Längd's default pair gives 10. Moving Enhet2 to index 4 gives 39.37…, and 2
		' then gives 78.74016. Moving Enhet1 to index 1 divides that by ten, giving 7.874016.
		f.Värde1.Text = "1"
		Choose(f.Längd)
		Assert.Equal("10", f.Värde2.Text)
		f.Enhet2.SelectedIndex = 4
		Assert.StartsWith("39.37", f.Värde2.Text)
		f.Värde1.Text = "2"
		Assert.Equal("78.74016", f.Värde2.Text)
		f.Enhet1.SelectedIndex = 1
		Assert.Equal("7.874016", f.Värde2.Text)
		' A single space is the one text that leaves the result as it was.
		f.Värde1.Text = " "
		Assert.Equal("7.874016", f.Värde2.Text)
	End Sub

	<Fact>
	Public Sub FactorResults_AreWrittenOutByMagnitude()
		Choose(f.Längd)
		f.Enhet1.SelectedIndex = 7
		f.Enhet2.SelectedIndex = 3
		f.Värde1.Text = "10"
		' 10 from index 7 to index 3 gives 16093440. Index 0 then reads 16093.44, a thousandth of
		' that figure.
		Assert.Equal("16093440", f.Värde2.Text)
		f.Enhet2.SelectedIndex = 0
		Assert.Equal("16093.44", f.Värde2.Text)
		f.Värde1.Text = "1"
		f.Enhet1.SelectedIndex = 3
		f.Enhet2.SelectedIndex = 7
		' A very small result is checked as plain digits with no exponent, just as the large ones
		' above.
		Assert.Equal("0.000000621", f.Värde2.Text)
	End Sub

	<Fact>
	Public Sub Temperatures_ConvertByFormula()
		f.Värde1.Text = "100"
		Choose(f.Temperaturer)
		' 100 becomes 212 in the default pair. Going from index 3 to index 0, 273.15 becomes 0.
		Assert.Equal("212", f.Värde2.Text)
		f.Enhet1.SelectedIndex = 3
		f.Enhet2.SelectedIndex = 0
		f.Värde1.Text = "273.15"
		Assert.Equal("0", f.Värde2.Text)
	End Sub

	<Fact>
	Public Sub AfterTemperaturer_AQuantityChosenWithTheMouse_ConvertsItsDefaultPair()
		f.Värde1.Text = "1"
		Choose(f.Temperaturer)
		' The mouse focuses the button first, so Enter runs before the click checks it.
		f.Värde1.Focus()
		f.Längd.Focus()
		Application.DoEvents()
		' The button is checked only after it already has focus, which is the reverse of the order
		' Choose uses.
		f.Längd.Checked = True
		Assert.Equal("10", f.Värde2.Text)
	End Sub

	<Fact>
	Public Sub PipeTables_GiveTheChosenSizesFigure()
		f.Värde1.Text = "10"
		Choose(f.Köldmedierör)
		' For the pipe quantities, the result is a figure followed by its unit. Enhet2 index 2
		' gives a figure ending in " dm³".
		Assert.Equal("6.35 mm", f.Värde2.Text)
		f.Enhet2.SelectedIndex = 2
		Assert.StartsWith("0.16982", f.Värde2.Text)
		Assert.EndsWith(" dm³", f.Värde2.Text)
		Choose(f.vvsrör)
		f.Enhet1.SelectedIndex = 4
		f.Enhet2.SelectedIndex = 0
		' Enhet1 index 4 is checked by its text, so the assertion names the pipe size being
		' converted.
		Assert.Equal("m Koppar 15 mm", f.Enhet1.Text)
		Assert.Equal("13 mm", f.Värde2.Text)
		f.Enhet2.SelectedIndex = 2
		Assert.StartsWith("1.3273", f.Värde2.Text)
		Assert.EndsWith(" dm³", f.Värde2.Text)
	End Sub

	<Fact>
	Public Sub Värde1_KeyPress_TakesACommaAsAPeriod()
		Dim comma As New KeyPressEventArgs(","c)
		' OnKeyPress is protected, so reflection calls it on Värde1. This raises the box's
		' KeyPress handlers with a comma.
		GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Värde1, {comma})
		Assert.Equal("."c, comma.KeyChar)
		' The comma becomes a period and Handled stays False, so the key is still typed.
		Assert.False(comma.Handled)
	End Sub

	<Fact>
	Public Sub QuantitiesWithNewLists_ConvertTheirDefaultPair()
		f.Värde1.Text = "1"
		Dim results As New List(Of String)
		For Each quantity In {f.Hastighet, f.Kraft, f.Entropi, f.KinVisco}
			Choose(quantity)
			' Each line reads "source unit = result target unit", using the pair each quantity
			' selects when chosen.
			results.Add(f.Enhet1.Text & " = " & f.Värde2.Text & " " & f.Enhet2.Text)
		Next
		Assert.Equal({"m/s SI = 3.6 km/h", "Newton (N) SI = 0.001 kN", "J/K SI = 0.001 kJ/K", "m²/s SI = 1000000 cSt (mm²/s)"}, results)
	End Sub

	<Fact>
	Public Sub ErsättText_ReplacesTheBoardWithTheCurrentLine()
		f.Värde1.Text = "1"
		Choose(f.Längd)
		f.Textbord.Text = "gammal rad"
		' The board is replaced with a line of the form "value source = result target".
		f.kopiera.PerformClick()
		Assert.Equal("1 meter (m) SI = 10 dm", f.Textbord.Text)
	End Sub

	<Fact>
	Public Sub LäggTillText_AppendsLinesAfterALineBreak()
		f.Värde1.Text = "1"
		Choose(f.Längd)
		f.Textbord.Text = ""
		' A second line is joined to the first with vbCrLf, and no break comes before the first.
		f.Läggtill.PerformClick()
		f.Värde1.Text = "2"
		f.Läggtill.PerformClick()
		Assert.Equal("1 meter (m) SI = 10 dm" & vbCrLf & "2 meter (m) SI = 20 dm", f.Textbord.Text)
	End Sub

	<Fact>
	Public Sub Kopiera_PutsTheBoardOrItsSelectionOnTheClipboard()
		f.Textbord.Text = "1 m = 10 dm"
		f.Kopieraallt.PerformClick()
		Assert.Equal("1 m = 10 dm", Clipboard.GetText())
		' Characters 6 to 10 of "1 m = 10 dm" are "10 dm".
		f.Textbord.Select(6, 5)
		f.Kopiera1.PerformClick()
		Assert.Equal("10 dm", Clipboard.GetText())
	End Sub

	<Fact>
	Public Sub Utskriftsformat_OkSetsTheMarginsHeaderAndFooter_CancelKeepsThem()
		Dim dialog As PrintFormat = PrintFormat.DefInstance
		dialog.Show()
		' Margins are kept in hundredths of an inch, so these centimetre values map as follows:
		' 1.27/2.54×100 = 50, 2.54 gives 100, 5.08 gives 200 and 0.508 gives 20. They land as
		' left, right, top and bottom.
		dialog.TextLeft.Text = "1.27" : dialog.TextRight.Text = "2.54" : dialog.TextTop.Text = "5.08" : dialog.TextBottom.Text = "0.508"
		dialog.TextHeader.Text = "Sidhuvud" : dialog.TextFooter.Text = "Sidfot"
		dialog.CommandOK.PerformClick()
		Assert.Equal(New Margins(50, 100, 200, 20), f.PrintDocument1.DefaultPageSettings.Margins)
		Assert.Equal("Sidhuvud", Header)
		Assert.Equal("Sidfot", Footer)
		dialog = PrintFormat.DefInstance
		dialog.Show()
		dialog.TextLeft.Text = "9" : dialog.TextHeader.Text = "annat"
		' Cancel after editing the left margin and the header leaves the values set by OK above.
		dialog.CommandCancel.PerformClick()
		Assert.Equal(New Margins(50, 100, 200, 20), f.PrintDocument1.DefaultPageSettings.Margins)
		Assert.Equal("Sidhuvud", Header)
	End Sub

	<Fact>
	Public Sub SkrivUt_DrawsThePageWithHeaderAboveAndFooterBelowTheMargins()
		f.Textbord.Text = "1 m = 10 dm"
		f.PrintDocument1.DefaultPageSettings.Margins = New Margins(100, 100, 100, 100)
		Header = "Sidhuvud" : Footer = "Sidfot"
		' The preview controller draws pages into bitmaps instead of printing them, and Single
		' checks that exactly one page came out.
		Dim preview As New PreviewPrintController()
		f.PrintDocument1.PrintController = preview
		f.PrintDocument1.Print()
		Dim page As Bitmap = preview.GetPreviewPageInfo().Single().Image
		Dim m As Margins = f.PrintDocument1.DefaultPageSettings.Margins
		Dim bottom As Integer = page.Height - m.Bottom
		' With 100-unit margins, the header must put ink in rows 80–98, just above the top margin.
		' The board text shows ink lower down, and the footer shows ink just under the bottom
		' margin.
		Assert.True(Ink(page, m.Left + 2, m.Top - 20, m.Top - 2) > 0, "header")
		Assert.True(Ink(page, m.Left + 2, m.Top + 45, m.Top + 65) > 0, "board")
		Assert.True(Ink(page, m.Left + 2, bottom + 2, bottom + 20) > 0, "footer")
		' With an empty header, the band above the top margin must stay blank. This also leaves
		' Header and Footer empty for the other tests.
		Header = "" : Footer = ""
		preview = New PreviewPrintController()
		f.PrintDocument1.PrintController = preview
		f.PrintDocument1.Print()
		page = preview.GetPreviewPageInfo().Single().Image
		Assert.Equal(0, Ink(page, m.Left + 2, m.Top - 20, m.Top - 2))
	End Sub

	' Dark pixels in the rows from top to bottom, over 200 pixels from x on.
	Private Shared Function Ink(ByVal page As Bitmap, ByVal x As Integer, ByVal top As Integer, ByVal bottom As Integer) As Integer
		Dim dark As Integer = 0
		' Both row bounds are included, and each row is scanned across 200 pixels. A pixel counts
		' as dark when its brightness is under 0.5.
		For y = top To bottom
			For i = x To x + 199
				If page.GetPixel(i, y).GetBrightness() < 0.5 Then dark += 1
			Next
		Next
		Return dark
	End Function
End Class
