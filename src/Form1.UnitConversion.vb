' Converts a number typed in Värde1 from the unit picked in Enhet1 to the unit picked in Enhet2,
' and shows the result in Värde2. Each quantity's Enter handler refills both combo boxes with the
' same unit names and tags every item with an integer code through VB6.SetItemData. It also clears
' the pipe and temperature check boxes. The shared change handler reads those codes back. For
' ordinary quantities a code indexes the sort factor table that Form1_Load fills, so Load must run
' before any conversion. Temperature and the two pipe modes use their own code numbering. Two
' click handlers end the process.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports Artinsoft.VB6.Utils
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Ends the whole process at once with exit code 0 through Environment.Exit, rather than
	''' closing only this form; AvslutaknpN_Click does the same.
	''' </summary>
	Public Sub Avsluta_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Avsluta.Click
		System.Environment.Exit(0)
	End Sub

	
    Private Sub AvslutaknpN_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles AvslutaknpN.Click
        System.Environment.Exit(0)
    End Sub
	
	
    ''' <summary>
    ''' Makes density the active quantity. The codes are indexes into sort, so a density converts as
    ''' value times sort(from) divided by sort(to). kg/m³ and g/liter share 84 (factor 1), and
    ''' kg/liter and g/cm³ share 83 (factor 1000), because each pair is the same size.
    ''' </summary>
    Private Sub Densitet_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Densitet.Enter
        Dim i1 As Integer
        Dim i2 As Integer = -1
        i1 = -1
        ' The change handler tests Temperaturer, Köldmedierör and vvsrör before it uses the factor
        ' table. All three must be off, or a density pick would be read with temperature or pipe
        ' codes.
        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Temperaturer.Checked = False
        ' Clearing leaves both lists with SelectedIndex -1, so nothing converts until both lists
        ' get a selection at the end.
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()


        i1 = Enhet1.Items.Add("kg/m³ SI")
        VB6.SetItemData(Enhet1, i1, 84)
        i1 = Enhet1.Items.Add("kg/liter")
        VB6.SetItemData(Enhet1, i1, 83)
        i1 = Enhet1.Items.Add("g/cm³")
        VB6.SetItemData(Enhet1, i1, 83)
        i1 = Enhet1.Items.Add("g/liter")
        VB6.SetItemData(Enhet1, i1, 84)
        i1 = Enhet1.Items.Add("lb./cu.ft")
        VB6.SetItemData(Enhet1, i1, 99)
        i1 = Enhet1.Items.Add("lb./cu.in.")
        VB6.SetItemData(Enhet1, i1, 100)
        i1 = Enhet1.Items.Add("lb./imp.gal.")
        VB6.SetItemData(Enhet1, i1, 101)
        i1 = Enhet1.Items.Add("lb./US gal.")
        VB6.SetItemData(Enhet1, i1, 102)
        ' Enhet2 gets the same names and codes in the same order, so matching indexes in the two
        ' lists mean the same unit.
        i2 = Enhet2.Items.Add("kg/m³ SI")
        VB6.SetItemData(Enhet2, i2, 84)
        i2 = Enhet2.Items.Add("kg/liter")
        VB6.SetItemData(Enhet2, i2, 83)
        i2 = Enhet2.Items.Add("g/cm³")
        VB6.SetItemData(Enhet2, i2, 83)
        i2 = Enhet2.Items.Add("g/liter")
        VB6.SetItemData(Enhet2, i2, 84)
        i2 = Enhet2.Items.Add("lb./cu.ft")
        VB6.SetItemData(Enhet2, i2, 99)
        i2 = Enhet2.Items.Add("lb./cu.in.")
        VB6.SetItemData(Enhet2, i2, 100)
        i2 = Enhet2.Items.Add("lb./imp.gal.")
        VB6.SetItemData(Enhet2, i2, 101)
        i2 = Enhet2.Items.Add("lb./US gal.")
        VB6.SetItemData(Enhet2, i2, 102)
        ' Enhet1 is set while Enhet2 still has no selection, so the change handler exits at its
        ' guard. Index 1 on Enhet2 makes the default pair two different units and converts it.
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Dynamic viscosity follows the density pattern. Ns/m² is code 84 (factor 1) and Poise is 123
    ''' (factor 0.1), so 1 Poise in Enhet1 to Ns/m² in Enhet2 gives 1 * 0.1 / 1 = 0.1.
    ''' </summary>
    Private Sub DynVisco_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles DynVisco.Enter
        Dim i1 As Integer
        Dim i2 As Integer = -1
        i1 = -1
        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Temperaturer.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()


        i1 = Enhet1.Items.Add("Ns/m² SI")
        VB6.SetItemData(Enhet1, i1, 84)
        i1 = Enhet1.Items.Add("kgs/m²")
        VB6.SetItemData(Enhet1, i1, 124)
        i1 = Enhet1.Items.Add("t/ms")
        VB6.SetItemData(Enhet1, i1, 125)
        i1 = Enhet1.Items.Add("Poise")
        VB6.SetItemData(Enhet1, i1, 123)
        i1 = Enhet1.Items.Add("lb.f s/ft²")
        VB6.SetItemData(Enhet1, i1, 126)
        i1 = Enhet1.Items.Add("lb.f h/ft²")
        VB6.SetItemData(Enhet1, i1, 127)
        i1 = Enhet1.Items.Add("lb./h ft")
        VB6.SetItemData(Enhet1, i1, 128)
        i2 = Enhet2.Items.Add("Ns/m² SI")
        VB6.SetItemData(Enhet2, i2, 84)
        i2 = Enhet2.Items.Add("kgs/m²")
        VB6.SetItemData(Enhet2, i2, 124)
        i2 = Enhet2.Items.Add("t/ms")
        VB6.SetItemData(Enhet2, i2, 125)
        i2 = Enhet2.Items.Add("Poise")
        VB6.SetItemData(Enhet2, i2, 123)
        i2 = Enhet2.Items.Add("lb.f s/ft²")
        VB6.SetItemData(Enhet2, i2, 126)
        i2 = Enhet2.Items.Add("lb.f h/ft²")
        VB6.SetItemData(Enhet2, i2, 127)
        i2 = Enhet2.Items.Add("lb./h ft")
        VB6.SetItemData(Enhet2, i2, 128)
        ' The default pair is Ns/m² to kgs/m² (factor 9.80665), so a value of 9.80665 shows as 1
        ' once the second selection triggers the conversion.
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Power list. W is code 84 and kW is code 34 (factor 1000), so the default pair W to kW turns
    ''' 1500 into 1500 * 1 / 1000 = 1.5.
    ''' </summary>
    Private Sub EffektN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EffektN.Enter
        Dim i1 As Integer
        Dim i2 As Integer = -1
        i1 = -1
        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Temperaturer.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()


        i1 = Enhet1.Items.Add("Watt (W) SI")
        VB6.SetItemData(Enhet1, i1, 84)
        i1 = Enhet1.Items.Add("kW")
        VB6.SetItemData(Enhet1, i1, 34)
        i1 = Enhet1.Items.Add("kgm/s")
        VB6.SetItemData(Enhet1, i1, 33)
        i1 = Enhet1.Items.Add("erg/s")
        VB6.SetItemData(Enhet1, i1, 32)
        i1 = Enhet1.Items.Add("kcal/h")
        VB6.SetItemData(Enhet1, i1, 35)
        i1 = Enhet1.Items.Add("kcal/s")
        VB6.SetItemData(Enhet1, i1, 36)
        ' HP (37) and hk (134) are separate entries with different factors, 745.69987158 and
        ' 735.49875; hk and ch (119) share one factor.
        i1 = Enhet1.Items.Add("HP")
        VB6.SetItemData(Enhet1, i1, 37)
        i1 = Enhet1.Items.Add("hk")
        VB6.SetItemData(Enhet1, i1, 134)
        i1 = Enhet1.Items.Add("BTU/h")
        VB6.SetItemData(Enhet1, i1, 38)
        i1 = Enhet1.Items.Add("ton Refr.")
        VB6.SetItemData(Enhet1, i1, 39)
        i1 = Enhet1.Items.Add("ch")
        VB6.SetItemData(Enhet1, i1, 119)
        i1 = Enhet1.Items.Add("ft lb.f/s")
        VB6.SetItemData(Enhet1, i1, 120)
        i2 = Enhet2.Items.Add("Watt (W) SI")
        VB6.SetItemData(Enhet2, i2, 84)
        i2 = Enhet2.Items.Add("kW")
        VB6.SetItemData(Enhet2, i2, 34)
        i2 = Enhet2.Items.Add("kgm/s")
        VB6.SetItemData(Enhet2, i2, 33)
        i2 = Enhet2.Items.Add("erg/s")
        VB6.SetItemData(Enhet2, i2, 32)
        i2 = Enhet2.Items.Add("kcal/h")
        VB6.SetItemData(Enhet2, i2, 35)
        i2 = Enhet2.Items.Add("kcal/s")
        VB6.SetItemData(Enhet2, i2, 36)
        i2 = Enhet2.Items.Add("HP")
        VB6.SetItemData(Enhet2, i2, 37)
        i2 = Enhet2.Items.Add("hk")
        VB6.SetItemData(Enhet2, i2, 134)
        i2 = Enhet2.Items.Add("BTU/h")
        VB6.SetItemData(Enhet2, i2, 38)
        i2 = Enhet2.Items.Add("ton Refr.")
        VB6.SetItemData(Enhet2, i2, 39)
        i2 = Enhet2.Items.Add("ch")
        VB6.SetItemData(Enhet2, i2, 119)
        i2 = Enhet2.Items.Add("ft lb.f/s")
        VB6.SetItemData(Enhet2, i2, 120)
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Energy list, with the default pair J to kJ (code 26, factor 1000). kWh is code 28 (factor
    ''' 3600000), so 1 kWh to kJ gives 3600000 / 1000 = 3600.
    ''' </summary>
    Private Sub EnergiN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EnergiN.Enter
        Dim i1 As Integer
        Dim i2 As Integer = -1
        i1 = -1
        vvsrör.Checked = False
        Köldmedierör.Checked = False
        Temperaturer.Checked = False
        Enhet1.Items.Clear()
        Enhet2.Items.Clear()


        i1 = Enhet1.Items.Add("Joule (J) SI")
        VB6.SetItemData(Enhet1, i1, 84)
        i1 = Enhet1.Items.Add("kJ")
        VB6.SetItemData(Enhet1, i1, 26)
        i1 = Enhet1.Items.Add("kWh")
        VB6.SetItemData(Enhet1, i1, 28)
        i1 = Enhet1.Items.Add("kgm")
        VB6.SetItemData(Enhet1, i1, 25)
        i1 = Enhet1.Items.Add("erg")
        VB6.SetItemData(Enhet1, i1, 24)
        i1 = Enhet1.Items.Add("kcal")
        VB6.SetItemData(Enhet1, i1, 27)
        ' hkh (29) and chh (103) both map to 2647795.5 in the table, so converting between them
        ' leaves the value unchanged.
        i1 = Enhet1.Items.Add("hkh (metrisk)")
        VB6.SetItemData(Enhet1, i1, 29)
        i1 = Enhet1.Items.Add("BTU (medel)")
        VB6.SetItemData(Enhet1, i1, 30)
        i1 = Enhet1.Items.Add("ft. 1b (f)")
        VB6.SetItemData(Enhet1, i1, 31)
        i1 = Enhet1.Items.Add("chh")
        VB6.SetItemData(Enhet1, i1, 103)
        i2 = Enhet2.Items.Add("Joule (J) SI")
        VB6.SetItemData(Enhet2, i2, 84)
        i2 = Enhet2.Items.Add("kJ")
        VB6.SetItemData(Enhet2, i2, 26)
        i2 = Enhet2.Items.Add("kWh")
        VB6.SetItemData(Enhet2, i2, 28)
        i2 = Enhet2.Items.Add("kgm")
        VB6.SetItemData(Enhet2, i2, 25)
        i2 = Enhet2.Items.Add("erg")
        VB6.SetItemData(Enhet2, i2, 24)
        i2 = Enhet2.Items.Add("kcal")
        VB6.SetItemData(Enhet2, i2, 27)
        i2 = Enhet2.Items.Add("hkh (metrisk)")
        VB6.SetItemData(Enhet2, i2, 29)
        i2 = Enhet2.Items.Add("BTU (medel)")
        VB6.SetItemData(Enhet2, i2, 30)
        i2 = Enhet2.Items.Add("ft.1b (f)")
        VB6.SetItemData(Enhet2, i2, 31)
        i2 = Enhet2.Items.Add("chh")
        VB6.SetItemData(Enhet2, i2, 103)
        Enhet1.SelectedIndex = 0
        Enhet2.SelectedIndex = 1
    End Sub
	
    ''' <summary>
    ''' One handler serves both combo boxes, so changing either side recomputes Värde2 from Värde1
    ''' with the current pair. The mode check boxes are tested in the order Temperaturer,
    ''' Köldmedierör, vvsrör. The generic factor path runs only when all three are off.
    ''' </summary>
    Private Sub Enhet1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Enhet1.SelectedIndexChanged, Enhet2.SelectedIndexChanged

        ' Returns while either list has no selection, as during the refills by the Enter handlers,
        ' and when Värde1 holds exactly one space. Any other text goes through Val, which reads
        ' only a leading number with a period as decimal point. Empty or non-numeric input
        ' therefore converts as 0.
        If Värde1.Text = " " Or Enhet2.SelectedIndex = -1 Or Enhet1.SelectedIndex = -1 Then Exit Sub
        If Temperaturer.Checked Then
            ' In temperature mode the item data are 1 to 4 rather than sort indexes. 1 is Celsius,
            ' 2 is Fahrenheit, 4 is Celsius plus 273.15, and 3 is that absolute value times 1.8.
            ' Each inner case converts directly and exits. A code outside 1 to 4 leaves Värde2
            ' unchanged.
            Select Case VB6.GetItemData(Enhet1, Enhet1.SelectedIndex)
                Case 1

                    Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
                        Case 1
                            Värde2.Text = Värde1.Text
                            Exit Sub
                        Case 2 '"Fahrenheit"
                            ' Example: 100 gives 100 * 9 / 5 + 32 = 212.
                            Värde2.Text = Val(Värde1.Text) * 9 / 5 + 32
                            Exit Sub
                        Case 3
                            ' Example: 100 gives 1.8 * 373.15 = 671.67.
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
                            ' Goes through Celsius first: 212 gives (180 * 5 / 9 + 273.15) * 1.8 =
                            ' 671.67.
                            Värde2.Text = ((Val(Värde1.Text) - 32) * 5 / 9 + 273.15) * 1.8
                            Exit Sub
                        Case 4
                            Värde2.Text = (Val(Värde1.Text) - 32) * 5 / 9 + 273.15
                            Exit Sub
                    End Select

                Case 3

                    Select Case VB6.GetItemData(Enhet2, Enhet2.SelectedIndex)
                        Case 1
                            ' Inverse of the code 1 to code 3 step: 671.67 / 1.8 - 273.15 = 100.
                            Värde2.Text = (Val(Värde1.Text) / 1.8 - 273.15)
                            Exit Sub

                        Case 2 '"Fahrenheit"
                            Värde2.Text = (Val(Värde1.Text) / 1.8 - 273.15) * 9 / 5 + 32
                            Exit Sub
                        Case 3
                            Värde2.Text = Värde1.Text
                            Exit Sub
                        Case 4
                            ' Dividing by 1.8 is enough here, since codes 3 and 4 share the same
                            ' zero point.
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
            ' Temperature results skip the number formatting at the end of the method and show
            ' whatever the Double-to-text conversion produces.
            Exit Sub
        ElseIf Köldmedierör.Checked Then

            ' Pipe mode. Rör receives both item data codes and its result goes into rörA. The
            ' Enhet2 code then picks how rörA is shown; here it names an output quantity rather
            ' than a unit factor.
            rörA = Rör(VB6.GetItemData(Enhet1, Enhet1.SelectedIndex), VB6.GetItemData(Enhet2, Enhet2.SelectedIndex))

            ' Each If tests a different code, so at most one of them matches. Codes 1 and 2 show
            ' rörA unchanged with mm, and code 5 shows rörA times 0.01 in cm². Codes 3, 4, 6 and 7
            ' scale rörA by the Värde1 value: for example, rörA 10 and Värde1 5 under code 3 give
            ' 10 * 5 * 0.001 = 0.05 dm³.
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 1 Then Värde2.Text = rörA & " mm"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 2 Then Värde2.Text = rörA & " mm"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 3 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " dm³"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 4 Then Värde2.Text = rörA * Val(Värde1.Text) & " Kg"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 5 Then Värde2.Text = rörA * 0.01 & " cm²"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 6 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
            ' Codes 6 and 7 use the same formula and unit text.
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 7 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
            Exit Sub
        ElseIf vvsrör.Checked Then

            ' Uses the same display rules as the Köldmedierör branch, with rörA from vvsRörA
            ' instead of Rör. It adds code 8, which shows rörA without a unit.
            rörA = vvsRörA(VB6.GetItemData(Enhet1, Enhet1.SelectedIndex), VB6.GetItemData(Enhet2, Enhet2.SelectedIndex))

            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 1 Then Värde2.Text = rörA & " mm"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 2 Then Värde2.Text = rörA & " mm"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 3 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " dm³"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 4 Then Värde2.Text = rörA * Val(Värde1.Text) & " Kg"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 5 Then Värde2.Text = rörA * 0.01 & " cm²"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 6 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 7 Then Värde2.Text = rörA * Val(Värde1.Text) * 0.001 & " m²"
            If VB6.GetItemData(Enhet2, Enhet2.SelectedIndex) = 8 Then Värde2.Text = rörA
            Exit Sub
        End If

        ' Generic path: multiplying by sort of the Enhet1 code takes the value to SI, and dividing
        ' by sort of the Enhet2 code takes it to the target unit. Example: 1 kg/liter (83, factor
        ' 1000) to lb./cu.ft (99, factor 16.018463) gives 1000 / 16.018463, about 62.428.
        SI1 = Val(Värde1.Text) * sort(VB6.GetItemData(Enhet1, Enhet1.SelectedIndex))
        Värde2.Text = SI1 / sort(VB6.GetItemData(Enhet2, Enhet2.SelectedIndex))
        ' Fewer decimals are kept as the result grows: one place above 100000, three between 1000
        ' and 100000, nine otherwise. A result of exactly 1000 or 100000, and any negative result,
        ' takes the nine-place format. The result of about 62.428 above shows up to nine decimals.
        If StringsHelper.ToDoubleSafe(Värde2.Text) > 100000 Then
            Värde2.Text = StringsHelper.Format(Värde2.Text, "0.#")
        ElseIf StringsHelper.ToDoubleSafe(Värde2.Text) < 100000 And StringsHelper.ToDoubleSafe(Värde2.Text) > 1000 Then
            Värde2.Text = StringsHelper.Format(Värde2.Text, "0.###")
        Else
            Värde2.Text = StringsHelper.Format(Värde2.Text, "0.#########")
        End If

    End Sub

    ''' <summary>
    ''' Fills the factor table that the conversions multiply and divide by: sort(code) takes one
    ''' unit with that item data code to SI.
    ''' </summary>
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' A conversion within one quantity needs only the ratio of two entries, so the numbering
        ' can mix quantities freely. The item data codes used on the ordinary path have to be
        ' among the indexes set here.
        sort(0) = 0.0254 ' inch (Längd)
        sort(1) = 0.3048 ' feet (Längd)
        sort(2) = 0.9144 ' yard (Längd)
        sort(3) = 1609.344 ' engelsk mil (Längd)
        sort(4) = 6.4516E-4 ' sq.in (Yta)
        sort(5) = 0.09290304 ' sq.ft (Yta)
        sort(6) = 1.6387064E-5 ' cu.in (Volym)
        sort(7) = 0.028316846592 ' cu.ft (Volym)
        sort(8) = 3.785411784E-3 ' US gallon (Volym)
        sort(9) = 4.54609E-3 ' Brit. gallon (Volym)
        sort(10) = 2.95735295625E-5 ' flytande ounce, US (Volym)
        ' km/h is 1000 m per 3600 s, stored rounded as 0.27777778; m/min is likewise stored as
        ' 0.016666667.
        sort(11) = 0.27777778 ' km/h (Hastighet)
        sort(12) = 0.016666667 ' m/min (Hastighet)
        sort(13) = 0.3048 ' ft/s (Hastighet)
        sort(14) = 0.001 ' gram (Massa)
        sort(15) = 1000 ' ton (Massa)
        sort(16) = 0.028349523125 ' ounce (Massa)
        sort(17) = 0.45359237 ' pound (Massa)
        sort(18) = 907.18474 ' short ton (Massa)
        sort(19) = 1016.0469088 ' long ton (Massa)
        sort(20) = 9.80665 ' kp (Kraft)
        sort(21) = 1E-5 ' dyn (Kraft)
        sort(22) = 4.4482216 ' lb.f (Kraft)
        sort(23) = 0.13825495 ' pdl (Kraft)
        sort(24) = 1E-7 ' erg (Energi)
        ' kgm and kgm/s use standard gravity 9.80665 just as kp does, so the three share one
        ' factor across different quantities.
        sort(25) = 9.80665 ' kgm (Energi)
        sort(26) = 1000 ' kJ (Energi)
        sort(27) = 4186.8 ' kcal (Energi)
        sort(28) = 3600000 ' kWh (Energi)
        sort(29) = 2647795.5 ' hkh metrisk (Energi)
        sort(30) = 1055.87 ' BTU (medel) (Energi)
        sort(31) = 1.3558179483 ' ft lb(f) (Energi)
        sort(32) = 1E-7 ' erg/s (Effekt)
        sort(33) = 9.80665 ' kgm/s (Effekt)
        sort(34) = 1000 ' kW (Effekt)
        sort(35) = 1.163 ' kcal/h (Effekt)
        sort(36) = 4186.8 ' kcal/s (Effekt)
        sort(37) = 745.69987158 ' HP (Effekt)
        sort(38) = 0.29307107 ' BTU/h (Effekt)
        sort(39) = 3516.8528 ' ton Refr. (Effekt)
        sort(40) = 100000 ' bar (Tryck)
        sort(41) = 9.80665 ' kg/m² (mm H2O) (Tryck)
        sort(42) = 98066.5 ' kg/cm² (Tryck)
        sort(43) = 9806650 ' kg/mm² (Tryck)
        sort(44) = 133.322368 ' torr (Tryck)
        sort(45) = 0.133322368 ' micron (Tryck)
        sort(46) = 9806.65 ' m H2O (Tryck)
        sort(47) = 101325 ' atm (Tryck)
        sort(48) = 6894.757293 ' psi (Tryck)
        sort(49) = 0.001 ' g/s (Massflöde)
        sort(50) = 2.7777778E-4 ' kg/h (Massflöde)
        sort(51) = 0.27777778 ' ton/h (Massflöde)
        sort(52) = 0.45359237 ' lb/s (Massflöde)
        sort(53) = 1.2599788E-4 ' lb/h (Massflöde)
        sort(54) = 1E-6 ' cm³/s (Volymflöde)
        sort(55) = 1.6666667E-8 ' cm³/min (Volymflöde)
        sort(56) = 2.7777778E-4 ' m³/h (Volymflöde)
        sort(57) = 1.6666667E-5 ' dm³/min (Volymflöde)
        sort(58) = 2.7777778E-7 ' dm³/h (Volymflöde)
        ' kcal/K, kcal/kg°C and the BTU/lb entries at 65 and 66 all hold the same factor 4186.8.
        sort(59) = 4186.8 ' kcal/kg (Specifik entalpi)
        sort(60) = 1055.05585 ' BTU/kg (Specifik entalpi)
        sort(61) = 4186.8 ' kcal/K (Entropi)
        sort(62) = 1899.1005 ' BTU/°F (Entropi)
        sort(63) = 1899.1005 ' BTU/°R (Entropi)
        sort(64) = 4186.8 ' kcal/kg°C (Specifik entropi)
        sort(65) = 4186.8 ' BTU/lb°F (Specifik entropi)
        sort(66) = 4186.8 ' BTU/lb°R (Specifik entropi)
        sort(67) = 1.163 ' kcal/h m² (Värmeflöde)
        sort(68) = 3.1545907 ' BTU/h ft2 (Värmeflöde)
        sort(69) = 10.76391 ' W/ft2 (Värmeflöde)
        sort(70) = 1.163 ' kcal/m h°C (Värmeledning)
        sort(71) = 1.7307347 ' BTU/ft h°F (Värmeledning)
        sort(72) = 1.163 ' kcal/m²h °C (Värmeövergångstal)
        sort(73) = 5.6782633 ' BTU/ft2h °F (Värmeövergångstal)
        sort(74) = 4.73176473E-4 ' Pint, US (Volym)
        sort(75) = 2.7777778E-4 ' m²/h (KinVisco)
        sort(76) = 2.58064E-5 ' ft²/h (KinVisco)
        sort(77) = 0.09290304 ' ft²/s (KinVisco)
        ' From 80 on, the table holds shared metric steps. One index serves several quantities
        ' whose SI unit scales by the same power; for example, 85 is 0.001 for mm, dm³ and liter.
        sort(80) = 1E-4 ' cm² (Yta)
        sort(81) = 1E-6 ' cm³ (Volym), mm² (Yta)
        sort(83) = 1000 ' kPa, kg/liter, g/cm³, kJ/kg, kJ/kgK
        ' Because 84 is 1, picking it on either side makes the value the SI value. Every Enter
        ' handler gives its first item, the SI unit, this code.
        sort(84) = 1 ' the SI unit of every quantity, g/liter
        sort(85) = 0.001 ' mm, dm³, liter
        sort(86) = 0.01 ' cm, dm²
        sort(87) = 0.1 ' dm
        sort(90) = 0.764554857984 ' cu.yd (Volym)
        sort(91) = 0.03523907016688 ' US bushel (Volym)
        sort(92) = 0.00508 ' ft/min (Hastighet)
        sort(93) = 0.44704 ' mile/h (Hastighet)
        sort(94) = 0.51444444 ' knop (Hastighet)
        sort(98) = 6.479891E-5 ' grain (Massa)
        ' Each density factor is pounds per volume unit, taken as the mass of one pound over that
        ' volume in m³. For example, 0.45359237 / 0.028316846592 is about 16.018463 for lb./cu.ft.
        sort(99) = 16.018463 ' lb./cu.ft (Densitet)
        sort(100) = 27679.905 ' lb./cu.in. (Densitet)
        sort(101) = 99.776373 ' lb./imp.gal. (Densitet)
        sort(102) = 119.82643 ' lb./US gal. (Densitet)
        sort(103) = 2647795.5 ' chh (Energi)
        sort(104) = 2326 ' BTU/lb (Specifik entalpi)
        sort(105) = 2.9890669 ' ft lb.f/lb. (Specifik entalpi)
        sort(106) = 0.028316846592 ' ft³/s (Volymflöde)
        sort(107) = 4.7194744E-4 ' ft³/min (Volymflöde)
        sort(108) = 7.8657907E-6 ' ft³/h (Volymflöde)
        sort(109) = 7.5768167E-5 ' imp.gal./min (Volymflöde)
        sort(110) = 1.2628028E-6 ' imp.gal./h (Volymflöde)
        sort(111) = 6.3090196E-5 ' US gal./min (Volymflöde)
        sort(112) = 1.0515033E-6 ' US gal./h (Volymflöde)
        sort(113) = 2.7311773E-7 ' in³/min (Volymflöde)
        sort(114) = 10 ' g/s cm² (Massflöde/yta)
        sort(115) = 2.7777778E-4 ' kg/h m² (Massflöde/yta)
        sort(116) = 4.8824276 ' lb./s ft² (Massflöde/yta)
        sort(117) = 1.3562299E-3 ' lb./h ft² (Massflöde/yta)
        sort(118) = 0.19529711 ' lb./h in.² (Massflöde/yta)
        sort(119) = 735.49875 ' ch (Effekt)
        sort(120) = 1.3558179483 ' ft lb.f/s (Effekt)
        sort(121) = 0.1 ' µbar (Tryck)
        sort(122) = 1000 ' pz (Tryck)
        ' With Poise at 0.1, 10 Poise equal 1 Ns/m² (code 84).
        sort(123) = 0.1 ' Poise (Dyn Viskositet)
        sort(124) = 9.80665 ' kgs/m² (Dyn Viskositet)
        sort(125) = 1000 ' t/ms (Dyn Viskositet)
        sort(126) = 47.880259 ' lb.f s/ft² (Dyn Viskositet)
        sort(127) = 172368.93 ' lb.f h/ft² (Dyn Viskositet)
        sort(128) = 4.1337887E-4 ' lb./h ft (Dyn Viskositet)
        ' Highest index set here; the power lists reach it through the hk item.
        sort(134) = 735.49875 ' hk (Effekt)
    End Sub

End Class
