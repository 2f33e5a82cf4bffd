''' <summary>
''' Shows embedded manual images, one per program function, chosen from a combo box. The constructor
''' preselects the first entry, and each change of selection loads the matching picture by its
''' resource name.
''' </summary>
Public Class bedienungsanleitung

    Public Sub New()
        ' Diese Methode wird vom Windows Form-Designer benötigt.
        InitializeComponent()
        ' Starts with an entry selected instead of none.
        Me.cb_bild_auswaehlen.SelectedIndex = 0
    End Sub
    Sub Cb_bild_auswaehlenSelectedIndexChanged(sender As Object, e As EventArgs)
        Dim aktuell_ausgewaehltes_bild As String = Me.cb_bild_auswaehlen.SelectedItem.ToString()

        ' Compares against the exact item texts, so an item whose text differs matches no case and
        ' leaves the current image unchanged.
        Select Case aktuell_ausgewaehltes_bild
            Case "Hauptanwendung - Verse vom Format '?. Verstext' ins Format '<RX ??.??.??> Verstext' bringen"
                pictureBox_bedienungsanleitung.Image = lese_eingebettete_Bildatei("v4.1_bedienungsanleitung_MainForm_Extrembeispiel.jpg")

            Case ".ont-Datei bereinigen - Verse in Format '<RX ??.??.??> Verstext' bereinigen (Leerzeichen/Leerzeilen entfernen)"
                pictureBox_bedienungsanleitung.Image = lese_eingebettete_Bildatei("v4.0_bedienungsanleitung_ont_bereinigen_Extrembeispiel.jpg")
            Case "alle Nummerierungen entfernen - bei Versen in Format '<RX ??.??.??> Verstext' alle Versnummerierungen entfernen - z.B. für Export in andere Formate"
                pictureBox_bedienungsanleitung.Image = lese_eingebettete_Bildatei("v4.2_bedienungsanleitung_alle_nummerierungen_entfernen.jpg")
        End Select


    End Sub

End Class
