Partial Friend Class omallt
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' OK only closes the about dialog; it passes nothing back.
	''' </summary>
	Private Sub CommandOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CommandOK.Click
		Me.Close()
	End Sub
End Class
