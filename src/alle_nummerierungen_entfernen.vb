' Removes "<RX a.b.c>" verse-number tags from text that is typed in or read from a file, and hands
' the result on via the clipboard or a file. Data moves in one direction: the path in tb_URL feeds
' tb_eingabe on reading, processing writes tb_ausgabe, and copying or saving reads only
' tb_ausgabe. The placeholder text in tb_URL, set on reset, counts as "no file chosen" wherever
' the path is checked. The progress bar is shared between processing and reset.
Imports System.IO
Imports System.Text.RegularExpressions

''' <summary>
''' Form zum Entfernen aller Verszählungen
''' </summary>
Partial Public Class alle_nummerierungen_entfernen
	Public Sub New()
		' Diese Methode wird vom Windows Form-Designer benötigt.
		InitializeComponent()
	End Sub

       Sub Bn_datei_auswaehlenClick(sender As Object, e As EventArgs)
           ' Passes the name of the path box, its control kind and this form.
           datei_auswaehlen("tb_URL", "textbox", Me)
       End Sub

       Sub Bn_textdatei_einlesenClick(sender As Object, e As EventArgs)
           ' The reset placeholder is treated like an empty path, so it is never opened as a file.
           If (tb_URL.Text <> "") And (tb_URL.Text <> "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen") Then
               Try
                   ' Reads with the same encoding used when overwriting, so reading and saving one
                   ' file use the same byte form.
                   tb_eingabe.Text = System.IO.File.ReadAllText(tb_URL.Text, System.Text.Encoding.Default)
               Catch
                   MessageBox.Show("Datei konnte nicht eingelesen werden")
               End Try
           Else
               MsgBox("Bitte zuerst eine Datei auswählen", , ".ont-Datei bereinigen")

           End If

       End Sub

       Sub Bn_durcharbeitenClick(sender As Object, e As EventArgs)
           Dim gesamte_ausgabe As String = ""
           If tb_eingabe.Text <> "" Then

               ' Splitting into lines lets each verse be cleaned on its own and blank lines be
               ' kept or dropped.
               Dim string_array() As String = tb_eingabe.Lines
               ' Matches "<RX ", one number of up to two digits and two of up to three digits,
               ' each without a leading zero and joined by any single character, then ">" and all
               ' following spaces. For example, "<RX 1.2.3>  Im Anfang" becomes "Im Anfang".
               Dim suchmuster_regex As String = "<RX [1-9][0-9]{0,1}.[1-9][0-9]{0,2}.[1-9][0-9]{0,2}>[ ]*"
               Dim ersetzungsmuster_regex As String = ""
               Dim aktueller_zaehler As Integer
               tb_ausgabe.Text = ""

               'durchlaufe den array mit einzelnen Versen und entferne leerzeilen, wenn derentfernen gefordert ist
               Dim aktueller_vers As String
               Dim ersetzter_vers As String

               For aktueller_zaehler = 0 To string_array.Length - 1
                   aktueller_vers = string_array(aktueller_zaehler)
                   ' A blank line adds only a line break, and only when blank lines are kept and
                   ' it is not the last line.
                   If aktueller_vers = "" Then
                       If chkb_leerzeilen_entfernen.Checked = False Then
                           If aktueller_zaehler < string_array.Length - 1 Then

                               gesamte_ausgabe &= vbNewLine
                           End If
                       End If
                   Else
                       'Verse behandeln
                       Dim begutachter As Regex = New Regex(suchmuster_regex)
                       ersetzter_vers = begutachter.Replace(aktueller_vers, ersetzungsmuster_regex)
                       'füge nur neue Zeile an, wenn es nicht der Letzte Index ist
                       If aktueller_zaehler < string_array.Length - 1 Then
                           gesamte_ausgabe = gesamte_ausgabe & ersetzter_vers & vbNewLine
                       Else
                           gesamte_ausgabe &= ersetzter_vers

                       End If

                   End If
                   'Fortschritt in Prozent
                   If string_array.Length <> 1 Then
                       ' Scales the index to 0–100. With 5 lines the step is 100/4 = 25, so index
                       ' 2 gives 50 and the last index gives 100. A single line is skipped to
                       ' avoid dividing by zero.
                       progressbar.Value = aktueller_zaehler * (100 / (string_array.Length - 1))
                   End If
               Next
               ' The output box was cleared at the start, so appending replaces any earlier
               ' result.
               tb_ausgabe.AppendText(gesamte_ausgabe)

           Else
               MessageBox.Show("Bitte zuerst etwas in die Eingabetextbox einfüllen")
           End If


       End Sub

       Sub Bn_alles_zuruecksetzenClick(sender As Object, e As EventArgs)
           ' Must match the placeholder compared in the read and overwrite handlers.
           tb_URL.Text = "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen"
           tb_eingabe.Text = ""
           tb_ausgabe.Text = ""
           progressbar.Value = 0
       End Sub

       Sub Bn_ausgabe_in_zwischenablageClick(sender As Object, e As EventArgs)
           If (tb_ausgabe.Text = "") Then
               MsgBox("Bitte zuerst etwas in die Ausgabetextbox einfüllen", , ".ont-Datei bereinigen")
           Else

               My.Computer.Clipboard.SetText(tb_ausgabe.Text)
               MessageBox.Show("Text wurde in Zwischenablage kopiert")
           End If
       End Sub

       Sub Bn_datei_ueberschreibenClick(sender As Object, e As EventArgs)
           If tb_ausgabe.Text = "" Then
               MessageBox.Show("Bitte zuerst etwas in die Ausgabetextbox einfüllen")
           ElseIf (tb_URL.Text <> "") And (tb_URL.Text <> "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen") Then
               Try
                   ' Overwrites the file the input was read from, using the same encoding.
                   System.IO.File.WriteAllText(tb_URL.Text, tb_ausgabe.Text, System.Text.Encoding.Default)

                   MessageBox.Show("Datei wurde gespeichert/überschrieben")
               Catch
                   MessageBox.Show("Datei konnte nicht gespeichert/überschrieben werden")
               End Try
           Else
               MessageBox.Show("Datei konnte nicht überschrieben werden, da keine Datei ausgewählt worden ist")
           End If
       End Sub

       Sub Bn_neuer_inhalt_in_neue_datei_speichernClick(sender As Object, e As EventArgs)
           ' Saves the output box to a newly chosen file.
           datei_auswaehlen_und_feldinhalt_in_datei_speichern("tb_ausgabe", "textbox", Me)

       End Sub


   End Class
