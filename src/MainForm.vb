' Converts verse-numbered text into theWord verse lines. Each input line such as "3. Text" becomes
' "<RX book.chapter.verse>Text". In automatic mode, lines starting with "::" set the book and
' chapter. The other handlers move text between the input box, a chosen file, the output box and
' the clipboard, or open further forms. The path box doubles as shared state: its placeholder
' sentence counts as "no file" for reading and overwriting, and reset writes it back.
Public Partial Class MainForm
	
	Sub New()
		Me.InitializeComponent()
		
		' This string must match, character for character, the first option compared in
		' Bn_durcharbeitenClick, or spaces are handled by the else branch.
		combobox_leerschlag.SelectedItem = "Leerschlag bei allen Versen weglassen"
	End Sub
	
	Sub OntBereinigenToolStripMenuItemClick(sender As Object, e As EventArgs)
		ont_bereinigen.Show()
	End Sub
	
	Sub AlleNummerierungenEntfernenToolStripMenuItemClick(sender As Object, e As EventArgs)
		alle_nummerierungen_entfernen.Show()
	End Sub
	
	Sub BeendenToolStripMenuItemClick(sender As Object, e As EventArgs)
		Application.Exit
		End
	End Sub
	
	Sub BedienungsanleitungToolStripMenuItemClick(sender As Object, e As EventArgs)
		bedienungsanleitung.Show()
	End Sub
	Sub QuelltextToolStripMenuItemClick(sender As Object, e As EventArgs)
		quelltext.Show()
	End Sub
	Sub UeberToolStripMenuItemClick(sender As Object, e As EventArgs)
		ueber.Show()
	End Sub
	
	Sub Bn_datei_auswaehlenClick(sender As Object, e As EventArgs)
		datei_auswaehlen("tb_URL", "textbox", Me)
	End Sub
	
	Sub Bn_textdatei_einlesenClick(sender As Object, e As EventArgs)
		' Any read failure only shows a message and leaves the input box unchanged.
		If tb_URL.Text <> "" And tb_URL.Text <> "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen" Then
			Try
				' Reading and the overwrite handler use the same Encoding.Default, so a round trip
				' keeps the file's byte encoding.
				tb_eingabe.Text = IO.File.ReadAllText(Me.tb_URL.Text, System.Text.Encoding.Default)
			Catch
				MessageBox.Show("Datei konnte nicht eingelesen werden")
			End Try
		Else
			MsgBox("Bitte zuerst eine Datei auswählen", , "Verszählung umwandeln in theWord-Format")
		End If
	End Sub
	
	''' <summary>
	''' Switching radio buttons raises CheckedChanged on both, so each handler sets the spinners'
	''' state unconditionally.
	''' </summary>
	Sub Rb_manuelle_eingabe_buch_kapitelnummerierungCheckedChanged(sender As Object, e As EventArgs)
		numericUpDown_buchnummer.Enabled = True
		numericUpDown_kapitelnummer.Enabled = True
	End Sub
	
	Sub Rb_automatische_erkennung_buch_kapitelnummerierungCheckedChanged(sender As Object, e As EventArgs)
		numericUpDown_buchnummer.Enabled = False
		numericUpDown_kapitelnummer.Enabled = False
	End Sub
	
	Sub Bn_durcharbeitenClick(sender As Object, e As EventArgs)
		If tb_eingabe.Text = "" Then
			MessageBox.Show("Bitte zuerst etwas in die Eingabetextbox einfüllen")
			Exit Sub
		End If
		
		
		Dim lines As String() = tb_eingabe.Lines 'array, der den text in zeilen aufteilt
		Dim current_line As String
		
		If chkb_ausgabe_zu_beginn_leeren.Checked = True Then 'evtl. bei jedem neuen programmdurchlauf das ausgabefeld leeren
			tb_ausgabe.Text = ""
		End If
		
		Dim i As Integer, current_buchnummer As Integer, current_kapitelnummer As Integer, j As Integer, current_versnummer As Integer, neuer_text As String = "", punkt_position As Integer
		Dim vers_text As String
		' Without clearing, an output box ending in "Verse" gets a line break first, so the new
		' run does not join its last line.
		If tb_ausgabe.Text <> "" And Not tb_ausgabe.Text.EndsWith(vbLf) Then 'ohne Leeren beginnt der neue Durchlauf auf einer neuen Zeile
			neuer_text = vbNewLine
		End If
		' In manual mode these start values stay fixed for the whole run, because only "::" lines
		' change them.
		current_buchnummer = CInt(numericUpDown_buchnummer.Value)
		current_kapitelnummer = CInt(numericUpDown_kapitelnummer.Value)
		
		'Durchläuft alle Zeilen der Eingabetextbox
		For i = 0 To lines.Length - 1
			
			current_line = lines(i)
			
			If current_line = "" Then 'Falls die Zeile leer ist
				If chkb_leerzeilen_entfernen.Checked = False Then
					' Each empty line before the last adds one line break; a trailing empty line
					' adds nothing.
					If i < lines.Length - 1 Then 'Leerzeile nur ein einziges mal ausgeben, falls dies nicht die letzte Zeile ist
						neuer_text = neuer_text & vbNewLine
					End If
				End If
			Else 'Falls die Zeile nicht leer ist
				
				
				' In manual mode a "::" line falls through to verse parsing, where CInt fails and
				' the error path below runs. For example, "::40.5" gives a dot position of 4,
				' Substring(2, 2) = "40" and Substring(5, 1) = "5".
				If current_line.StartsWith("::") = True And rb_automatische_erkennung_buch_kapitelnummerierung.Checked = True Then 'erkennt automatisch die Buchnr.+Kapitelnr. - nur, wenn dies gewünscht ist
					'Kapitel und Buchnummer erkennen und ändern (gegebenenfalls auch die numericUpDowns anpassen)
					Try
						' Without a dot, IndexOf returns -1 and Substring throws. A value outside
						' the spinner's range also throws, and both land in the Catch.
						punkt_position = current_line.IndexOf(".")
						current_buchnummer = CInt(current_line.Substring(2, punkt_position - 2))
						numericUpDown_buchnummer.Value = current_buchnummer
						current_kapitelnummer = CInt(current_line.Substring(punkt_position + 1, current_line.Length - 1 - punkt_position))
						numericUpDown_kapitelnummer.Value = current_kapitelnummer
					Catch
						If MsgBox("Dieser Fehler trat wahrscheinlich auf, da in der fehlerhaften Buch- und Kapitelnummer-Definitionszeile kein Punkt vorhanden ist" & vbNewLine & vbNewLine & "OK --> Die problemhafte Buch- und Kapitelnummer einfach als 0.0 annehmen und weitermachen" & vbNewLine & vbNewLine & "ABBRECHEN --> Abbrechen und Problem manuell beheben", MsgBoxStyle.OkCancel, "Ein Fehler ist aufgetreten bei einer Buch- und Kapiteldefinition") = MsgBoxResult.Ok Then
							current_buchnummer = 0
							current_kapitelnummer = 0
						Else
							' Cancel flushes the verses built so far plus a marker line, and stops
							' before the progress bar, clipboard copy and final append.
							tb_ausgabe.AppendText(neuer_text & "In dieser Zeile ist ein Fehler im Eingabetextfeld")
							Exit Sub
						End If
					End Try
					
				Else 
					Try 'Falls es kein Kapitelüberschrift ist, erkennt er die Versnummer
						
						' For "12.  Text", the dot is at 2 and the verse is 12. The loop then
						' counts two spaces, so j = 2. A line ending at or after the dot makes
						' Substring throw.
						punkt_position = current_line.IndexOf(".")
						current_versnummer = CInt(current_line.Substring(0, punkt_position))
						j = 0
						While current_line.Substring(punkt_position + 1 + j, 1) = " " 'falls es zusätzliche Leerschläge nach dem Punkt hat, folge ihnen mit j
							j += 1
						End While
						
						' Dropping the spaces takes Substring(5) of "12.  Text", which is "Text".
						' Otherwise exactly one space is kept (j > 0) or added (j = 0), which
						' gives " Text".
						If combobox_leerschlag.SelectedItem = "Leerschlag bei allen Versen weglassen" Or (current_versnummer = 1 And combobox_leerschlag.SelectedItem = "automatisch Leerschlag nur bei Vers 1 weglassen") Then 'Lässt je nach case den leerschlag weg
							vers_text = current_line.Substring(punkt_position + j + 1, current_line.Length - punkt_position - j - 1) 'ohne leerschlag
						Else
							If j > 0 Then
								vers_text = current_line.Substring(punkt_position + j, current_line.Length - punkt_position - j) 'mit leerschlag, falls nutzer diesen füllt
							Else
								vers_text = " " & current_line.Substring(punkt_position + j + 1, current_line.Length - punkt_position - j - 1) 'mit leerschlag, selbst hinzufügen
							End If
						End If
						
						' No line break follows the final line, so appending later runs stays
						' controlled by the check before the loop.
						If i < lines.Length - 1 Then 'fügt einen zeilenumbruch ein, falls dies nicht die letzte Zeile ist
							neuer_text = neuer_text & "<RX " & current_buchnummer & "." & current_kapitelnummer & "." & current_versnummer & ">" & vers_text & vbNewLine 'fügt den Neuen Vers ein
						Else
							neuer_text = neuer_text & "<RX " & current_buchnummer & "." & current_kapitelnummer & "." & current_versnummer & ">" & vers_text 'fügt den Neuen Vers ein
						End If
					Catch mess As SystemException
						' The exception text becomes the dialog caption. The buffer is flushed
						' with the raw line and cleared, and the loop then continues with the next
						' line.
						MessageBox.Show("Programmdurchlauf nicht möglich, Fehler bei der Eingabesyntax - wahrscheinlich wurde ein Punkt vergessen", mess.Message)
						tb_ausgabe.AppendText(neuer_text & current_line & vbNewLine)
						neuer_text = ""
					End Try
				End If
				
			End If 'General If
			
			' With 5 lines, i = 2 gives 2 * 25 = 50 and the last line gives 100. A single line
			' would divide by zero, so it is skipped.
			If lines.Length <> 1 Then
				progressbar.Value = CInt(i * (100 / (lines.Length - 1))) 'Progressbar hochzählen
			End If
			
		Next
		
		' All converted text is appended once here, keeping any earlier content that was not
		' cleared.
		tb_ausgabe.AppendText(neuer_text)
		
		' This copies the entire output box, including results of earlier runs when clearing is
		' off.
		If chkb_direkt_in_zwischenablage_kopieren.Checked And tb_ausgabe.Text <> "" Then 'kopiert evtl. den neuen text direkt in die Zwischenablage
			My.Computer.Clipboard.SetText(tb_ausgabe.Text)
		End If
		
	End Sub
	
	Sub Bn_alles_zuruecksetzenClick(sender As Object, e As EventArgs)
		tb_eingabe.Text = ""
		' Restoring the placeholder makes the read and overwrite handlers treat the path as unset.
		' Checkboxes and the space option are not reset.
		tb_URL.Text = "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen"
		numericUpDown_buchnummer.Value = 0
		numericUpDown_kapitelnummer.Value = 0
		tb_ausgabe.Text = ""
		progressbar.Value = 0
	End Sub
	
	Sub Bn_ausgabe_in_zwischenablageClick(sender As Object, e As EventArgs)
		If tb_ausgabe.Text = "" Then
			MsgBox("Bitte zuerst etwas in die Ausgabetextbox einfüllen", , "Verszählung umwandeln in theWord-Format")
		Else 
			My.Computer.Clipboard.SetText(tb_ausgabe.Text)
			MessageBox.Show("Text wurde in Zwischenablage kopiert")
		End If
	End Sub
	
	Sub Bn_datei_ueberschreibenClick(sender As Object, e As EventArgs)
		If tb_ausgabe.Text = "" Then
			MessageBox.Show("Bitte zuerst etwas in die Ausgabetextbox einfüllen")
		ElseIf tb_URL.Text <> "" And tb_URL.Text <> "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen" Then
			Try
				' This overwrites the selected input file with the output box.
				IO.File.WriteAllText(Me.tb_URL.Text, tb_ausgabe.Text, System.Text.Encoding.Default)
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
