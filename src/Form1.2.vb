Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Artinsoft.VB6.Utils
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Environment.Exit ends the process at once with exit code 0, so form closing events are not
	''' raised and nothing after this line runs.
	''' </summary>
	Public Sub Avsluta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Avsluta.Click
		System.Environment.Exit(0)
	End Sub

	
    ''' <summary>
    ''' Ends the process the same way as Avsluta_Click.
    ''' </summary>
    Private Sub AvslutaknpN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AvslutaknpN.Click
        System.Environment.Exit(0)
    End Sub
	
	
    ''' <summary>
    ''' Refills both unit lists with density units. The pipe options are unchecked so that
    ''' Enhet1_SelectedIndexChanged reaches the factor conversion at its end rather than a pipe
    ''' lookup.
    ''' </summary>
    Private Sub Densitet_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Densitet.Enter
        Dim ctr As Integer
        Dim counter As Integer = -1
        ctr = -1
        vvsrör.Checked = False
        Köldmedierör.Checked = False
        ' Clearing leaves both lists with no selection, which the guard in
        ' Enhet1_SelectedIndexChanged checks for.
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()


        ctr = Enhet1.Items.Add("kg/m³ SI")
        ' Conversion reads only this item data code, never the display text, so each code must be
        ' the key that sort uses for this unit's factor.
        VB6.SetItemData(Enhet1, ctr, 84)
        ctr = Enhet1.Items.Add("kg/liter")
        VB6.SetItemData(Enhet1, ctr, 83)
        ctr = Enhet1.Items.Add("g/cm³")
        ' g/cm³ shares code 83 with kg/liter, and g/liter shares 84 with kg/m³, because each pair
        ' is the same quantity. Code 84 marks the SI unit in every list.
        VB6.SetItemData(Enhet1, ctr, 83)
        ctr = Enhet1.Items.Add("g/liter")
        VB6.SetItemData(Enhet1, ctr, 84)
        ctr = Enhet1.Items.Add("lb./cu.ft")
        VB6.SetItemData(Enhet1, ctr, 99)
        ctr = Enhet1.Items.Add("lb./cu.in.")
        VB6.SetItemData(Enhet1, ctr, 100)
        ctr = Enhet1.Items.Add("lb./imp.gal.")
        VB6.SetItemData(Enhet1, ctr, 101)
        ctr = Enhet1.Items.Add("lb./US gal.")
        VB6.SetItemData(Enhet1, ctr, 102)
        counter = Enhet2.Items.Add("kg/m³ SI")
        VB6.SetItemData(Enhet2, counter, 84)
        counter = Enhet2.Items.Add("kg/liter")
        VB6.SetItemData(Enhet2, counter, 83)
        counter = Enhet2.Items.Add("g/cm³")
        VB6.SetItemData(Enhet2, counter, 83)
        counter = Enhet2.Items.Add("g/liter")
        VB6.SetItemData(Enhet2, counter, 84)
        counter = Enhet2.Items.Add("lb./cu.ft")
        VB6.SetItemData(Enhet2, counter, 99)
        counter = Enhet2.Items.Add("lb./cu.in.")
        VB6.SetItemData(Enhet2, counter, 100)
        counter = Enhet2.Items.Add("lb./imp.gal.")
        VB6.SetItemData(Enhet2, counter, 101)
        counter = Enhet2.Items.Add("lb./US gal.")
        VB6.SetItemData(Enhet2, counter, 102)
        ' Enhet1 is set while Enhet2 still has no selection, so the change handler exits at its
        ' guard. Index 1 on Enhet2 makes the default pair two different units.
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub

    Private Sub DynVisco_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DynVisco.Enter
        Dim ctr As Integer
        Dim counter As Integer = -1
        ctr = -1
        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()


        ctr = Enhet1.Items.Add("Ns/m² SI")
        VB6.SetItemData(Enhet1, ctr, 84)
        ctr = Enhet1.Items.Add("kgs/m²")
        VB6.SetItemData(Enhet1, ctr, 124)
        ctr = Enhet1.Items.Add("t/ms")
        VB6.SetItemData(Enhet1, ctr, 125)
        ctr = Enhet1.Items.Add("Poise")
        VB6.SetItemData(Enhet1, ctr, 123)
        ctr = Enhet1.Items.Add("lb.f s/ft²")
        VB6.SetItemData(Enhet1, ctr, 126)
        ctr = Enhet1.Items.Add("lb.f h/ft²")
        VB6.SetItemData(Enhet1, ctr, 127)
        ctr = Enhet1.Items.Add("lb./h ft")
        VB6.SetItemData(Enhet1, ctr, 128)
        counter = Enhet2.Items.Add("Ns/m² SI")
        VB6.SetItemData(Enhet2, counter, 84)
        counter = Enhet2.Items.Add("kgs/m²")
        VB6.SetItemData(Enhet2, counter, 124)
        counter = Enhet2.Items.Add("t/ms")
        VB6.SetItemData(Enhet2, counter, 125)
        counter = Enhet2.Items.Add("Poise")
        VB6.SetItemData(Enhet2, counter, 123)
        counter = Enhet2.Items.Add("lb.f s/ft²")
        VB6.SetItemData(Enhet2, counter, 126)
        counter = Enhet2.Items.Add("lb.f h/ft²")
        VB6.SetItemData(Enhet2, counter, 127)
        counter = Enhet2.Items.Add("lb./h ft")
        VB6.SetItemData(Enhet2, counter, 128)
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub

    Private Sub EffektN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektN.Enter
        Dim ctr As Integer
        Dim counter As Integer = -1
        ctr = -1
        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()


        ctr = Enhet1.Items.Add("Watt (W) SI")
        VB6.SetItemData(Enhet1, ctr, 84)
        ctr = Enhet1.Items.Add("kW")
        VB6.SetItemData(Enhet1, ctr, 34)
        ctr = Enhet1.Items.Add("kgm/s")
        VB6.SetItemData(Enhet1, ctr, 33)
        ctr = Enhet1.Items.Add("erg/s")
        VB6.SetItemData(Enhet1, ctr, 32)
        ctr = Enhet1.Items.Add("kcal/h")
        VB6.SetItemData(Enhet1, ctr, 35)
        ctr = Enhet1.Items.Add("kcal/s")
        VB6.SetItemData(Enhet1, ctr, 36)
        ctr = Enhet1.Items.Add("HP")
        VB6.SetItemData(Enhet1, ctr, 37)
        ctr = Enhet1.Items.Add("hk")
        VB6.SetItemData(Enhet1, ctr, 134)
        ctr = Enhet1.Items.Add("BTU/h")
        VB6.SetItemData(Enhet1, ctr, 38)
        ctr = Enhet1.Items.Add("ton Refr.")
        VB6.SetItemData(Enhet1, ctr, 39)
        ctr = Enhet1.Items.Add("ch")
        VB6.SetItemData(Enhet1, ctr, 119)
        ctr = Enhet1.Items.Add("ft lb.f/s")
        VB6.SetItemData(Enhet1, ctr, 120)
        counter = Enhet2.Items.Add("Watt (W) SI")
        VB6.SetItemData(Enhet2, counter, 84)
        counter = Enhet2.Items.Add("kW")
        VB6.SetItemData(Enhet2, counter, 34)
        counter = Enhet2.Items.Add("kgm/s")
        VB6.SetItemData(Enhet2, counter, 33)
        counter = Enhet2.Items.Add("erg/s")
        VB6.SetItemData(Enhet2, counter, 32)
        counter = Enhet2.Items.Add("kcal/h")
        VB6.SetItemData(Enhet2, counter, 35)
        counter = Enhet2.Items.Add("kcal/s")
        VB6.SetItemData(Enhet2, counter, 36)
        counter = Enhet2.Items.Add("HP")
        VB6.SetItemData(Enhet2, counter, 37)
        counter = Enhet2.Items.Add("hk")
        VB6.SetItemData(Enhet2, counter, 134)
        counter = Enhet2.Items.Add("BTU/h")
        VB6.SetItemData(Enhet2, counter, 38)
        counter = Enhet2.Items.Add("ton Refr.")
        VB6.SetItemData(Enhet2, counter, 39)
        counter = Enhet2.Items.Add("ch")
        VB6.SetItemData(Enhet2, counter, 119)
        counter = Enhet2.Items.Add("ft lb.f/s")
        VB6.SetItemData(Enhet2, counter, 120)
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub

    Private Sub EnergiN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiN.Enter
        Dim ctr As Integer
        Dim counter As Integer = -1
        ctr = -1
        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()


        ctr = Enhet1.Items.Add("Joule (J) SI")
        VB6.SetItemData(Enhet1, ctr, 84)
        ctr = Enhet1.Items.Add("kJ")
        VB6.SetItemData(Enhet1, ctr, 26)
        ctr = Enhet1.Items.Add("kWh")
        VB6.SetItemData(Enhet1, ctr, 28)
        ctr = Enhet1.Items.Add("kgm")
        VB6.SetItemData(Enhet1, ctr, 25)
        ctr = Enhet1.Items.Add("erg")
        VB6.SetItemData(Enhet1, ctr, 24)
        ctr = Enhet1.Items.Add("kcal")
        VB6.SetItemData(Enhet1, ctr, 27)
        ctr = Enhet1.Items.Add("hkh (metrisk)")
        VB6.SetItemData(Enhet1, ctr, 29)
        ctr = Enhet1.Items.Add("BTU (medel)")
        VB6.SetItemData(Enhet1, ctr, 30)
        ctr = Enhet1.Items.Add("ft. 1b (f)")
        VB6.SetItemData(Enhet1, ctr, 31)
        ctr = Enhet1.Items.Add("chh")
        VB6.SetItemData(Enhet1, ctr, 103)
        counter = Enhet2.Items.Add("Joule (J) SI")
        VB6.SetItemData(Enhet2, counter, 84)
        counter = Enhet2.Items.Add("kJ")
        VB6.SetItemData(Enhet2, counter, 26)
        counter = Enhet2.Items.Add("kWh")
        VB6.SetItemData(Enhet2, counter, 28)
        counter = Enhet2.Items.Add("kgm")
        VB6.SetItemData(Enhet2, counter, 25)
        counter = Enhet2.Items.Add("erg")
        VB6.SetItemData(Enhet2, counter, 24)
        counter = Enhet2.Items.Add("kcal")
        VB6.SetItemData(Enhet2, counter, 27)
        counter = Enhet2.Items.Add("hkh (metrisk)")
        VB6.SetItemData(Enhet2, counter, 29)
        counter = Enhet2.Items.Add("BTU (medel)")
        VB6.SetItemData(Enhet2, counter, 30)
        counter = Enhet2.Items.Add("ft.1b (f)")
        VB6.SetItemData(Enhet2, counter, 31)
        counter = Enhet2.Items.Add("chh")
        VB6.SetItemData(Enhet2, counter, 103)
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub
	
    ''' <summary>
    ''' Converts Värde1 from the Enhet1 unit to the Enhet2 unit. Temperatures and pipes use their
    ''' own code tables, and every other quantity goes through the sort factors.
    ''' </summary>
    Private Sub Enhet1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Enhet1.SelectedIndexChanged

        ' Only text that is exactly one space stops here. Empty or non-numeric text goes on, and
        ' Val reads it as 0, or reads only its leading number.
        If Värde1.Text = " " Or Enhet2.SelectedIndex = -1 Or Enhet1.SelectedIndex = -1 Then Exit Sub
        If Temperaturer.Checked Then
            ' Temperature codes follow from the formulas: 1 is Celsius, 2 Fahrenheit, 3 Rankine
            ' (1.8 × kelvin) and 4 Kelvin.
            Select Case VB6.GetItemData(Enhet1, Enhet1.SelectedIndex)
                Case 1

                    Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
                        Case 1
                            Värde2.Text = Värde1.Text
                            Exit Sub
                        Case 2 '"Fahrenheit"
                            ' 100 in code 1 gives 212, and 0 gives 32.
                            Värde2.Text = Val(Värde1.Text) * 9 / 5 + 32
                            Exit Sub
                        Case 3
                            ' 0 in code 1 gives 1.8 × 273.15 = 491.67.
                            Värde2.Text = 1.8 * (Val(Värde1.Text) + 273.15)
                            Exit Sub
                        Case 4
                            Värde2.Text = Val(Värde1.Text) + 273.15
                            Exit Sub
                    End Select

                Case 2 '"Fahrenheit"
                    Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
                        Case 1
                            Värde2.Text = (Val(Värde1.Text) - 32) * 5 / 9
                            Exit Sub
                        Case 2 '"Fahrenheit"
                            Värde2.Text = Värde1.Text
                            Exit Sub

                        Case 3
                            ' The value goes through code 1 first: 32 gives 0, then 273.15, then
                            ' 491.67.
                            Värde2.Text = ((Val(Värde1.Text) - 32) * 5 / 9 + 273.15) * 1.8
                            Exit Sub
                        Case 4
                            Värde2.Text = (Val(Värde1.Text) - 32) * 5 / 9 + 273.15
                            Exit Sub
                    End Select

                Case 3

                    Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
                        Case 1
                            ' 491.67 gives 491.67 / 1.8 − 273.15 = 0.
                            Värde2.Text = (Val(Värde1.Text) / 1.8 - 273.15)
                            Exit Sub

                        Case 2 '"Fahrenheit"
                            Värde2.Text = (Val(Värde1.Text) / 1.8 - 273.15) * 9 / 5 + 32
                            Exit Sub
                        Case 3
                            Värde2.Text = Värde1.Text
                            Exit Sub
                        Case 4
                            Värde2.Text = Val(Värde1.Text) / 1.8
                            Exit Sub
                    End Select

                Case 4
                    Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
                        Case 1
                            Värde2.Text = Val(Värde1.Text) - 273.15
                            Exit Sub
                        Case 2
                            Värde2.Text = (Val(Värde1.Text) - 273.15) * 9 / 5 + 32
                            Exit Sub
                        Case 3
                            Värde2.Text = Val(Värde1.Text) * 1.8
                            Exit Sub
                        Case 4
                            Värde2.Text = Värde1.Text
                            Exit Sub
                    End Select


            End Select
            ' A code pair with no matching case leaves Värde2 unchanged. Temperatures never reach
            ' the factor path or its rounding.
            Exit Sub
        ElseIf Köldmedierör.Checked Then

            ' Enhet1 holds a pipe size code and Enhet2 the property wanted, and Rör returns the
            ' base figure for that pair.
            rörA = Rör(VB6.GetItemData(Enhet1, Enhet1.SelectedIndex), VB6.GetItemData(Enhet2, Enhet2.SelectedIndex))

            ' The codes are distinct, so at most one of these lines writes Värde2. An unknown code
            ' leaves it unchanged.
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 1 Then Värde2.Text = rörA & " mm"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 2 Then Värde2.Text = rörA & " mm"
            ' Volume, weight and area scale with the number in Värde1. Codes 1, 2 and 5 ignore it.
            ' For example, a base figure of 0.5 and 10 in Värde1 give 0.5 × 10 × 0.001 = 0.005
            ' dm³.
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 3 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " dm³"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 4 Then Värde2.Text = rörA * Val(Värde1.Text) & " Kg"
            ' 0.01 turns the base figure into cm², so 314 gives 3.14 cm².
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 5 Then Värde2.Text = rörA * 0.01 & " cm²"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 6 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 7 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
            Exit Sub
        ElseIf vvsrör.Checked Then

            rörA = vvsRörA(VB6.GetItemData(Enhet1, Enhet1.SelectedIndex), VB6.GetItemData(Enhet2, Enhet2.SelectedIndex))

            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 1 Then Värde2.Text = rörA & " mm"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 2 Then Värde2.Text = rörA & " mm"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 3 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " dm³"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 4 Then Värde2.Text = rörA * Val(Värde1.Text) & " Kg"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 5 Then Värde2.Text = rörA * 0.01 & " cm²"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 6 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 7 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
            ' Only the VVS table has code 8, and its figure is shown bare, without unit text.
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 8 Then Värde2.Text = rörA
            Exit Sub
        End If

        ' The value is multiplied by the source unit's factor and divided by the target unit's
        ' factor. Both steps must use the same base unit, so a new unit needs a factor on the same
        ' scale.
        SI1 = Val(Värde1.Text) * sort(VB6.GetItemData(Enhet1, Enhet1.SelectedIndex))
        Värde2.Text = SI1 / sort(VB6.GetItemData(Enhet2, Enhet2.SelectedIndex))
        ' Larger results get fewer decimals: 123456.789 shows as 123456.8, and 2500.12345 as
        ' 2500.123. Exactly 100000, anything up to 1000 and negative results fall to the last
        ' branch with up to nine decimals.
        If StringsHelper.ToDoubleSafe(Värde2.Text) > 100000 Then
            Värde2.Text = StringsHelper.Format(Värde2.Text, "0.#")
        ElseIf StringsHelper.ToDoubleSafe(Värde2.Text) < 100000 And StringsHelper.ToDoubleSafe(Värde2.Text) > 1000 Then
            Värde2.Text = StringsHelper.Format(Värde2.Text, "0.###")
        Else
            Värde2.Text = StringsHelper.Format(Värde2.Text, "0.#########")
        End If

    End Sub
	
End Class
