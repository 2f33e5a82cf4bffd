Namespace My
	Partial Friend Class MyApplication
		Protected Overrides Sub OnCreateMainForm()
			Me.MainForm = Global.verszaehlung_umwandeln_in_theword_format.MainForm
		End Sub
	End Class
End Namespace
