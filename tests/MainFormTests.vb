''' <summary>
''' Checks how the main window turns numbered verse lines into "&lt;RX book.chapter.verse&gt;"
''' marks, and checks its Help menu. Each test sets controls found by name through Feld, then runs
''' Durcharbeiten from Fenstertest and reads tb_ausgabe. Message boxes are answered by Bedienen's
''' timer, so the returned lists hold their texts. Book and chapter come from "::book.chapter" lines
''' or from the numeric fields, and are 0 when neither gives them.
''' </summary>
Public Class MainFormTests
    Inherits Fenstertest

    ''' <summary>
    ''' Looked up again on each call; Feld searches the whole control tree by name.
    ''' </summary>
    Private Function Ausgabe() As TextBox
        Return Feld(Of TextBox)(hauptfenster, "tb_ausgabe")
    End Function

    <Fact>
    Sub Automatische_Erkennung_nimmt_Buch_und_Kapitel_aus_den_Doppelpunktzeilen()
        ' "::40.16" sets book 40 and chapter 16, so "25. Denn wer" becomes "<RX 40.16.25>Denn
        ' wer"; the later "::46.1" switches to 46.1, and the fields end up showing the last pair
        ' read.
        Durcharbeiten(hauptfenster, "::40.16" & vbNewLine & "25. Denn wer" & vbNewLine & "::46.1" & vbNewLine & "1. Paulus")
        Assert.Equal("<RX 40.16.25>Denn wer" & vbNewLine & "<RX 46.1.1>Paulus", Ausgabe().Text)
        Assert.Equal(46D, Feld(Of NumericUpDown)(hauptfenster, "numericUpDown_buchnummer").Value)
        Assert.Equal(1D, Feld(Of NumericUpDown)(hauptfenster, "numericUpDown_kapitelnummer").Value)
    End Sub

    <Fact>
    Sub Manuelle_Eingabe_nimmt_Buch_und_Kapitel_aus_den_Feldern()
        Dim buch = Feld(Of NumericUpDown)(hauptfenster, "numericUpDown_buchnummer")
        Dim kapitel = Feld(Of NumericUpDown)(hauptfenster, "numericUpDown_kapitelnummer")
        ' Manual entry enables both numeric fields; switching back to automatic disables them
        ' again.
        Feld(Of RadioButton)(hauptfenster, "rb_manuelle_eingabe_buch_kapitelnummerierung").Checked = True
        Assert.True(buch.Enabled And kapitel.Enabled)
        buch.Value = 43
        kapitel.Value = 3
        ' There is no "::" line, so 43 and 3 come only from the fields, and "16. Denn also"
        ' becomes "<RX 43.3.16>Denn also".
        Durcharbeiten(hauptfenster, "16. Denn also")
        Assert.Equal("<RX 43.3.16>Denn also", Ausgabe().Text)
        Feld(Of RadioButton)(hauptfenster, "rb_automatische_erkennung_buch_kapitelnummerierung").Checked = True
        Assert.False(buch.Enabled Or kapitel.Enabled)
    End Sub

    <Fact>
    Sub Leerschlag_folgt_der_Auswahl()
        Dim auswahl = Feld(Of ComboBox)(hauptfenster, "combobox_leerschlag")
        Dim erwartet As New Dictionary(Of String, String) From {
            {"Leerschlag bei allen Versen weglassen", "<RX 1.2.1>a|<RX 1.2.2>b|<RX 1.2.3>c"},
            {"Leerschlag bei allen Versen hinzufügen", "<RX 1.2.1> a|<RX 1.2.2> b|<RX 1.2.3> c"},
            {"automatisch Leerschlag nur bei Vers 1 weglassen", "<RX 1.2.1>a|<RX 1.2.2> b|<RX 1.2.3> c"}}
        ' Sequence equality also checks order, so the combo box has to list exactly these three
        ' texts, in this order.
        Assert.Equal(auswahl.Items.Cast(Of String)(), erwartet.Keys)
        For Each fall In erwartet
            auswahl.SelectedItem = fall.Key
            ' The input has one space, two spaces and no space after the period; each expected
            ' line shows how the chosen option evens them out.
            Durcharbeiten(hauptfenster, "::1.2" & vbNewLine & "1. a" & vbNewLine & "2.  b" & vbNewLine & "3.c")
            Assert.Equal(fall.Value.Replace("|", vbNewLine), Ausgabe().Text)
        Next
    End Sub

    <Fact>
    Sub Leerzeilen_bleiben_oder_werden_entfernt()
        ' Without a "::" line the marks get book 0 and chapter 0; the blank line stays unless the
        ' checkbox is set.
        Dim text = "1. a" & vbNewLine & vbNewLine & "2. b"
        Durcharbeiten(hauptfenster, text)
        Assert.Equal("<RX 0.0.1>a" & vbNewLine & vbNewLine & "<RX 0.0.2>b", Ausgabe().Text)
        Feld(Of CheckBox)(hauptfenster, "chkb_leerzeilen_entfernen").Checked = True
        Durcharbeiten(hauptfenster, text)
        Assert.Equal("<RX 0.0.1>a" & vbNewLine & "<RX 0.0.2>b", Ausgabe().Text)
    End Sub

    <Fact>
    Sub Ohne_Leeren_sammeln_sich_die_Durchlaeufe_und_gehen_in_die_Zwischenablage()
        ' With clearing off, the second run appends to the first, and the direct copy puts the
        ' whole accumulated text on the clipboard.
        Feld(Of CheckBox)(hauptfenster, "chkb_ausgabe_zu_beginn_leeren").Checked = False
        Feld(Of CheckBox)(hauptfenster, "chkb_direkt_in_zwischenablage_kopieren").Checked = True
        Durcharbeiten(hauptfenster, "1. a")
        Durcharbeiten(hauptfenster, "2. b")
        Assert.Equal("<RX 0.0.1>a" & vbNewLine & "<RX 0.0.2>b", Ausgabe().Text)
        Assert.Equal(Ausgabe().Text, Clipboard.GetText())
        Feld(Of CheckBox)(hauptfenster, "chkb_ausgabe_zu_beginn_leeren").Checked = True
        ' With clearing back on, an input holding only a "::" line gives no verse lines, so the
        ' output ends empty.
        Durcharbeiten(hauptfenster, "::1.1")
        Assert.Equal("", Ausgabe().Text)
    End Sub

    <Fact>
    Sub Leere_Eingabe_meldet_sich()
        Assert.Equal({"Bitte zuerst etwas in die Eingabetextbox einfüllen"}, Durcharbeiten(hauptfenster, ""))
        Assert.Equal("", Ausgabe().Text)
    End Sub

    <Fact>
    Sub Verszeile_ohne_Punkt_wird_gemeldet_und_unveraendert_uebernommen()
        ' The line without a period gives one message and is copied through unchanged; processing
        ' then goes on with "2. b".
        Dim meldungen = Durcharbeiten(hauptfenster, "1. a" & vbNewLine & "ohne Punkt" & vbNewLine & "2. b")
        Assert.Equal({"Programmdurchlauf nicht möglich, Fehler bei der Eingabesyntax - wahrscheinlich wurde ein Punkt vergessen"}, meldungen)
        Assert.Equal("<RX 0.0.1>a" & vbNewLine & "ohne Punkt" & vbNewLine & "<RX 0.0.2>b", Ausgabe().Text)
    End Sub

    <Fact>
    Sub Doppelpunktzeile_ohne_Punkt_OK_nummeriert_mit_null()
        ' "::12" has no period; answering OK continues, and the next verse gets 0.0 instead of
        ' keeping 5.5.
        Dim meldungen = Durcharbeiten(hauptfenster, "::5.5" & vbNewLine & "1. a" & vbNewLine & "::12" & vbNewLine & "2. b")
        Assert.Single(meldungen)
        Assert.Equal("<RX 5.5.1>a" & vbNewLine & "<RX 0.0.2>b", Ausgabe().Text)
    End Sub

    <Fact>
    Sub Doppelpunktzeile_ohne_Punkt_Abbrechen_haelt_an()
        ' Answering Cancel stops at the faulty line: the output holds verse 1, then an error line,
        ' and "2. b" is never processed.
        Durcharbeiten(hauptfenster, "1. a" & vbNewLine & "::12" & vbNewLine & "2. b", DialogResult.Cancel)
        Assert.Equal("<RX 0.0.1>a" & vbNewLine & "In dieser Zeile ist ein Fehler im Eingabetextfeld", Ausgabe().Text)
    End Sub

    <Fact>
    Sub Menue_Hilfe_Quelltext_zeigt_die_gewaehlte_Codedatei()
        ' Run through Bedienen so an unexpected message box would be answered and counted instead
        ' of blocking; none is expected.
        Assert.Empty(Bedienen(Sub() hauptfenster.QuelltextToolStripMenuItemClick(Nothing, EventArgs.Empty)))
        Dim fenster = Offen(Of quelltext)()
        Dim text = Feld(Of TextBox)(fenster, "tb_quelltext")
        ' The constructor selects index 0, so the first embedded file, the main form's code, shows
        ' at once.
        Assert.StartsWith("Public Partial Class MainForm", text.Text)
        ' Setting SelectedItem raises the change handler, which loads the named embedded file into
        ' the same text box.
        Assert.Empty(Bedienen(Sub() Feld(Of ComboBox)(fenster, "cb_datei_auswaehlen").SelectedItem = "Programmweite_Funktionen.vb"))
        Assert.Contains("Public Class Programmweite_Funktionen", text.Text)
    End Sub

    <Fact>
    Sub Menue_Hilfe_Ueber_zeigt_Name_und_Version()
        hauptfenster.UeberToolStripMenuItemClick(Nothing, EventArgs.Empty)
        Dim fenster = Offen(Of ueber)()
        Dim texte = fenster.Controls.Cast(Of Control)().Select(Function(c) c.Text).ToList()
        Assert.Contains("Versnummerierungs-Converter für theWord", texte)
        Assert.Contains("Version " & GetType(MainForm).Assembly.GetName().Version.ToString(), texte)
    End Sub

    <Fact>
    Sub Menue_Hilfe_Bedienungsanleitung_zeigt_das_gewaehlte_Bild()
        Dim bild As PictureBox = Nothing
        Dim erstes As Image = Nothing
        Dim meldungen = Bedienen(
            Sub()
                hauptfenster.BedienungsanleitungToolStripMenuItemClick(Nothing, EventArgs.Empty)
                ' Looked up inside the action while Bedienen's timer runs; the first image is kept
                ' before switching.
                bild = Feld(Of PictureBox)(Offen(Of bedienungsanleitung)(), "pictureBox_bedienungsanleitung")
                erstes = bild.Image
                ' Index 2 loads another picture, and NotSame below shows the PictureBox got a
                ' different Image object.
                Feld(Of ComboBox)(Offen(Of bedienungsanleitung)(), "cb_bild_auswaehlen").SelectedIndex = 2
            End Sub)
        Assert.Empty(meldungen)
        Assert.NotNull(erstes)
        Assert.NotNull(bild.Image)
        Assert.NotSame(erstes, bild.Image)
    End Sub

End Class
