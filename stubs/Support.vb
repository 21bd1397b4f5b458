' Stand-in for the Support module of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility),
' which is not to be had here. It holds only the two members that konvT calls: a whole-number code kept
' beside each item of a ComboBox, as VB6's ItemData was.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
	Public Module Support
		' Per list, the item each code was set for and the code, by position. An entry whose item is no
		' longer the one at its position is stale, so a cleared and refilled list starts afresh.
		Private ReadOnly codes As New System.Runtime.CompilerServices.ConditionalWeakTable(Of ComboBox, List(Of KeyValuePair(Of Object, Integer)))

		Public Sub SetItemData(ByVal list As ComboBox, ByVal index As Integer, ByVal itemData As Integer)
			If index < 0 OrElse index >= list.Items.Count Then Throw New ArgumentOutOfRangeException("index")
			Dim entries As List(Of KeyValuePair(Of Object, Integer)) = codes.GetOrCreateValue(list)
			If entries.Count > list.Items.Count Then entries.RemoveRange(list.Items.Count, entries.Count - list.Items.Count)
			Do While entries.Count <= index
				entries.Add(New KeyValuePair(Of Object, Integer)(Nothing, 0))
			Loop
			entries(index) = New KeyValuePair(Of Object, Integer)(list.Items(index), itemData)
		End Sub

		Public Function GetItemData(ByVal list As ComboBox, ByVal index As Integer) As Integer
			Dim entries As List(Of KeyValuePair(Of Object, Integer)) = Nothing
			If index < 0 OrElse index >= list.Items.Count OrElse Not codes.TryGetValue(list, entries) Then Return 0
			If index >= entries.Count OrElse entries(index).Key IsNot list.Items(index) Then Return 0
			Return entries(index).Value
		End Function
	End Module
End Namespace
