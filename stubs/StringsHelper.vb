' Stand-in for StringsHelper of the VB6 upgrade helpers (Artinsoft.VB6.Utils), which no registry serves.
' It holds only the two members that konvT calls, reading and writing numbers in the current culture,
' as the text that they are given was written.
Namespace Global.Artinsoft.VB6.Utils
	Public NotInheritable Class StringsHelper
		Private Sub New()
		End Sub

		' The number in the text, or 0 where the text is not one.
		Public Shared Function ToDoubleSafe(ByVal text As String) As Double
			Dim value As Double
			If Double.TryParse(text, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, value) Then Return value
			Return 0
		End Function

		' The number in the text written with a format pattern such as "0.###"; text that is not a number
		' comes back as it is.
		Public Shared Function Format(ByVal text As String, ByVal pattern As String) As String
			Dim value As Double
			If Not Double.TryParse(text, Globalization.NumberStyles.Float, Globalization.CultureInfo.CurrentCulture, value) Then Return text
			Return value.ToString(pattern, Globalization.CultureInfo.CurrentCulture)
		End Function
	End Class
End Namespace
