' Fills the two unit lists, Enhet1 and Enhet2, for whichever quantity the user picks. It also
' keeps a text board of finished conversions that can be previewed and printed. Each Enter or
' CheckedChanged handler clears both lists, adds unit names in display order, and tags each item
' with an integer code through VB6.SetItemData. It then selects item 0 in Enhet1 and item 1 in
' Enhet2. The copper-pipe mode also loads the Rör table, whose row and column numbers match the
' codes it gives Enhet1 and Enhet2. Läggtill_Click and kopiera_Click write lines of the form value
' unit = value unit into Textbord, which Skrivut_Click offers through a print preview.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Printing


Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches to copper-pipe mode. Rows 1–12 of Rör are the twelve pipe sizes listed in Enhet1,
    ''' and columns 1–7 are the seven properties listed in Enhet2, so each list item's code is the
    ''' matching Rör index.
    ''' </summary>
    Private Sub Köldmedierör_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Köldmedierör.CheckedChanged
        ' With Option Strict Off, Checked is read by late binding on the Object sender. The
        ' handler acts only when the box becomes checked, so unchecking it from another handler
        ' does nothing.
        If eventSender.Checked Then
            ' Setting Checked during the designer's initialization raises this event too; the flag
            ' stops that from loading Rör and the lists before the form is ready.
            If isInitializingComponent Then Exit Sub
            Dim NewIndex, MyIndex As Integer
            ' -1 is only a starting value; each Items.Add below overwrites it with the index of
            ' the item just added.
            MyIndex = -1 : NewIndex = -1

            ' Column 1 matches Innerdiameter (code 1), and row r matches the pipe item carrying
            ' code r.
            Rör(1, 1) = 4.65
            Rör(2, 1) = 7.829
            Rör(3, 1) = 11.0#
            Rör(4, 1) = 14.075
            Rör(5, 1) = 16.91
            Rör(6, 1) = 19.925
            Rör(7, 1) = 26.035
            Rör(8, 1) = 32.129
            Rör(9, 1) = 38.235
            Rör(10, 1) = 50.115
            Rör(11, 1) = 61.915
            Rör(12, 1) = 74.375
            ' Column 2 holds outer diameters: row 1 is 6.35 = 1/4 × 25.4, matching the 1/4" item.
            Rör(1, 2) = 6.35
            Rör(2, 2) = 9.529
            Rör(3, 2) = 12.7
            Rör(4, 2) = 15.875
            Rör(5, 2) = 19.05
            Rör(6, 2) = 22.225
            Rör(7, 2) = 28.575
            Rör(8, 2) = 34.929
            Rör(9, 2) = 41.275
            Rör(10, 2) = 53.975
            Rör(11, 2) = 66.675
            Rör(12, 2) = 79.375
            ' Column 3 follows π/4 × inner diameter²; for row 1, 0.7854 × 4.65² ≈ 16.982.
            Rör(1, 3) = 16.982
            Rör(2, 3) = 48.14
            Rör(3, 3) = 95.033
            Rör(4, 3) = 155.592
            Rör(5, 3) = 224.583
            Rör(6, 3) = 311.807
            Rör(7, 3) = 532.359
            Rör(8, 3) = 810.744
            Rör(9, 3) = 1148.185
            Rör(10, 3) = 1972.536
            Rör(11, 3) = 3010.796
            Rör(12, 3) = 4344.537
            ' Column 4 pairs with Total vikt, code 4.
            Rör(1, 4) = 0.128
            Rör(2, 4) = 0.202
            Rör(3, 4) = 0.275
            Rör(4, 4) = 0.368
            Rör(5, 4) = 0.526
            Rör(6, 4) = 0.662
            Rör(7, 4) = 0.948
            Rör(8, 4) = 1.283
            Rör(9, 4) = 1.652
            Rör(10, 4) = 2.745
            Rör(11, 4) = 4.182
            Rör(12, 4) = 5.253
            ' Column 5 pairs with Snitt area (code 5) and holds the same numbers as column 3.
            Rör(1, 5) = 16.982
            Rör(2, 5) = 48.14
            Rör(3, 5) = 95.033
            Rör(4, 5) = 155.592
            Rör(5, 5) = 224.583
            Rör(6, 5) = 311.807
            Rör(7, 5) = 532.359
            Rör(8, 5) = 810.744
            Rör(9, 5) = 1148.185
            Rör(10, 5) = 1972.536
            Rör(11, 5) = 3010.796
            Rör(12, 5) = 4344.537
            ' Column 6 is π × outer diameter; for row 1, π × 6.35 ≈ 19.949, and for row 12, π ×
            ' 79.375 ≈ 249.364.
            Rör(1, 6) = 19.949
            Rör(2, 6) = 29.936
            Rör(3, 6) = 39.898
            Rör(4, 6) = 49.873
            Rör(5, 6) = 59.847
            Rör(6, 6) = 69.822
            Rör(7, 6) = 89.771
            Rör(8, 6) = 109.733
            Rör(9, 6) = 129.669
            Rör(10, 6) = 169.567
            Rör(11, 6) = 209.466
            Rör(12, 6) = 249.364
            ' Column 7 is π × inner diameter; for row 1, π × 4.65 ≈ 14.608.
            Rör(1, 7) = 14.608
            Rör(2, 7) = 24.596
            Rör(3, 7) = 34.557
            Rör(4, 7) = 44.218
            Rör(5, 7) = 53.124
            Rör(6, 7) = 62.596
            Rör(7, 7) = 81.791
            Rör(8, 7) = 100.936
            Rör(9, 7) = 120.119
            Rör(10, 7) = 157.441
            Rör(11, 7) = 194.512
            Rör(12, 7) = 233.656

            ' Clearing first keeps items from an earlier mode, whose codes reuse the same small
            ' numbers, from mixing with the pipe items.
            Enhet1.Items.Clear()
            Enhet2.Items.Clear()
            'Lägga till element i ’ListBox’ för enhet
            NewIndex = Enhet1.Items.Add("m Kopparrör 1/4" & Chr(34))
            ' The item data is the Rör row index: this 1/4" item carries 1, and the 3 1/8" item
            ' carries 12.
            VB6.SetItemData(Enhet1, NewIndex, 1)
            NewIndex = Enhet1.Items.Add("m Kopparrör 3/8" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 2)
            NewIndex = Enhet1.Items.Add("m Kopparrör 1/2" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 3)
            NewIndex = Enhet1.Items.Add("m Kopparrör 5/8" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 4)
            NewIndex = Enhet1.Items.Add("m Kopparrör 3/4" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 5)
            NewIndex = Enhet1.Items.Add("m Kopparrör 7/8" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 6)
            NewIndex = Enhet1.Items.Add("m Kopparrör 1 1/8" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 7)
            NewIndex = Enhet1.Items.Add("m Kopparrör 1 3/8" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 8)
            NewIndex = Enhet1.Items.Add("m Kopparrör 1 5/8" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 9)
            NewIndex = Enhet1.Items.Add("m Kopparrör 2 1/8" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 10)
            NewIndex = Enhet1.Items.Add("m Kopparrör 2 5/8" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 11)
            NewIndex = Enhet1.Items.Add("m Kopparrör 3 1/8" & Chr(34))
            VB6.SetItemData(Enhet1, NewIndex, 12)

            ' Each Enhet2 code is a Rör column, from Innerdiameter as 1 to Total inner-area as 7.
            MyIndex = Enhet2.Items.Add("Innerdiameter")
            VB6.SetItemData(Enhet2, MyIndex, 1)
            MyIndex = Enhet2.Items.Add("Ytterdiameter")
            VB6.SetItemData(Enhet2, MyIndex, 2)
            MyIndex = Enhet2.Items.Add("Total volym")
            VB6.SetItemData(Enhet2, MyIndex, 3)
            MyIndex = Enhet2.Items.Add("Total vikt")
            VB6.SetItemData(Enhet2, MyIndex, 4)
            MyIndex = Enhet2.Items.Add("Snitt area")
            VB6.SetItemData(Enhet2, MyIndex, 5)
            MyIndex = Enhet2.Items.Add("Total ytter-area")
            VB6.SetItemData(Enhet2, MyIndex, 6)
            MyIndex = Enhet2.Items.Add("Total inner-area")
            VB6.SetItemData(Enhet2, MyIndex, 7)

            ' The first pipe size and Ytterdiameter start selected. Setting SelectedIndex raises
            ' each list's SelectedIndexChanged event.
            Enhet1.SelectedIndex = 0
            Enhet2.SelectedIndex = 1
        End If
    End Sub
	
	''' <summary>
	''' Appends one conversion line to Textbord. For example, Värde1 "1", Enhet1 "m", Värde2 "100"
	''' and Enhet2 "cm" give "1 m = 100 cm".
	''' </summary>
	Private Sub Läggtill_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Läggtill.Click
		
		'Lägga till linjebrytningarna
        NR = vbCrLf
        ' An empty board gets the line with no leading break. Otherwise CRLF goes between the old
        ' text and the new line, so the board never starts with a blank line.
        If Textbord.Text = "" Then
            Textbord.Text = Värde1.Text & " " & Enhet1.Text & " = " & Värde2.Text & " " & Enhet2.Text
        Else
            Textbord.Text = Textbord.Text & NR & Värde1.Text & " " & Enhet1.Text & " = " & Värde2.Text & " " & Enhet2.Text
        End If
	End Sub
	
	Private Sub kopiera_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles kopiera.Click
		' The board is replaced by the current line, written as Läggtill_Click writes one.
		Textbord.Text = Värde1.Text & " " & Enhet1.Text & " = " & Värde2.Text & " " & Enhet2.Text
	End Sub
	
	''' <summary>
	''' Loads eight length units into both lists with identical codes, so either side can hold any
	''' unit. Enter fires every time focus comes into Längd, so both lists are rebuilt and the
	''' selections reset on each entry.
	''' </summary>
	Private Sub Längd_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Längd.Enter
		Dim NewIndex, MyIndex As Integer
		MyIndex = - 1
		NewIndex = - 1
		' These unchecks raise CheckedChanged. The Köldmedierör and Temperaturer handlers return
		' at once on an uncheck, so the lists filled below aren't replaced.
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()
        ' 84 tags the SI unit in each quantity's list (metre here, and kilogram, kg/s, J/kg and
        ' J/kgK elsewhere). A code therefore means a unit only together with the active quantity.
        NewIndex = Enhet1.Items.Add("meter (m) SI")
        VB6.SetItemData(Enhet1, NewIndex, 84)
        ' Codes don't follow display order (dm 87, cm 86, mm 85), so an item's position and its
        ' code differ.
        NewIndex = Enhet1.Items.Add("dm")
        VB6.SetItemData(Enhet1, NewIndex, 87)
        NewIndex = Enhet1.Items.Add("cm")
        VB6.SetItemData(Enhet1, NewIndex, 86)
        NewIndex = Enhet1.Items.Add("mm")
        VB6.SetItemData(Enhet1, NewIndex, 85)
        NewIndex = Enhet1.Items.Add("inch (in)")
        VB6.SetItemData(Enhet1, NewIndex, 0)
        NewIndex = Enhet1.Items.Add("feet (ft)")
        VB6.SetItemData(Enhet1, NewIndex, 1)
        NewIndex = Enhet1.Items.Add("yard (yd)")
        VB6.SetItemData(Enhet1, NewIndex, 2)
        NewIndex = Enhet1.Items.Add("engelsk mil")
        VB6.SetItemData(Enhet1, NewIndex, 3)

        MyIndex = Enhet2.Items.Add("meter (m) SI")
        VB6.SetItemData(Enhet2, MyIndex, 84)
        MyIndex = Enhet2.Items.Add("dm")
        VB6.SetItemData(Enhet2, MyIndex, 87)
        MyIndex = Enhet2.Items.Add("cm")
        VB6.SetItemData(Enhet2, MyIndex, 86)
        MyIndex = Enhet2.Items.Add("mm")
        VB6.SetItemData(Enhet2, MyIndex, 85)
        MyIndex = Enhet2.Items.Add("inch (in)")
        VB6.SetItemData(Enhet2, MyIndex, 0)
        MyIndex = Enhet2.Items.Add("feet (ft)")
        VB6.SetItemData(Enhet2, MyIndex, 1)
        MyIndex = Enhet2.Items.Add("yard (yd)")
        VB6.SetItemData(Enhet2, MyIndex, 2)
        MyIndex = Enhet2.Items.Add("engelsk mil")
        VB6.SetItemData(Enhet2, MyIndex, 3)
        ' Enhet1 starts on metre and Enhet2 on dm, so the two lists begin on different units.
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub
	
	''' <summary>
	''' Follows the same pattern as Längd_Enter with eight mass units. The SI unit again carries 84,
	''' and the others carry 14–19 and 98.
	''' </summary>
	Private Sub MassaN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MassaN.Enter
		Dim NewIndex, MyIndex As Integer
		MyIndex = - 1
		NewIndex = - 1

        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Temperaturer.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()
        NewIndex = Enhet1.Items.Add("kilogram (kg) SI")
        VB6.SetItemData(Enhet1, NewIndex, 84)
        NewIndex = Enhet1.Items.Add("gram (g)")
        VB6.SetItemData(Enhet1, NewIndex, 14)
        NewIndex = Enhet1.Items.Add("ton")
        VB6.SetItemData(Enhet1, NewIndex, 15)
        NewIndex = Enhet1.Items.Add("ounce (oz)")
        VB6.SetItemData(Enhet1, NewIndex, 16)
        NewIndex = Enhet1.Items.Add("pound (lb)")
        VB6.SetItemData(Enhet1, NewIndex, 17)
        NewIndex = Enhet1.Items.Add("short ton (USA)")
        VB6.SetItemData(Enhet1, NewIndex, 18)
        NewIndex = Enhet1.Items.Add("long ton (UK)")
        VB6.SetItemData(Enhet1, NewIndex, 19)
        NewIndex = Enhet1.Items.Add("grain")
        VB6.SetItemData(Enhet1, NewIndex, 98)

        MyIndex = Enhet2.Items.Add("kilogram (kg) SI")
        VB6.SetItemData(Enhet2, MyIndex, 84)
        MyIndex = Enhet2.Items.Add("gram (g)")
        VB6.SetItemData(Enhet2, MyIndex, 14)
        MyIndex = Enhet2.Items.Add("ton")
        VB6.SetItemData(Enhet2, MyIndex, 15)
        MyIndex = Enhet2.Items.Add("ounce (oz)")
        VB6.SetItemData(Enhet2, MyIndex, 16)
        MyIndex = Enhet2.Items.Add("pound (lb)")
        VB6.SetItemData(Enhet2, MyIndex, 17)
        MyIndex = Enhet2.Items.Add("short ton (USA)")
        VB6.SetItemData(Enhet2, MyIndex, 18)
        MyIndex = Enhet2.Items.Add("long ton (UK)")
        VB6.SetItemData(Enhet2, MyIndex, 19)
        MyIndex = Enhet2.Items.Add("grain")
        VB6.SetItemData(Enhet2, MyIndex, 98)
        ' Starts with kilogram in Enhet1 and gram in Enhet2.
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1

    End Sub
	
	''' <summary>
	''' Mass-flow units: kg/s carries 84 and the other five carry 49–53 in display order,
	''' identically in both lists.
	''' </summary>
	Private Sub MassflödeN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MassflödeN.Enter
		Dim NewIndex, MyIndex As Integer
		MyIndex = - 1
		NewIndex = - 1

        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Temperaturer.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()
        NewIndex = Enhet1.Items.Add("kg/s SI")
        VB6.SetItemData(Enhet1, NewIndex, 84)
        NewIndex = Enhet1.Items.Add("g/s")
        VB6.SetItemData(Enhet1, NewIndex, 49)
        NewIndex = Enhet1.Items.Add("kg/h")
        VB6.SetItemData(Enhet1, NewIndex, 50)
        NewIndex = Enhet1.Items.Add("ton/h")
        VB6.SetItemData(Enhet1, NewIndex, 51)
        NewIndex = Enhet1.Items.Add("lb/s")
        VB6.SetItemData(Enhet1, NewIndex, 52)
        NewIndex = Enhet1.Items.Add("lb/h")
        VB6.SetItemData(Enhet1, NewIndex, 53)

        MyIndex = Enhet2.Items.Add("kg/s SI")
        VB6.SetItemData(Enhet2, MyIndex, 84)
        MyIndex = Enhet2.Items.Add("g/s")
        VB6.SetItemData(Enhet2, MyIndex, 49)
        MyIndex = Enhet2.Items.Add("kg/h")
        VB6.SetItemData(Enhet2, MyIndex, 50)
        MyIndex = Enhet2.Items.Add("ton/h")
        VB6.SetItemData(Enhet2, MyIndex, 51)
        MyIndex = Enhet2.Items.Add("lb/s")
        VB6.SetItemData(Enhet2, MyIndex, 52)
        MyIndex = Enhet2.Items.Add("lb/h")
        VB6.SetItemData(Enhet2, MyIndex, 53)
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub
	
	''' <summary>
	''' omallt is shown modally, so control returns here only after it closes.
	''' </summary>
	Public Sub Om_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Om.Click
		
		omallt.ShowDialog()
	End Sub
	
	''' <summary>
	''' Enthalpy units. Here 83 tags kJ/kg, while SEntropi_Enter uses 83 for kJ/kgK, another code
	''' shared across quantities.
	''' </summary>
	Private Sub SEntalpi_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SEntalpi.Enter
		Dim NewIndex, MyIndex As Integer
		MyIndex = - 1
		NewIndex = - 1

        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Temperaturer.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()

        NewIndex = Enhet1.Items.Add("J/kg SI")
        VB6.SetItemData(Enhet1, NewIndex, 84)
        ' The trailing space is part of the item text, so it also appears in lines that
        ' Läggtill_Click and kopiera_Click build from Enhet1.Text.
        NewIndex = Enhet1.Items.Add("kJ/kg ")
        VB6.SetItemData(Enhet1, NewIndex, 83)
        NewIndex = Enhet1.Items.Add("kcal/kg")
        VB6.SetItemData(Enhet1, NewIndex, 59)
        NewIndex = Enhet1.Items.Add("BTU/kg")
        VB6.SetItemData(Enhet1, NewIndex, 60)  'JULY 2012
        NewIndex = Enhet1.Items.Add("BTU/lb")
        VB6.SetItemData(Enhet1, NewIndex, 104)     'JULY 2012
        NewIndex = Enhet1.Items.Add("ft lb.f/lb.")
        VB6.SetItemData(Enhet1, NewIndex, 105)     'JULY 2012

        MyIndex = Enhet2.Items.Add("J/kg SI")
        VB6.SetItemData(Enhet2, MyIndex, 84)
        MyIndex = Enhet2.Items.Add("kJ/kg ")
        VB6.SetItemData(Enhet2, MyIndex, 83)
        MyIndex = Enhet2.Items.Add("kcal/kg")
        VB6.SetItemData(Enhet2, MyIndex, 59)
        MyIndex = Enhet2.Items.Add("BTU/kg")
        VB6.SetItemData(Enhet2, MyIndex, 60)   'JULY 2012
        MyIndex = Enhet2.Items.Add("BTU/lb")
        VB6.SetItemData(Enhet2, MyIndex, 104)   'JULY 2012
        MyIndex = Enhet2.Items.Add("ft lb.f/lb.")
        VB6.SetItemData(Enhet2, MyIndex, 105)   'JULY 2012
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub
	
	''' <summary>
	''' Entropy units, built the same way: 84 for J/kgK, 83 for kJ/kgK, and 64–66 for the kcal and
	''' BTU items.
	''' </summary>
	Private Sub SEntropi_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SEntropi.Enter
		Dim NewIndex, MyIndex As Integer
		MyIndex = - 1
		NewIndex = - 1

        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Temperaturer.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()

        NewIndex = Enhet1.Items.Add("J/kgK SI")
        VB6.SetItemData(Enhet1, NewIndex, 84)
        NewIndex = Enhet1.Items.Add("kJ/kgK ")
        VB6.SetItemData(Enhet1, NewIndex, 83)
        NewIndex = Enhet1.Items.Add("kcal/kg°C")
        VB6.SetItemData(Enhet1, NewIndex, 64)
        NewIndex = Enhet1.Items.Add("BTU/lb°F")
        VB6.SetItemData(Enhet1, NewIndex, 65)
        NewIndex = Enhet1.Items.Add("BTU/lb°R")
        VB6.SetItemData(Enhet1, NewIndex, 66)

        MyIndex = Enhet2.Items.Add("J/kgK SI")
        VB6.SetItemData(Enhet2, MyIndex, 84)
        MyIndex = Enhet2.Items.Add("kJ/kgK ")
        VB6.SetItemData(Enhet2, MyIndex, 83)
        MyIndex = Enhet2.Items.Add("kcal/kg°C")
        VB6.SetItemData(Enhet2, MyIndex, 64)
        MyIndex = Enhet2.Items.Add("BTU/lb°F")
        VB6.SetItemData(Enhet2, MyIndex, 65)
        MyIndex = Enhet2.Items.Add("BTU/lb°R")
        VB6.SetItemData(Enhet2, MyIndex, 66)
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub
	
	''' <summary>
	''' Opens PrintFormat through its DefInstance and waits until that dialog closes.
	''' </summary>
	Public Sub Utskriftsformat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Utskriftsformat.Click
		PrintFormat.DefInstance.ShowDialog()
	End Sub
	
	''' <summary>
	''' Printing goes through a preview. The dialog draws its pages by raising PrintDocument1's
	''' print events, and the user prints from the preview window.
	''' </summary>
	Public Sub Skrivut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Skrivut.Click
		Try
			PrintPreviewDialog1.Document = PrintDocument1
			PrintPreviewDialog1.ShowDialog()
        Catch ex As Exception
			MsgBox("Failed to print document." & vbCrLf & ex.Message)
		End Try
	End Sub
	
	''' <summary>
	''' Temperature mode uses four scales with codes 1–4 in both lists. Unlike
	''' Köldmedierör_CheckedChanged, it unchecks the other two mode boxes itself.
	''' </summary>
	Private Sub Temperaturer_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Temperaturer.CheckedChanged
        If eventSender.Checked Then
			' Uses the same initialization guard as Köldmedierör_CheckedChanged.
			If isInitializingComponent Then
				Exit Sub
			End If
			Dim NewIndex, MyIndex As Integer
			MyIndex = - 1
			NewIndex = - 1
            ' Unchecking Köldmedierör raises its CheckedChanged, which returns at once, so these
            ' lists aren't replaced by the pipe lists.
            vvsrör.Checked = False
            Köldmedierör.Checked = False
            Enhet1.Items.Clear()
            Enhet2.Items.Clear()
            'Lägga till element i ’ListBox’ för enhet
            NewIndex = Enhet1.Items.Add("°Celsius")
            ' Codes 1–4 overlap the pipe codes 1–12 and the property codes 1–7; which meaning
            ' applies depends on the mode that is checked.
            VB6.SetItemData(Enhet1, NewIndex, 1)
            NewIndex = Enhet1.Items.Add("°Fahrenheit")
            VB6.SetItemData(Enhet1, NewIndex, 2)
            NewIndex = Enhet1.Items.Add("Rankin")
            VB6.SetItemData(Enhet1, NewIndex, 3)
            NewIndex = Enhet1.Items.Add("Kelvin")
            VB6.SetItemData(Enhet1, NewIndex, 4)
            MyIndex = Enhet2.Items.Add("°Celsius")
            VB6.SetItemData(Enhet2, MyIndex, 1)
            MyIndex = Enhet2.Items.Add("°Fahrenheit")
            VB6.SetItemData(Enhet2, MyIndex, 2)
            MyIndex = Enhet2.Items.Add("Rankin")
            VB6.SetItemData(Enhet2, MyIndex, 3)
            MyIndex = Enhet2.Items.Add("Kelvin")
            VB6.SetItemData(Enhet2, MyIndex, 4)
            'Visar det första elementet i listan
            Enhet1.SelectedIndex = 0
            ' Starts with °Celsius in Enhet1 against °Fahrenheit in Enhet2, the same item 0 and
            ' item 1 default used by every other mode.
            Enhet2.SelectedIndex = 1
        End If
    End Sub

End Class
