' Loads text and images embedded in the running assembly, and lets a form pick a file path or save
' a control's text through standard file dialogs. The shared helpers find form controls by name
' and by a type string, "textbox" or "label", so any form can reuse them by passing itself.
' Failures show a message box and are not passed on to the caller.
Imports System
Imports System.IO
Imports System.Drawing
Imports System.Windows.Forms
Public Class Programmweite_Funktionen
	Public Shared Function lese_eingebettete_textdatei(dateiname As String) As String
		Try
			Dim assembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
			' Manifest resources are looked up as the assembly name, a dot, then the given name,
			' so "hilfe.txt" in an assembly named X resolves to "X.hilfe.txt".
			Dim resourceStream As Stream = assembly.GetManifestResourceStream(assembly.GetName().Name + "." + dateiname)
			Using sr As New StreamReader(resourceStream)
				lese_eingebettete_textdatei = sr.ReadToEnd()
			End Using
		Catch ex As Exception
			' After this message the function returns Nothing, since no value was assigned to it.
			MsgBox("Datei " + dateiname + " konnte nicht geöffnet werden")
		End Try
	End Function
	
	Public Shared Function lese_eingebettete_Bildatei(dateiname As String) As Image
		Try
			Dim assembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
			Dim imageStream As Stream = assembly.GetManifestResourceStream(assembly.GetName().Name + "." + dateiname)
			lese_eingebettete_Bildatei = Image.FromStream(imageStream)
		Catch ex As Exception
			MsgBox("Datei " + dateiname + " konnte nicht geöffnet werden")
		End Try
	End Function
	
	Public Shared Sub datei_auswaehlen(Name_des_Feldes_fuer_URL As String , FeldTyp As String, aktuelle_Instanz As Form )
		
		Using OpenSource As New OpenFileDialog()
			With OpenSource
				.Filter = "Textdateien (*.txt)|*.txt|Alle Dateien|*.*"
				.InitialDirectory = CurDir
				If .ShowDialog() = DialogResult.OK Then
					' Any type string other than these two leaves the form unchanged. The name is
					' looked up only among the form's direct child controls, not inside nested
					' containers.
					If FeldTyp = "textbox" Then
						CType(aktuelle_Instanz.Controls(Name_des_Feldes_fuer_URL), TextBox).Text = .FileName
					ElseIf FeldTyp = "label" Then
						CType(aktuelle_Instanz.Controls(Name_des_Feldes_fuer_URL), Label).Text = .FileName
					End If
				End If
			End With
		End Using
	End Sub
	
	Public Shared Sub datei_auswaehlen_und_feldinhalt_in_datei_speichern(Name_des_Feldes_mit_Inhalt_fuer_Datei As String, FeldTyp As String, aktuelle_Instanz As Form)
		
		Using SaveSource As New SaveFileDialog()
			With SaveSource
				.Filter = "Textdateien (*.txt)|*.txt|Alle Dateien|*.*"
				.InitialDirectory = CurDir
				If .ShowDialog() = DialogResult.OK Then
					If FeldTyp = "textbox" Then
						Try
							' Writes with the platform default encoding, which is also how the
							' cleanup form reads files, and replaces any existing file at that
							' path.
							File.WriteAllText(.FileName, CType(aktuelle_Instanz.Controls(Name_des_Feldes_mit_Inhalt_fuer_Datei), TextBox).Text, System.Text.Encoding.Default)
							MessageBox.Show("Datei wurde gespeichert")
						Catch
							MessageBox.Show("Datei konnte nicht gespeichert werden")
						End Try
					ElseIf FeldTyp = "label" Then
						Try
							File.WriteAllText(.FileName, CType(aktuelle_Instanz.Controls(Name_des_Feldes_mit_Inhalt_fuer_Datei), Label).Text, System.Text.Encoding.Default)
							MessageBox.Show("Datei wurde gespeichert")
						Catch
							MessageBox.Show("Datei konnte nicht gespeichert werden")
						End Try
					End If
				End If
			End With
		End Using
	End Sub
	
	
End Class
