' Cleans up verse-marker lines on a form. A text file chosen through the shared dialog helper is
' read into the input box. Each line is rewritten so the text after its first ">" follows with
' either no space or exactly one, and the result goes to the output box. From there it can be
' copied to the clipboard, written back over the chosen file or saved under a new name. The reset
' handler puts a placeholder sentence into the path box, and both the read and overwrite handlers
' treat that sentence as meaning no file has been chosen.
Imports System.Windows.Forms
Imports System.IO
Imports verszaehlung_umwandeln_in_theword_format.Programmweite_Funktionen
Imports System.Text
Public Partial Class ont_bereinigen

	Public Sub New()
		InitializeComponent()
	End Sub
	
	
	Sub Bn_datei_auswaehlenClick(sender As Object, e As EventArgs)
		datei_auswaehlen("tb_URL", "textbox", Me)
	End Sub
	
	Sub Bn_textdatei_einlesenClick(sender As Object, e As EventArgs)
		If (Not tb_URL.Text = "") And (Not tb_URL.Text = "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen") Then
			Try
				Me.tb_eingabe.Text = File.ReadAllText(tb_URL.Text, Encoding.Default)
			Catch
				MessageBox.Show("Datei konnte nicht eingelesen werden")
			End Try
		Else
			MsgBox("Bitte zuerst eine Datei auswählen", MsgBoxStyle.OkOnly, ".ont-Datei bereinigen")
		End If
	End Sub
	
	Sub Bn_durcharbeitenClick(sender As Object, e As EventArgs)
		Dim i, i2 As Integer
		Dim hat_weitere_leerzeichen As Boolean
		Dim leerzeichen_nach_marke As String
		Dim position_erstes_größeres_zeichen As Integer
		Dim linie As String
		Dim theword_marke As String
		Dim verstext As String
		Dim bereinigte_linie As String
		' Starts empty, so a run without output appends "" and not Nothing.
		Dim ergebnistext As String = ""
		If (Not tb_eingabe.Text = "") Then
			Dim alleeinzelnenlinien() As String
			alleeinzelnenlinien = tb_eingabe.Lines
			tb_ausgabe.Text = ""
			' If neither radio button is checked, the spacing stays Nothing, which & joins as an
			' empty string.
			If rb_kein_leerzeichen.Checked Then
				leerzeichen_nach_marke = ""
			ElseIf rb_ein_leerzeichen.Checked Then
				leerzeichen_nach_marke = " "
			End If
			For i = 0 To alleeinzelnenlinien.Length - 1
				
				linie = alleeinzelnenlinien(i)
				position_erstes_größeres_zeichen = linie.IndexOf(">")
				
				' Blank lines become a line break unless removal is checked. A blank last line
				' adds nothing.
				If linie = "" Then
					If Not chkb_leerzeilen_entfernen.Checked Then
						If i < alleeinzelnenlinien.Length - 1 Then
							ergebnistext &= vbCrLf
						End If
					End If
				Else
					If Not position_erstes_größeres_zeichen = -1 Then
						' The marker keeps everything up to and including the first ">", so any
						' later ">" characters stay in the verse text.
						theword_marke = linie.Substring(0, position_erstes_größeres_zeichen + 1)
						If linie.Length = position_erstes_größeres_zeichen + 1 OrElse Not linie.Substring(position_erstes_größeres_zeichen + 1, 1) = " " Then
							verstext = linie.Substring(position_erstes_größeres_zeichen + 1, linie.Length - (position_erstes_größeres_zeichen + 1))
						Else
							' i2 counts the spaces directly after the marker, and the loop stops
							' at the first non-space or at the end of the line. Example: "Gen 1:1>
							' Im Anfang" has ">" at index 7 and spaces at 8 to 10, so i2 ends at 3
							' and the verse text starts at index 11, giving "Im Anfang".
							i2 = 1
							If position_erstes_größeres_zeichen + (i2 + 1) < linie.Length AndAlso linie.Substring(position_erstes_größeres_zeichen + (i2 + 1), 1) = " " Then
								hat_weitere_leerzeichen = True
							Else
								hat_weitere_leerzeichen = False
							End If
							While hat_weitere_leerzeichen
								i2 += 1
								If position_erstes_größeres_zeichen + (i2 + 1) < linie.Length AndAlso linie.Substring(position_erstes_größeres_zeichen + (i2 + 1), 1) = " " Then
									hat_weitere_leerzeichen = True
								Else
									hat_weitere_leerzeichen = False
								End If
							End While
							verstext = linie.Substring(position_erstes_größeres_zeichen + (i2 + 1), linie.Length - (position_erstes_größeres_zeichen + (i2 + 1)))
						End If
						bereinigte_linie = theword_marke & leerzeichen_nach_marke & verstext
						' Only the final line is written without a break, so the output gets no
						' extra break at its end.
						If i < alleeinzelnenlinien.Length - 1 Then
							ergebnistext &= bereinigte_linie & vbCrLf
						Else
							ergebnistext &= bereinigte_linie
						End If
					ElseIf position_erstes_größeres_zeichen = -1 Then
						' Lines without ">" pass through unchanged.
						If Not i = alleeinzelnenlinien.Length - 1 Then
							ergebnistext &= linie & vbCrLf
						Else
							ergebnistext &= linie
						End If
					End If
					
					' Skipped for single-line input to avoid dividing by zero. Example: with 5
					' lines, line index 2 gives 2 * 25 = 50 percent. Blank lines do not update the
					' bar.
					If Not alleeinzelnenlinien.Length = 1 Then
						Me.progressbar.Value = i * (100 / (alleeinzelnenlinien.Length - 1))
					End If
				End If
			Next
			' The output box was cleared before the loop, so this replaces any earlier result.
			tb_ausgabe.AppendText(ergebnistext)
		Else
			MessageBox.Show("Bitte zuerst etwas in die Eingabetextbox einfüllen")
		End If
	End Sub
	
	Sub Bn_alles_zuruecksetzenClick(sender As Object, e As EventArgs)
		' Returns the form to its starting state, including the "no space" spacing choice.
		Me.rb_kein_leerzeichen.Checked = True
		tb_URL.Text = "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen"
		tb_eingabe.Text = ""
		tb_ausgabe.Text = ""
		Me.progressbar.Value = 0
	End Sub
	
	Sub Bn_ausgabe_in_zwischenablageClick(sender As Object, e As EventArgs)
		If (tb_ausgabe.Text = "") Then
			MsgBox("Bitte zuerst etwas in die Ausgabetextbox einfüllen", MsgBoxStyle.OkOnly, ".ont-Datei bereinigen")
		Else
			My.Computer.Clipboard.SetText(tb_ausgabe.Text)
			MessageBox.Show("Text wurde in Zwischenablage kopiert")
		End If
	End Sub
	
	Sub Bn_datei_ueberschreibenClick(sender As Object, e As EventArgs)
		If tb_ausgabe.Text = "" Then
			MessageBox.Show("Bitte zuerst etwas in die Ausgabetextbox einfüllen")
		ElseIf (Not tb_URL.Text = "") And (Not tb_URL.Text = "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen") Then
			Try
				' Writes to the chosen path in the same default encoding that was used for
				' reading.
				File.WriteAllText(Me.tb_URL.Text, Me.tb_ausgabe.Text, Encoding.Default)
				MessageBox.Show("Datei wurde gespeichert/überschrieben")
			Catch
				MessageBox.Show("Datei konnte nicht gespeichert/überschrieben werden")
			End Try
		Else
			MessageBox.Show("Datei konnte nicht überschrieben werden, da keine Datei ausgewählt worden ist")
		End If
	End Sub
	
	Sub Bn_neuer_inhalt_in_neue_datei_speichernClick(sender As Object, e As EventArgs)
		datei_auswaehlen_und_feldinhalt_in_datei_speichern("tb_ausgabe", "textbox", Me)
	End Sub
	
End Class
