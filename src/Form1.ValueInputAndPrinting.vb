Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6.Support
Imports Artinsoft.VB6.Utils

Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	'################### INLÄSNING AV STORHET VÄRDE F Ö R S T A 1 R U T A N #####################
	Private Sub Värde1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Värde1.TextChanged
		' Setting Text during form setup raises TextChanged, so this guard stops a conversion
		' before the lists and radio buttons are ready.
		If isInitializingComponent Then
			Exit Sub
		End If
		' Only a text of exactly one space skips the conversion. Empty or non-numeric text goes
		' on, Val reads it as 0, and Värde2 still gets a result.
		If Värde1.Text = " " Then GoTo Slut
		'INGÅNGSVÄRDET 1
		If Temperaturer.Checked = True Then 'Om Temperatur är vald
			' These cases are item data ids set on the lists, not list positions. From the
			' formulas, 1 is Celsius, 2 Fahrenheit, 3 Rankine and 4 Kelvin, so 100 Celsius gives
			' 212, 671.67 or 373.15.
			Select Case VB6.GetItemData(Enhet1, Enhet1.SelectedIndex)
				Case 1
					Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
						Case 1
							Värde2.Text = Värde1.Text
						Case 2
							' Val reads only a period as the decimal point, which is why KeyPress
							' turns a typed comma into a period.
							Värde2.Text = (Val(Värde1.Text) * 9 / 5) + 32 'Fahrenheit
						Case 3
							Värde2.Text = 1.8 * (Val(Värde1.Text) + 273.15)
						Case 4
							Värde2.Text = Val(Värde1.Text) + 273.15
					End Select
				Case 2
					Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
						Case 1
							Värde2.Text = ((Val(Värde1.Text) - 32) * 5) / 9 'Celcius
						Case 2
							Värde2.Text = Värde1.Text
						Case 3
							Värde2.Text = ((((Val(Värde1.Text) - 32) * 5 / 9) + 273.15) * 1.8)
						Case 4
							Värde2.Text = (((Val(Värde1.Text) - 32) * 5) / 9) + 273.15
					End Select
				Case 3
					Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
						Case 1
							Värde2.Text = (Val(Värde1.Text) / 1.8) - 273.15
						Case 2
							Värde2.Text = ((Val(Värde1.Text) / 1.8) - 273.15) * 9 / 5 + 32
						Case 3
							Värde2.Text = Värde1.Text
						Case 4
							Värde2.Text = Val(Värde1.Text) / 1.8
					End Select
				Case 4
					Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
						Case 1
							Värde2.Text = Val(Värde1.Text) - 273.15
						Case 2
							Värde2.Text = ((Val(Värde1.Text) - 273.15) * 9 / 5 + 32)
						Case 3
							Värde2.Text = Val(Värde1.Text) * 1.8
						Case 4
							Värde2.Text = Värde1.Text
					End Select
			End Select
		ElseIf Köldmedierör.Checked = True Then 'Om Köldmedierör är vald
			' Table lookup by both item data ids: Enhet1 picks the row (0 to 13) and Enhet2 the
			' column (0 to 8). An id outside those bounds throws.
			rörA = Rör(VB6.GetItemData(Enhet1, Enhet1.SelectedIndex), VB6.GetItemData(Enhet2, Enhet2.SelectedIndex))
			
			'v1 = “Diameter”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 1 Then
				Värde2.Text = rörA & " mm"
			End If
			'v1 = “Ytterdiameter”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 2 Then
				Värde2.Text = rörA & " mm"
			End If
			'v1 = “Kubikdecimeter”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 3 Then
				' Per-amount quantities scale the table value by the typed number. A table value
				' of 50 and an input of 10 give 0.5.
				Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " dm³"
			End If
			'v1 = “Kg”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 4 Then
				Värde2.Text = rörA * Val(Värde1.Text) & " Kg"
			End If
			'v1 = “Area”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 5 Then
				' This is a fixed value that ignores the typed number. The factor 0.01 turns a
				' table value of 314 into 3.14 cm².
				Värde2.Text = rörA * 0.01 & " cm²"
			End If
			'v1 = “Yta”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 6 Then
				Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
			End If
			'v1 = “Inner-area”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 7 Then
				Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
			End If
			
		ElseIf vvsrör.Checked = True Then 'Om vvs-rör är vald
			
			' Same column layout as Rör but with 33 rows (0 to 32). Ids beyond that throw.
			rörA = vvsRörA(VB6.GetItemData(Enhet1, Enhet1.SelectedIndex), VB6.GetItemData(Enhet2, Enhet2.SelectedIndex))
			
			'v1 = “Diameter”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 1 Then
				Värde2.Text = rörA & " mm"
			End If
			'v1 = “Ytterdiameter”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 2 Then
				Värde2.Text = rörA & " mm"
			End If
			'v1 = “Kubikdecimeter”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 3 Then
				Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " dm³"
			End If
			'v1 = “Kg”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 4 Then
				Värde2.Text = rörA * Val(Värde1.Text) & " Kg"
			End If
			'v1 = “Area”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 5 Then
				Värde2.Text = rörA * 0.01 & " cm²"
			End If
			'v1 = “Yta”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 6 Then
				Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
			End If
			'v1 = “Inner-area”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 7 Then
				Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
			End If
			'v1 = “Meter”
			If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 8 Then
				' Id 8 has no table data, so only a text is shown.
				Värde2.Text = "värde saknas"
			End If
		Else
			' Conversion goes through SI in two steps. The source factor takes the value to SI and
			' the target factor takes it out. With factors 2 and 0.5, an input of 3 gives SI 6 and
			' a result of 12. Single keeps only about seven significant digits.
			SI1 = Val(Värde1.Text) * sort(VB6.GetItemData(Enhet1, Enhet1.SelectedIndex))
			Värde2.Text = SI1 / sort(VB6.GetItemData(Enhet2, Enhet2.SelectedIndex))
			' Fewer decimals are kept as the value grows: above 100000 one decimal, between 1000
			' and 100000 three, otherwise nine. Because both bounds are exclusive, exactly 100000,
			' exactly 1000 and all negative values get the nine-decimal format.
			If StringsHelper.ToDoubleSafe(Värde2.Text) > 100000 Then
				Värde2.Text = StringsHelper.Format(Värde2.Text, "0.#")
			ElseIf StringsHelper.ToDoubleSafe(Värde2.Text) < 100000 And StringsHelper.ToDoubleSafe(Värde2.Text) > 1000 Then
				Värde2.Text = StringsHelper.Format(Värde2.Text, "0.###")
			Else
				Värde2.Text = StringsHelper.Format(Värde2.Text, "0.#########")
			End If
		End If
Slut: 
	End Sub
	Private Sub Värde1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Värde1.KeyPress
		Dim KeyAscii As Integer = Asc(eventArgs.KeyChar)
		' The comma becomes a period so Val sees a decimal point.
		If KeyAscii = 44 Then KeyAscii = 46
		' Accepts codes 43 to 57 (plus, minus, period, slash and digits) and backspace. Control
		' keys such as Ctrl+C or Ctrl+V send codes below 43, so they are rejected with the message
		' too.
		If KeyAscii > 57 Or (KeyAscii < 43 And KeyAscii <> 8) Then
			KeyAscii = 0
			MessageBox.Show("Använd endast siffror.", "Siffror", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
		End If
		' Handled drops the character. Otherwise the possibly replaced KeyChar set below is what
		' enters the box.
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
		eventArgs.KeyChar = Convert.ToChar(KeyAscii)
	End Sub
	
	Private Sub Värmeflöde_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Värmeflöde.Enter
		Dim q_n As Integer
		Dim q As Integer
		q = -1
		q_n = -1
		
		' Unchecking the pipe buttons and Temperaturer sends TextChanged to the generic factor branch.
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		' Each Enter rebuilds both lists from scratch. Item data holds a unit id that indexes sort
		' (0 to 139), not a list position. 84 marks the SI unit in every quantity, so all of them
		' share sort(84).
		q_n = Enhet1.Items.Add("W/m² SI")
		VB6.SetItemData(Enhet1, q_n, 84) 'Unik Id nummer. INTE index
		q_n = Enhet1.Items.Add("kcal/h m²")
		VB6.SetItemData(Enhet1, q_n, 67) 'Unik Id nummer. INTE index
		q_n = Enhet1.Items.Add("BTU/h ft2")
		VB6.SetItemData(Enhet1, q_n, 68) 'Unik Id nummer. INTE index
		q_n = Enhet1.Items.Add("W/ft2")
		VB6.SetItemData(Enhet1, q_n, 69) 'Unik Id nummer. INTE index
		
		
		q = Enhet2.Items.Add("W/m² SI")
		VB6.SetItemData(Enhet2, q, 84) 'Unik Id nummer. INTE index
		q = Enhet2.Items.Add("kcal/h m²")
		VB6.SetItemData(Enhet2, q, 67) 'Unik Id nummer. INTE index
		q = Enhet2.Items.Add("BTU/h ft2")
		VB6.SetItemData(Enhet2, q, 68) 'Unik Id nummer. INTE index
		q = Enhet2.Items.Add("W/ft2")
		VB6.SetItemData(Enhet2, q, 69) 'Unik Id nummer. INTE index
		
		Enhet1.SelectedIndex = 0
		' The source starts at SI and the target at the second unit, so each list needs at least
		' two items.
		Enhet2.SelectedIndex = 1
		
	End Sub
	Private Sub Värmeledning_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Värmeledning.Enter
		Dim l_n As Integer
		Dim l As Integer
		l = -1
		l_n = -1
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		l_n = Enhet1.Items.Add("W/mK SI")
		VB6.SetItemData(Enhet1, l_n, 84) 'Unik Id nummer. INTE index
		l_n = Enhet1.Items.Add("kcal/m h°C")
		VB6.SetItemData(Enhet1, l_n, 70) 'Unik Id nummer. INTE index
		l_n = Enhet1.Items.Add("BTU/ft h°F")
		VB6.SetItemData(Enhet1, l_n, 71) 'Unik Id nummer. INTE index
		
		l = Enhet2.Items.Add("W/mK SI")
		VB6.SetItemData(Enhet2, l, 84) 'Unik Id nummer. INTE index
		l = Enhet2.Items.Add("kcal/m h°C")
		VB6.SetItemData(Enhet2, l, 70) 'Unik Id nummer. INTE index
		l = Enhet2.Items.Add("BTU/ft h°F")
		VB6.SetItemData(Enhet2, l, 71) 'Unik Id nummer. INTE index
		
		Enhet1.SelectedIndex = 0
		Enhet2.SelectedIndex = 1
		
	End Sub
	Private Sub Värmeövergångstal_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Värmeövergångstal.Enter
		Dim h_n As Integer
		Dim h As Integer
		h = -1
		h_n = -1
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		h_n = Enhet1.Items.Add("W/m²K SI")
		VB6.SetItemData(Enhet1, h_n, 84) 'Unik Id nummer. INTE index
		
		h_n = Enhet1.Items.Add("kcal/m²h °C")
		VB6.SetItemData(Enhet1, h_n, 72) 'Unik Id nummer. INTE index
		h_n = Enhet1.Items.Add("BTU/ft2h °F")
		VB6.SetItemData(Enhet1, h_n, 73) 'Unik Id nummer. INTE index
		
		h = Enhet2.Items.Add("W/m²K SI")
		VB6.SetItemData(Enhet2, h, 84) 'Unik Id nummer. INTE index
		h = Enhet2.Items.Add("kcal/m²h °C")
		VB6.SetItemData(Enhet2, h, 72) 'Unik Id nummer. INTE index
		h = Enhet2.Items.Add("BTU/ft2h °F")
		VB6.SetItemData(Enhet2, h, 73) 'Unik Id nummer. INTE index
		
		Enhet1.SelectedIndex = 0
		Enhet2.SelectedIndex = 1
		
	End Sub
	Private Sub Hastighet_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Hastighet.Enter
		Dim v_n As Integer
		Dim v As Integer
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		v_n = Enhet1.Items.Add("m/s SI")
		VB6.SetItemData(Enhet1, v_n, 84) 'Unik Id nummer. INTE index
		v_n = Enhet1.Items.Add("km/h")
		VB6.SetItemData(Enhet1, v_n, 11) 'Unik Id nummer. INTE index
		v_n = Enhet1.Items.Add("m/min")
		VB6.SetItemData(Enhet1, v_n, 12) 'Unik Id nummer. INTE index
		v_n = Enhet1.Items.Add("ft/s")
		VB6.SetItemData(Enhet1, v_n, 13) 'Unik Id nummer. INTE index
		v_n = Enhet1.Items.Add("ft/min")
		VB6.SetItemData(Enhet1, v_n, 92) 'Unik Id nummer. INTE index
		v_n = Enhet1.Items.Add("mile/h")
		VB6.SetItemData(Enhet1, v_n, 93) 'Unik Id nummer. INTE index
		v_n = Enhet1.Items.Add("knop")
		VB6.SetItemData(Enhet1, v_n, 94) 'Unik Id nummer. INTE index
		
		v = Enhet2.Items.Add("m/s SI")
		VB6.SetItemData(Enhet2, v, 84) 'Unik Id nummer. INTE index
		v = Enhet2.Items.Add("km/h")
		VB6.SetItemData(Enhet2, v, 11) 'Unik Id nummer. INTE index
		v = Enhet2.Items.Add("m/min")
		VB6.SetItemData(Enhet2, v, 12) 'Unik Id nummer. INTE index
		v = Enhet2.Items.Add("ft/s")
		VB6.SetItemData(Enhet2, v, 13) 'Unik Id nummer. INTE index
		v = Enhet2.Items.Add("ft/min")
		VB6.SetItemData(Enhet2, v, 92) 'Unik Id nummer. INTE index
		v = Enhet2.Items.Add("mile/h")
		VB6.SetItemData(Enhet2, v, 93) 'Unik Id nummer. INTE index
		v = Enhet2.Items.Add("knop")
		VB6.SetItemData(Enhet2, v, 94) 'Unik Id nummer. INTE index
		
		Enhet1.SelectedIndex = 0
		Enhet2.SelectedIndex = 1
	End Sub
	Private Sub Kraft_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Kraft.Enter
		Dim k_n As Integer
		Dim k As Integer
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		k_n = Enhet1.Items.Add("Newton (N) SI")
		VB6.SetItemData(Enhet1, k_n, 84) 'Unik Id nummer. INTE index
		k_n = Enhet1.Items.Add("kN")
		VB6.SetItemData(Enhet1, k_n, 83) 'Unik Id nummer. INTE index
		k_n = Enhet1.Items.Add("kp")
		VB6.SetItemData(Enhet1, k_n, 20) 'Unik Id nummer. INTE index
		k_n = Enhet1.Items.Add("dyn")
		VB6.SetItemData(Enhet1, k_n, 21) 'Unik Id nummer. INTE index
		k_n = Enhet1.Items.Add("lb.f")
		VB6.SetItemData(Enhet1, k_n, 22) 'Unik Id nummer. INTE index
		k_n = Enhet1.Items.Add("pdl")
		VB6.SetItemData(Enhet1, k_n, 23) 'Unik Id nummer. INTE index
		
		k = Enhet2.Items.Add("Newton (N) SI")
		VB6.SetItemData(Enhet2, k, 84) 'Unik Id nummer. INTE index
		k = Enhet2.Items.Add("kN")
		VB6.SetItemData(Enhet2, k, 83) 'Unik Id nummer. INTE index
		k = Enhet2.Items.Add("kp")
		VB6.SetItemData(Enhet2, k, 20) 'Unik Id nummer. INTE index
		k = Enhet2.Items.Add("dyn")
		VB6.SetItemData(Enhet2, k, 21) 'Unik Id nummer. INTE index
		k = Enhet2.Items.Add("lb.f")
		VB6.SetItemData(Enhet2, k, 22) 'Unik Id nummer. INTE index
		k = Enhet2.Items.Add("pdl")
		VB6.SetItemData(Enhet2, k, 23) 'Unik Id nummer. INTE index
		
		Enhet1.SelectedIndex = 0
		Enhet2.SelectedIndex = 1
	End Sub
	Private Sub Entropi_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Entropi.Enter
		Dim s_n As Integer
		Dim s As Integer
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		s_n = Enhet1.Items.Add("J/K SI")
		VB6.SetItemData(Enhet1, s_n, 84) 'Unik Id nummer. INTE index
		s_n = Enhet1.Items.Add("kJ/K")
		VB6.SetItemData(Enhet1, s_n, 83) 'Unik Id nummer. INTE index
		s_n = Enhet1.Items.Add("kcal/K")
		VB6.SetItemData(Enhet1, s_n, 61) 'Unik Id nummer. INTE index
		s_n = Enhet1.Items.Add("BTU/°F")
		VB6.SetItemData(Enhet1, s_n, 62) 'Unik Id nummer. INTE index
		s_n = Enhet1.Items.Add("BTU/°R")
		VB6.SetItemData(Enhet1, s_n, 63) 'Unik Id nummer. INTE index
		
		s = Enhet2.Items.Add("J/K SI")
		VB6.SetItemData(Enhet2, s, 84) 'Unik Id nummer. INTE index
		s = Enhet2.Items.Add("kJ/K")
		VB6.SetItemData(Enhet2, s, 83) 'Unik Id nummer. INTE index
		s = Enhet2.Items.Add("kcal/K")
		VB6.SetItemData(Enhet2, s, 61) 'Unik Id nummer. INTE index
		s = Enhet2.Items.Add("BTU/°F")
		VB6.SetItemData(Enhet2, s, 62) 'Unik Id nummer. INTE index
		s = Enhet2.Items.Add("BTU/°R")
		VB6.SetItemData(Enhet2, s, 63) 'Unik Id nummer. INTE index
		
		Enhet1.SelectedIndex = 0
		Enhet2.SelectedIndex = 1
	End Sub
	Private Sub KinVisco_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KinVisco.Enter
		Dim n_n As Integer
		Dim n As Integer
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		n_n = Enhet1.Items.Add("m²/s SI")
		VB6.SetItemData(Enhet1, n_n, 84) 'Unik Id nummer. INTE index
		n_n = Enhet1.Items.Add("cSt (mm²/s)")
		VB6.SetItemData(Enhet1, n_n, 81) 'Unik Id nummer. INTE index
		n_n = Enhet1.Items.Add("St (cm²/s)")
		VB6.SetItemData(Enhet1, n_n, 80) 'Unik Id nummer. INTE index
		n_n = Enhet1.Items.Add("m²/h")
		VB6.SetItemData(Enhet1, n_n, 75) 'Unik Id nummer. INTE index
		n_n = Enhet1.Items.Add("ft²/s")
		VB6.SetItemData(Enhet1, n_n, 77) 'Unik Id nummer. INTE index
		n_n = Enhet1.Items.Add("ft²/h")
		VB6.SetItemData(Enhet1, n_n, 76) 'Unik Id nummer. INTE index
		
		n = Enhet2.Items.Add("m²/s SI")
		VB6.SetItemData(Enhet2, n, 84) 'Unik Id nummer. INTE index
		n = Enhet2.Items.Add("cSt (mm²/s)")
		VB6.SetItemData(Enhet2, n, 81) 'Unik Id nummer. INTE index
		n = Enhet2.Items.Add("St (cm²/s)")
		VB6.SetItemData(Enhet2, n, 80) 'Unik Id nummer. INTE index
		n = Enhet2.Items.Add("m²/h")
		VB6.SetItemData(Enhet2, n, 75) 'Unik Id nummer. INTE index
		n = Enhet2.Items.Add("ft²/s")
		VB6.SetItemData(Enhet2, n, 77) 'Unik Id nummer. INTE index
		n = Enhet2.Items.Add("ft²/h")
		VB6.SetItemData(Enhet2, n, 76) 'Unik Id nummer. INTE index
		
		Enhet1.SelectedIndex = 0
		Enhet2.SelectedIndex = 1
	End Sub
	Private Sub Yta_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Yta.Enter
		Dim q As Integer
		Dim q_n As Integer
		
		q = -1
		q_n = -1
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		q_n = Enhet1.Items.Add("Kvadratmeter (m²) SI")
		' sedan läggs värdet in i listans Data
		VB6.SetItemData(Enhet1, q_n, 84) 'Unik Id nummer. INTE index
		q_n = Enhet1.Items.Add("dm²")
		VB6.SetItemData(Enhet1, q_n, 86) 'Unik Id nummer. INTE index
		q_n = Enhet1.Items.Add("cm²")
		VB6.SetItemData(Enhet1, q_n, 80) 'Unik Id nummer. INTE index
		q_n = Enhet1.Items.Add("mm²")
		VB6.SetItemData(Enhet1, q_n, 81) 'Unik Id nummer. INTE index
		q_n = Enhet1.Items.Add("kvadratinch (sq.in)")
		VB6.SetItemData(Enhet1, q_n, 4) 'Unik Id nummer. INTE index
		q_n = Enhet1.Items.Add("kvadratfot (sq.ft)")
		VB6.SetItemData(Enhet1, q_n, 5) 'Unik Id nummer. INTE index
		
		q = Enhet2.Items.Add("m² SI")
		VB6.SetItemData(Enhet2, q, 84) 'Unik Id nummer. INTE index
		q = Enhet2.Items.Add("dm²")
		VB6.SetItemData(Enhet2, q, 86) 'Unik Id nummer. INTE index
		q = Enhet2.Items.Add("cm²")
		VB6.SetItemData(Enhet2, q, 80) 'Unik Id nummer. INTE index
		q = Enhet2.Items.Add("mm²")
		VB6.SetItemData(Enhet2, q, 81) 'Unik Id nummer. INTE index
		q = Enhet2.Items.Add("kvadratinch (sq.in)")
		VB6.SetItemData(Enhet2, q, 4) 'Unik Id nummer. INTE index
		q = Enhet2.Items.Add("kvadratfot (sq.ft)")
		VB6.SetItemData(Enhet2, q, 5) 'Unik Id nummer. INTE index
		
		Enhet1.SelectedIndex = 0
		Enhet2.SelectedIndex = 1
	End Sub
	Private Sub YtmassflödeN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles YtmassflödeN.Enter
		Dim m_n As Integer
		Dim m As Integer
		m = -1
		m_n = -1
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		m_n = Enhet1.Items.Add("kg/s m² SI")
		VB6.SetItemData(Enhet1, m_n, 84) 'Unik Id nummer. INTE index
		m_n = Enhet1.Items.Add("g/s cm²")
		VB6.SetItemData(Enhet1, m_n, 114) 'Unik Id nummer. INTE index
		m_n = Enhet1.Items.Add("kg/h m²")
		VB6.SetItemData(Enhet1, m_n, 115) 'Unik Id nummer. INTE index
		m_n = Enhet1.Items.Add("lb./s ft²")
		VB6.SetItemData(Enhet1, m_n, 116) 'Unik Id nummer. INTE index
		m_n = Enhet1.Items.Add("lb./h ft²")
		VB6.SetItemData(Enhet1, m_n, 117) 'Unik Id nummer. INTE index
		m_n = Enhet1.Items.Add("lb./h in.²")
		VB6.SetItemData(Enhet1, m_n, 118) 'Unik Id nummer. INTE index
		
		m = Enhet2.Items.Add("kg/s m² SI")
		VB6.SetItemData(Enhet2, m, 84) 'Unik Id nummer. INTE index
		m = Enhet2.Items.Add("g/s cm²")
		VB6.SetItemData(Enhet2, m, 114) 'Unik Id nummer. INTE index
		m = Enhet2.Items.Add("kg/h m²")
		VB6.SetItemData(Enhet2, m, 115) 'Unik Id nummer. INTE index
		m = Enhet2.Items.Add("lb./s ft²")
		VB6.SetItemData(Enhet2, m, 116) 'Unik Id nummer. INTE index
		m = Enhet2.Items.Add("lb./h ft²")
		VB6.SetItemData(Enhet2, m, 117) 'Unik Id nummer. INTE index
		m = Enhet2.Items.Add("lb./h in.²")
		VB6.SetItemData(Enhet2, m, 118) 'Unik Id nummer. INTE index
		
		Enhet1.SelectedIndex = 0
		Enhet2.SelectedIndex = 1
	End Sub
	
	Private Sub Textbord_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Textbord.TextChanged
	End Sub
	
	Private Sub Kopiera1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kopiera1.Click
		' True keeps the text on the clipboard after the program exits. Only the selected part of
		' Textbord is copied.
		Clipboard.SetDataObject(Textbord.SelectedText, True)

	End Sub
	
	
	Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
		'Turn on antialiasing, resulting in better fonts
		e.Graphics.TextRenderingHint = Drawing.Text.TextRenderingHint.AntiAlias
		
		
		Dim printFont As New Font("Times New Roman", 16)
		
		Dim leftMargin, topMargin, bottomMargin, rightMargin As Integer
		With PrintDocument1.DefaultPageSettings.Margins
			leftMargin = .Left
			rightMargin = .Right
			topMargin = .Top
			bottomMargin = .Bottom
		End With
		
		Dim paperWidth, paperHeight As Integer
		With PrintDocument1.DefaultPageSettings.PaperSize
			' The printable area is the paper minus the margins, in hundredths of an inch.
			paperWidth = .Width - leftMargin - rightMargin
			paperHeight = .Height - topMargin - bottomMargin
		End With
		
		' om Margins ska nyttjas
		Dim marginBounds As New Rectangle(leftMargin, topMargin, paperWidth, paperHeight)
		e.Graphics.DrawRectangle(System.Drawing.Pens.Black, marginBounds)
		
		' The title is centred on the full paper width, not on the margin area. Half its measured
		' width is subtracted so its middle lands at the centre.
		Dim PageCenter As Integer = e.PageSettings.PaperSize.Width / 2
		
		Dim StringWidth As Integer = e.Graphics.MeasureString("Enhetskonvertering Ver 3.0", printFont).Width / 2
		
		e.Graphics.DrawString("Enhetskonvertering Ver 3.0", printFont, Brushes.Black, PageCenter - StringWidth, topMargin)
		printFont.Dispose()
		printFont = New Font("Times New Roman", 14)
		' The body starts 45 units below the top margin. The measurement below uses the same 14 pt
		' font, so the disclaimer follows the drawn text.
		e.Graphics.DrawString(Textbord.Text, printFont, Brushes.Black, leftMargin, topMargin + 45)
		
		Dim StringHeight As Integer = e.Graphics.MeasureString(Textbord.Text, printFont).Height
		' The disclaimer sits 5 units below the measured end of the body text (45 + height + 5).
		e.Graphics.DrawString("Användaren ansvarar ensam för resultatet.", printFont, Brushes.Black, leftMargin, topMargin + 50 + StringHeight)
		' The header from Utskriftsformat stands just above the margin box and the footer just below it.
		e.Graphics.DrawString(Header, printFont, Brushes.Black, leftMargin, topMargin - printFont.GetHeight(e.Graphics))
		e.Graphics.DrawString(Footer, printFont, Brushes.Black, leftMargin, topMargin + paperHeight)
		printFont.Dispose()
	End Sub
	
	Private Sub Kopieraallt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Kopieraallt.Click
		Clipboard.SetDataObject(Textbord.Text, True)
	End Sub

	Private Sub Längd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Längd.CheckedChanged
	End Sub
End Class
