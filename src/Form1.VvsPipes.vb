' When the vvsrör option becomes checked, this handler fills the form-level table vvsRörA with 31
' pipe rows of 7 numeric columns each, and loads two lists: Enhet1 gets one entry per pipe and
' Enhet2 gets one entry per property. Each Enhet1 entry carries the table's row number as item
' data, and each Enhet2 entry carries the table's column number. So a pipe selected in Enhet1 and
' a property selected in Enhet2 together name one cell of vvsRörA. The imported compatibility
' namespace supplies VB6.SetItemData, which attaches those integers to list entries.
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Runs on every change of vvsrör, including when it is unchecked. Only the checked transition
	''' does any work, so unchecking leaves the table and both lists as they were. Because the table
	''' is rewritten on each check, re-checking restores its values.
	''' </summary>
	Private Sub vvsrör_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles vvsrör.CheckedChanged
		' eventSender is typed as Object, so Checked is resolved at run time. A sender without a
		' Checked member would raise an error here.
		If eventSender.Checked Then
			
			' Form setup can fire CheckedChanged before the lists are ready. Leaving at that point
			' stops the table and lists from being filled during initialization.
			If isInitializingComponent Then Exit Sub
			Dim enh As Integer
            ' enh and enh2 receive the index that Items.Add returns. SetItemData then uses that
            ' index to tag the entry just added.
            Dim enh2 As Integer = -1
            enh = -1
            'VVS tabell KONVT1.BAS
            vvsRörA(1, 1) = 4.4
            vvsRörA(2, 1) = 6.4
            vvsRörA(3, 1) = 8.4
            vvsRörA(4, 1) = 10.0#
            vvsRörA(5, 1) = 13.0#
            vvsRörA(6, 1) = 16.0#
            vvsRörA(7, 1) = 20.0#
            vvsRörA(8, 1) = 25.6
            vvsRörA(9, 1) = 32.0#
            vvsRörA(10, 1) = 39.0#
            vvsRörA(11, 1) = 51.0#
            vvsRörA(12, 1) = 66.0#
            vvsRörA(13, 1) = 72.1
            vvsRörA(14, 1) = 84.9
            vvsRörA(15, 1) = 96.0#
            vvsRörA(16, 1) = 104.0#
            vvsRörA(17, 1) = 12.5
            vvsRörA(18, 1) = 16.0#
            vvsRörA(19, 1) = 21.6
            vvsRörA(20, 1) = 27.2
            vvsRörA(21, 1) = 35.9
            vvsRörA(22, 1) = 41.8
            vvsRörA(23, 1) = 53.0#
            vvsRörA(24, 1) = 70.3
            vvsRörA(25, 1) = 82.5
            vvsRörA(26, 1) = 107.1
            vvsRörA(27, 1) = 131.7
            vvsRörA(28, 1) = 159.3
            vvsRörA(29, 1) = 206.5
            vvsRörA(30, 1) = 260.4
            vvsRörA(31, 1) = 309.7
            ' Column 2 is the outer diameter and matches the size in each copper label, for
            ' example 6.0 for "Koppar 6 mm". For steel rows it holds outer diameters such as 17.2
            ' for DN10, which differ from the DN number.
            vvsRörA(1, 2) = 6.0#
            vvsRörA(2, 2) = 8.0#
            vvsRörA(3, 2) = 10.0#
            vvsRörA(4, 2) = 12.0#
            vvsRörA(5, 2) = 15.0#
            vvsRörA(6, 2) = 18.0#
            vvsRörA(7, 2) = 22.0#
            vvsRörA(8, 2) = 28.0#
            vvsRörA(9, 2) = 35.0#
            vvsRörA(10, 2) = 42.0#
            vvsRörA(11, 2) = 54.0#
            vvsRörA(12, 2) = 70.0#
            vvsRörA(13, 2) = 76.1
            vvsRörA(14, 2) = 88.9
            vvsRörA(15, 2) = 100.0#
            vvsRörA(16, 2) = 108.0#
            vvsRörA(17, 2) = 17.2
            vvsRörA(18, 2) = 21.3
            vvsRörA(19, 2) = 26.9
            vvsRörA(20, 2) = 33.7
            vvsRörA(21, 2) = 42.4
            vvsRörA(22, 2) = 48.3
            vvsRörA(23, 2) = 60.3
            vvsRörA(24, 2) = 76.1
            vvsRörA(25, 2) = 88.9
            vvsRörA(26, 2) = 114.3
            vvsRörA(27, 2) = 139.7
            vvsRörA(28, 2) = 168.3
            vvsRörA(29, 2) = 219.1
            vvsRörA(30, 2) = 273.0#
            vvsRörA(31, 2) = 323.9
            ' Column 3 equals π·d²/4 using column 1's inner diameter. For row 1, 4.4² = 19.36 and
            ' 19.36 × 0.7854 ≈ 15.205. For row 17, 12.5² × 0.7854 ≈ 122.718. A change to a column
            ' 1 diameter needs the matching column 3 value recomputed by hand.
            vvsRörA(1, 3) = 15.205
            vvsRörA(2, 3) = 32.17
            vvsRörA(3, 3) = 55.418
            vvsRörA(4, 3) = 78.54
            vvsRörA(5, 3) = 132.732
            vvsRörA(6, 3) = 201.062
            vvsRörA(7, 3) = 314.159
            vvsRörA(8, 3) = 514.718
            vvsRörA(9, 3) = 804.247
            vvsRörA(10, 3) = 1194.59
            vvsRörA(11, 3) = 2042.819
            vvsRörA(12, 3) = 3421.192
            vvsRörA(13, 3) = 4082.818
            vvsRörA(14, 3) = 5661.153
            vvsRörA(15, 3) = 7238.223
            vvsRörA(16, 3) = 8494.859
            vvsRörA(17, 3) = 122.718
            vvsRörA(18, 3) = 201.062
            vvsRörA(19, 3) = 366.435
            vvsRörA(20, 3) = 581.068
            vvsRörA(21, 3) = 1012.228
            vvsRörA(22, 3) = 1372.278
            vvsRörA(23, 3) = 2206.182
            vvsRörA(24, 3) = 3881.505
            vvsRörA(25, 3) = 5345.612
            vvsRörA(26, 3) = 9008.831
            vvsRörA(27, 3) = 13622.633
            vvsRörA(28, 3) = 19930.633
            vvsRörA(29, 3) = 33491.117
            vvsRörA(30, 3) = 53256.36
            vvsRörA(31, 3) = 75330.69
            ' Column 4 is the value offered as "Total vikt" in Enhet2. It is a plain per-row
            ' constant and is not computed from the other columns.
            vvsRörA(1, 4) = 0.12
            vvsRörA(2, 4) = 0.16
            vvsRörA(3, 4) = 0.21
            vvsRörA(4, 4) = 0.31
            vvsRörA(5, 4) = 0.39
            vvsRörA(6, 4) = 0.48
            vvsRörA(7, 4) = 0.59
            vvsRörA(8, 4) = 0.9
            vvsRörA(9, 4) = 1.41
            vvsRörA(10, 4) = 1.71
            vvsRörA(11, 4) = 2.21
            vvsRörA(12, 4) = 3.82
            vvsRörA(13, 4) = 4.16
            vvsRörA(14, 4) = 4.88
            vvsRörA(15, 4) = 5.5
            vvsRörA(16, 4) = 5.95
            vvsRörA(17, 4) = 0.86
            vvsRörA(18, 4) = 1.23
            vvsRörA(19, 4) = 1.59
            vvsRörA(20, 4) = 2.46
            vvsRörA(21, 4) = 3.17
            vvsRörA(22, 4) = 3.65
            vvsRörA(23, 4) = 5.17
            vvsRörA(24, 4) = 5.28
            vvsRörA(25, 4) = 6.81
            vvsRörA(26, 4) = 9.9
            vvsRörA(27, 4) = 13.5
            vvsRörA(28, 4) = 18.1
            vvsRörA(29, 4) = 33.2
            vvsRörA(30, 4) = 41.6
            vvsRörA(31, 4) = 55.6
            ' Column 5, offered as "Snitt area", holds exactly the same numbers as column 3, so
            ' the two must be edited together.
            vvsRörA(1, 5) = 15.205
            vvsRörA(2, 5) = 32.17
            vvsRörA(3, 5) = 55.418
            vvsRörA(4, 5) = 78.54
            vvsRörA(5, 5) = 132.732
            vvsRörA(6, 5) = 201.062
            vvsRörA(7, 5) = 314.159
            vvsRörA(8, 5) = 514.718
            vvsRörA(9, 5) = 804.247
            vvsRörA(10, 5) = 1194.59
            vvsRörA(11, 5) = 2042.819
            vvsRörA(12, 5) = 3421.192
            vvsRörA(13, 5) = 4082.818
            vvsRörA(14, 5) = 5661.153
            vvsRörA(15, 5) = 7238.223
            vvsRörA(16, 5) = 8494.859
            vvsRörA(17, 5) = 122.718
            vvsRörA(18, 5) = 201.062
            vvsRörA(19, 5) = 366.435
            vvsRörA(20, 5) = 581.068
            vvsRörA(21, 5) = 1012.228
            vvsRörA(22, 5) = 1372.278
            vvsRörA(23, 5) = 2206.182
            vvsRörA(24, 5) = 3881.505
            vvsRörA(25, 5) = 5345.612
            vvsRörA(26, 5) = 9008.831
            vvsRörA(27, 5) = 13622.633
            vvsRörA(28, 5) = 19930.633
            vvsRörA(29, 5) = 33491.117
            vvsRörA(30, 5) = 53256.36
            vvsRörA(31, 5) = 75330.69
            ' Column 6 equals π times column 2's outer diameter: π × 6.0 ≈ 18.85 for row 1, and π
            ' × 17.2 ≈ 54.035 for row 17. It is offered as "Total ytter-area".
            vvsRörA(1, 6) = 18.85
            vvsRörA(2, 6) = 25.133
            vvsRörA(3, 6) = 31.416
            vvsRörA(4, 6) = 37.699
            vvsRörA(5, 6) = 47.124
            vvsRörA(6, 6) = 56.549
            vvsRörA(7, 6) = 69.115
            vvsRörA(8, 6) = 87.965
            vvsRörA(9, 6) = 109.956
            vvsRörA(10, 6) = 131.947
            vvsRörA(11, 6) = 169.646
            vvsRörA(12, 6) = 219.911
            vvsRörA(13, 6) = 239.075
            vvsRörA(14, 6) = 279.287
            vvsRörA(15, 6) = 314.159
            vvsRörA(16, 6) = 339.292
            vvsRörA(17, 6) = 54.035
            vvsRörA(18, 6) = 66.916
            vvsRörA(19, 6) = 84.509
            vvsRörA(20, 6) = 105.872
            vvsRörA(21, 6) = 133.203
            vvsRörA(22, 6) = 151.739
            vvsRörA(23, 6) = 189.438
            vvsRörA(24, 6) = 239.075
            vvsRörA(25, 6) = 279.287
            vvsRörA(26, 6) = 359.084
            vvsRörA(27, 6) = 438.88
            vvsRörA(28, 6) = 528.73
            vvsRörA(29, 6) = 688.322
            vvsRörA(30, 6) = 857.654
            vvsRörA(31, 6) = 1017.561
            ' Column 7 equals π times column 1's inner diameter: π × 4.4 ≈ 13.823 for row 1, and π
            ' × 12.5 ≈ 39.27 for row 17. It is offered as "Total inner-area".
            vvsRörA(1, 7) = 13.823
            vvsRörA(2, 7) = 20.106
            vvsRörA(3, 7) = 26.389
            vvsRörA(4, 7) = 31.416
            vvsRörA(5, 7) = 40.841
            vvsRörA(6, 7) = 50.265
            vvsRörA(7, 7) = 62.832
            vvsRörA(8, 7) = 80.425
            vvsRörA(9, 7) = 100.531
            vvsRörA(10, 7) = 122.522
            vvsRörA(11, 7) = 160.221
            vvsRörA(12, 7) = 207.345
            vvsRörA(13, 7) = 226.509
            vvsRörA(14, 7) = 266.721
            vvsRörA(15, 7) = 301.593
            vvsRörA(16, 7) = 326.725
            vvsRörA(17, 7) = 39.27
            vvsRörA(18, 7) = 50.265
            vvsRörA(19, 7) = 67.858
            vvsRörA(20, 7) = 85.451
            vvsRörA(21, 7) = 112.783
            vvsRörA(22, 7) = 131.318
            vvsRörA(23, 7) = 166.504
            vvsRörA(24, 7) = 220.854
            vvsRörA(25, 7) = 259.181
            vvsRörA(26, 7) = 336.464
            vvsRörA(27, 7) = 413.747
            vvsRörA(28, 7) = 500.455
            vvsRörA(29, 7) = 648.738
            vvsRörA(30, 7) = 818.07
            vvsRörA(31, 7) = 972.95
            
			' Both lists are emptied before refilling, so checking the option again does not add
			' duplicate entries.
			Enhet1.Items.Clear()
			Enhet2.Items.Clear()
			
			
			
            'VVS rör -------------------------------------------------------------------
            enh = Enhet1.Items.Add("m Koppar 6 mm")
            ' Item data runs 1 to 31 in the same order as the table rows, so each entry's tag is
            ' its vvsRörA row number. Inserting a pipe in the middle means renumbering both the
            ' tags and the table.
            VB6.SetItemData(Enhet1, enh, 1)
            enh = Enhet1.Items.Add("m Koppar 8 mm")
            VB6.SetItemData(Enhet1, enh, 2)
            enh = Enhet1.Items.Add("m Koppar 10 mm")
            VB6.SetItemData(Enhet1, enh, 3)
            enh = Enhet1.Items.Add("m Koppar 12 mm")
            VB6.SetItemData(Enhet1, enh, 4)
            enh = Enhet1.Items.Add("m Koppar 15 mm")
            VB6.SetItemData(Enhet1, enh, 5)
            enh = Enhet1.Items.Add("m Koppar 18 mm")
            VB6.SetItemData(Enhet1, enh, 6)
            enh = Enhet1.Items.Add("m Koppar 22 mm")
            VB6.SetItemData(Enhet1, enh, 7)
            enh = Enhet1.Items.Add("m Koppar 28 mm")
            VB6.SetItemData(Enhet1, enh, 8)
            enh = Enhet1.Items.Add("m Koppar 35 mm")
            VB6.SetItemData(Enhet1, enh, 9)
            enh = Enhet1.Items.Add("m Koppar 42 mm")
            VB6.SetItemData(Enhet1, enh, 10)
            enh = Enhet1.Items.Add("m Koppar 54 mm")
            VB6.SetItemData(Enhet1, enh, 11)
            enh = Enhet1.Items.Add("m Koppar 70 mm")
            VB6.SetItemData(Enhet1, enh, 12)
            enh = Enhet1.Items.Add("m Koppar 76,1 mm")
            VB6.SetItemData(Enhet1, enh, 13)
            enh = Enhet1.Items.Add("m Koppar 88,9 mm")
            VB6.SetItemData(Enhet1, enh, 14)
            enh = Enhet1.Items.Add("m Koppar 100 mm")
            VB6.SetItemData(Enhet1, enh, 15)
            enh = Enhet1.Items.Add("m Koppar 108 mm")
            VB6.SetItemData(Enhet1, enh, 16)
            ' Entries 17–23 are steel pipe sizes, matching table rows 17–23. Their column 2 values
            ' are outer diameters, not the DN figure in the label.
            enh = Enhet1.Items.Add("m Stålrör Ansl. DN10")
            VB6.SetItemData(Enhet1, enh, 17)
            enh = Enhet1.Items.Add("m Stålrör Ansl. DN15")
            VB6.SetItemData(Enhet1, enh, 18)
            enh = Enhet1.Items.Add("m Stålrör Ansl. DN20")
            VB6.SetItemData(Enhet1, enh, 19)
            enh = Enhet1.Items.Add("m Stålrör Ansl. DN25")
            VB6.SetItemData(Enhet1, enh, 20)
            enh = Enhet1.Items.Add("m Stålrör Ansl. DN32")
            VB6.SetItemData(Enhet1, enh, 21)
            enh = Enhet1.Items.Add("m Stålrör Ansl. DN40")
            VB6.SetItemData(Enhet1, enh, 22)
            enh = Enhet1.Items.Add("m Stålrör Ansl. DN50")
            VB6.SetItemData(Enhet1, enh, 23)
            ' Entries 24–31 are steel tube sizes DN65–DN300, matching table rows 24–31, the last
            ' rows the table holds.
            enh = Enhet1.Items.Add("m Ståltub Ansl. DN65")
            VB6.SetItemData(Enhet1, enh, 24)
            enh = Enhet1.Items.Add("m Ståltub Ansl. DN80")
            VB6.SetItemData(Enhet1, enh, 25)
            enh = Enhet1.Items.Add("m Ståltub Ansl. DN100")
            VB6.SetItemData(Enhet1, enh, 26)
            enh = Enhet1.Items.Add("m Ståltub Ansl. DN125")
            VB6.SetItemData(Enhet1, enh, 27)
            enh = Enhet1.Items.Add("m Ståltub Ansl. DN150")
            VB6.SetItemData(Enhet1, enh, 28)
            enh = Enhet1.Items.Add("m Ståltub Ansl. DN200")
            VB6.SetItemData(Enhet1, enh, 29)
            enh = Enhet1.Items.Add("m Ståltub Ansl. DN250")
            VB6.SetItemData(Enhet1, enh, 30)
            enh = Enhet1.Items.Add("m Ståltub Ansl. DN300")
            VB6.SetItemData(Enhet1, enh, 31)
            
            
            ' Item data 1–7 equals the vvsRörA column that holds each property. Diameters are
            ' columns 1–2, volume and section area are columns 3 and 5, weight is column 4, and
            ' outer and inner area are columns 6 and 7.
            enh2 = Enhet2.Items.Add("Innerdiameter")
            VB6.SetItemData(Enhet2, enh2, 1)
            enh2 = Enhet2.Items.Add("Ytterdiameter")
            VB6.SetItemData(Enhet2, enh2, 2)
            enh2 = Enhet2.Items.Add("Total volym")
            VB6.SetItemData(Enhet2, enh2, 3)
            enh2 = Enhet2.Items.Add("Total vikt")
            VB6.SetItemData(Enhet2, enh2, 4)
            enh2 = Enhet2.Items.Add("Snitt area")
            VB6.SetItemData(Enhet2, enh2, 5)
            enh2 = Enhet2.Items.Add("Total ytter-area")
            VB6.SetItemData(Enhet2, enh2, 6)
            enh2 = Enhet2.Items.Add("Total inner-area")
            VB6.SetItemData(Enhet2, enh2, 7)
			
			' Selecting index 0 picks the first pipe, "Koppar 6 mm", which is row 1.
			Enhet1.SelectedIndex = 0
			' Index 1 is the second entry, "Ytterdiameter", so the default property is column 2
			' and not the first list entry.
			Enhet2.SelectedIndex = 1
		End If
	End Sub
End Class
