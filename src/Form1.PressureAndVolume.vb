' Three Enter handlers on the form each make one unit category active (pressure, volume or volume
' flow) by refilling the two unit combo boxes, Enhet1 and Enhet2, with that category's unit names.
' Each handler first unchecks vvsrör, Köldmedierör and Temperaturer. It then empties both lists,
' adds every unit name and attaches an integer code to it with VB6.SetItemData. Last, it selects
' the first entry in Enhet1 and the second in Enhet2. The handlers share state only through these
' controls, so the handler that ran last decides what the combo boxes hold, and any earlier
' selection is lost each time a category control gains focus.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs each time the Tryck control becomes the active control, so entering it again rebuilds
	''' the lists from scratch even when pressure units are already shown.
	''' </summary>
	Private Sub Tryck_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Tryck.Enter
		Dim i1 As Integer
		Dim i2 As Integer
		
		' These -1 values are never read, because each is replaced by the index that Items.Add
		' returns before it is used.
		i1 = - 1
		i2 = - 1
		
		' Whatever state these three check boxes had before, entering a category control clears
		' all of them.
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		'Tömmer boxarna
		Enhet1.Items.Clear()
		' Both lists must be empty before filling, or the new units would be appended after the
		' previous category's entries and the default indexes set at the end would point at old
		' items.
		Enhet2.Items.Clear()
		
		'****************************************************
		
		'Enhet1
		i1 = Enhet1.Items.Add("Pa, N/m2 SI")
		' SetItemData uses the index that Add just returned, so the code stays on the item just
		' added even if the combo box orders its entries itself; the first unit of every category
		' carries code 84.
		VB6.SetItemData(Enhet1, i1, 84)
		i1 = Enhet1.Items.Add("kPa")
		VB6.SetItemData(Enhet1, i1, 83)
		i1 = Enhet1.Items.Add("bar")
		VB6.SetItemData(Enhet1, i1, 40)
		i1 = Enhet1.Items.Add("µbar")
		VB6.SetItemData(Enhet1, i1, 121)
		i1 = Enhet1.Items.Add("kg/m² (mm H2O)")
		VB6.SetItemData(Enhet1, i1, 41)
		i1 = Enhet1.Items.Add("kg/cm² (at)")
		VB6.SetItemData(Enhet1, i1, 42)
		i1 = Enhet1.Items.Add("kg/mm²")
		VB6.SetItemData(Enhet1, i1, 43)
		i1 = Enhet1.Items.Add("torr (mm Hg)")
		VB6.SetItemData(Enhet1, i1, 44)
		i1 = Enhet1.Items.Add("micron")
		VB6.SetItemData(Enhet1, i1, 45)
		i1 = Enhet1.Items.Add("m H²O")
		VB6.SetItemData(Enhet1, i1, 46)
		i1 = Enhet1.Items.Add("atm")
		VB6.SetItemData(Enhet1, i1, 47)
		i1 = Enhet1.Items.Add("psi (lb(f)sq.in)")
		VB6.SetItemData(Enhet1, i1, 48)
		i1 = Enhet1.Items.Add("pz")
		VB6.SetItemData(Enhet1, i1, 122)
		'Enhet2
		i2 = Enhet2.Items.Add("Pa, N/m2 SI")
		VB6.SetItemData(Enhet2, i2, 84)
		i2 = Enhet2.Items.Add("kPa")
		VB6.SetItemData(Enhet2, i2, 83)
		i2 = Enhet2.Items.Add("bar")
		VB6.SetItemData(Enhet2, i2, 40)
		i2 = Enhet2.Items.Add("µbar")
		VB6.SetItemData(Enhet2, i2, 121)
		i2 = Enhet2.Items.Add("kg/m² (mm H2O)")
		VB6.SetItemData(Enhet2, i2, 41)
		i2 = Enhet2.Items.Add("kg/cm²")
		VB6.SetItemData(Enhet2, i2, 42)
		i2 = Enhet2.Items.Add("kg/mm²")
		VB6.SetItemData(Enhet2, i2, 43)
		i2 = Enhet2.Items.Add("torr (mm Hg)")
		VB6.SetItemData(Enhet2, i2, 44)
		i2 = Enhet2.Items.Add("micron")
		VB6.SetItemData(Enhet2, i2, 45)
		i2 = Enhet2.Items.Add("m H²O")
		VB6.SetItemData(Enhet2, i2, 46)
		i2 = Enhet2.Items.Add("atm")
		VB6.SetItemData(Enhet2, i2, 47)
		i2 = Enhet2.Items.Add("psi (lb(f)sq.in)")
		VB6.SetItemData(Enhet2, i2, 48)
		i2 = Enhet2.Items.Add("pz")
		VB6.SetItemData(Enhet2, i2, 122)
		
		'Förval
		Enhet1.SelectedIndex = 0
		' The default pair is the first and second units, here Pa in Enhet1 and kPa in Enhet2;
		' with 13 pressure entries, index 1 always exists.
		Enhet2.SelectedIndex = 1
	End Sub
	
	''' <summary>
	''' Same steps as Tryck_Enter, with twelve volume units instead of thirteen pressure units.
	''' </summary>
	Private Sub Volym_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Volym.Enter
		Dim i1 As Integer
		Dim i2 As Integer
		
		i1 = - 1
		i2 = - 1
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		'Tömmer boxarna
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		'****************************************************
		
		'Enhet1
		i1 = Enhet1.Items.Add("kubikmeter (m³) SI")
		VB6.SetItemData(Enhet1, i1, 84)
		i1 = Enhet1.Items.Add("dm³")
		VB6.SetItemData(Enhet1, i1, 85)
		i1 = Enhet1.Items.Add("cm³")
		VB6.SetItemData(Enhet1, i1, 81)
		i1 = Enhet1.Items.Add("liter")
		' liter gets the same code 85 as dm³, so the code alone does not tell these two entries
		' apart.
		VB6.SetItemData(Enhet1, i1, 85)
		i1 = Enhet1.Items.Add("kubikinch (cu.in)")
		VB6.SetItemData(Enhet1, i1, 6)
		i1 = Enhet1.Items.Add("kubikfot (cu.ft)")
		VB6.SetItemData(Enhet1, i1, 7)
		i1 = Enhet1.Items.Add("US gallon")
		VB6.SetItemData(Enhet1, i1, 8)
		i1 = Enhet1.Items.Add("Brit. gallon")
		VB6.SetItemData(Enhet1, i1, 9)
		i1 = Enhet1.Items.Add("flytande ounce (oz)")
		VB6.SetItemData(Enhet1, i1, 10)
		i1 = Enhet1.Items.Add("Pint")
		VB6.SetItemData(Enhet1, i1, 74)
		i1 = Enhet1.Items.Add("cu.yd")
		VB6.SetItemData(Enhet1, i1, 90)
		i1 = Enhet1.Items.Add("US bushel")
		VB6.SetItemData(Enhet1, i1, 91)
		
		'Enhet2
		i2 = Enhet2.Items.Add("kubikmeter (m3) SI")
		' Enhet2 gets the same units and codes in the same order as Enhet1, so a given index names
		' the same unit in either list.
		VB6.SetItemData(Enhet2, i2, 84)
		i2 = Enhet2.Items.Add("dm³")
		VB6.SetItemData(Enhet2, i2, 85)
		i2 = Enhet2.Items.Add("cm³")
		VB6.SetItemData(Enhet2, i2, 81)
		i2 = Enhet2.Items.Add("liter")
		VB6.SetItemData(Enhet2, i2, 85)
		i2 = Enhet2.Items.Add("kubikinch (cu.in)")
		VB6.SetItemData(Enhet2, i2, 6)
		i2 = Enhet2.Items.Add("kubikfot (cu.ft)")
		VB6.SetItemData(Enhet2, i2, 7)
		i2 = Enhet2.Items.Add("US gallon")
		VB6.SetItemData(Enhet2, i2, 8)
		i2 = Enhet2.Items.Add("Brit. gallon")
		VB6.SetItemData(Enhet2, i2, 9)
		i2 = Enhet2.Items.Add("flytande ounce (oz)")
		VB6.SetItemData(Enhet2, i2, 10)
		
		
		
		
		i2 = Enhet2.Items.Add("Pint")
		VB6.SetItemData(Enhet2, i2, 74)
		i2 = Enhet2.Items.Add("cu.yd")
		VB6.SetItemData(Enhet2, i2, 90)
		i2 = Enhet2.Items.Add("US bushel")
		VB6.SetItemData(Enhet2, i2, 91)
		
		'Förval
		Enhet1.SelectedIndex = 0
		' The default converts cubic metres (index 0 in Enhet1) into dm³ (index 1 in Enhet2).
		Enhet2.SelectedIndex = 1
	End Sub
	
	''' <summary>
	''' Volume-flow version of the same routine, with fourteen units; i2 and i1 are declared in the
	''' opposite order here but used the same way.
	''' </summary>
	Private Sub VolymflödeN_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles VolymflödeN.Enter
		Dim i2 As Integer
		Dim i1 As Integer
		
		i2 = - 1
		i1 = - 1
		
		vvsrör.Checked = False
		Köldmedierör.Checked = False
		Temperaturer.Checked = False
		
		'Tömmer boxarna
		Enhet1.Items.Clear()
		Enhet2.Items.Clear()
		
		'****************************************************
		
		'Enhet1
		i1 = Enhet1.Items.Add("m³/s SI")
		' Apart from 84 for the SI unit, the codes run in two blocks: 54 to 58 for the metric
		' rates and 106 to 113 for the foot, gallon and inch rates.
		VB6.SetItemData(Enhet1, i1, 84)
		i1 = Enhet1.Items.Add("cm³/s")
		VB6.SetItemData(Enhet1, i1, 54)
		i1 = Enhet1.Items.Add("cm³/min")
		VB6.SetItemData(Enhet1, i1, 55)
		i1 = Enhet1.Items.Add("m³/h")
		VB6.SetItemData(Enhet1, i1, 56)
		i1 = Enhet1.Items.Add("dm³/min")
		VB6.SetItemData(Enhet1, i1, 57)
		i1 = Enhet1.Items.Add("dm³/h")
		VB6.SetItemData(Enhet1, i1, 58)
		i1 = Enhet1.Items.Add("ft³/s")
		VB6.SetItemData(Enhet1, i1, 106)
		i1 = Enhet1.Items.Add("ft³/min")
		VB6.SetItemData(Enhet1, i1, 107)
		i1 = Enhet1.Items.Add("ft³/h")
		VB6.SetItemData(Enhet1, i1, 108)
		i1 = Enhet1.Items.Add("imp.gal./min")
		VB6.SetItemData(Enhet1, i1, 109)
		i1 = Enhet1.Items.Add("imp.gal./h")
		VB6.SetItemData(Enhet1, i1, 110)
		i1 = Enhet1.Items.Add("US gal./min")
		VB6.SetItemData(Enhet1, i1, 111)
		i1 = Enhet1.Items.Add("US gal./h")
		VB6.SetItemData(Enhet1, i1, 112)
		i1 = Enhet1.Items.Add("in³/min")
		VB6.SetItemData(Enhet1, i1, 113)
		
		'Enhet2
		i2 = Enhet2.Items.Add("m³/s SI")
		' The codes must match the Enhet1 block above entry for entry, since the same unit has to
		' carry the same code on both sides.
		VB6.SetItemData(Enhet2, i2, 84)
		i2 = Enhet2.Items.Add("cm³/s")
		VB6.SetItemData(Enhet2, i2, 54)
		i2 = Enhet2.Items.Add("cm³/min")
		VB6.SetItemData(Enhet2, i2, 55)
		i2 = Enhet2.Items.Add("m³/h")
		VB6.SetItemData(Enhet2, i2, 56)
		i2 = Enhet2.Items.Add("dm³/min")
		VB6.SetItemData(Enhet2, i2, 57)
		i2 = Enhet2.Items.Add("dm³/h")
		VB6.SetItemData(Enhet2, i2, 58)
		i2 = Enhet2.Items.Add("ft³/s")
		VB6.SetItemData(Enhet2, i2, 106)
		i2 = Enhet2.Items.Add("ft³/min")
		VB6.SetItemData(Enhet2, i2, 107)
		i2 = Enhet2.Items.Add("ft³/h")
		VB6.SetItemData(Enhet2, i2, 108)
		i2 = Enhet2.Items.Add("imp.gal./min")
		VB6.SetItemData(Enhet2, i2, 109)
		i2 = Enhet2.Items.Add("imp.gal./h")
		VB6.SetItemData(Enhet2, i2, 110)
		i2 = Enhet2.Items.Add("US gal./min")
		VB6.SetItemData(Enhet2, i2, 111)
		i2 = Enhet2.Items.Add("US gal./h")
		VB6.SetItemData(Enhet2, i2, 112)
		i2 = Enhet2.Items.Add("in³/min")
		VB6.SetItemData(Enhet2, i2, 113)
		
		'Förval
		Enhet1.SelectedIndex = 0
		' The default converts m³/s (index 0) into cm³/s (index 1).
		Enhet2.SelectedIndex = 1
	End Sub
	
End Class
