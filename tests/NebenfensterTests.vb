''' <summary>
''' Tests the two side windows opened from the main menu: one evens out the spaces after "&lt;RX
''' ...&gt;" marks, the other strips the marks. Each test opens its window through a main-window
''' menu handler, finds it with Offen and drives it through Durcharbeiten. Fenstertest closes every
''' opened window afterwards.
''' </summary>
Public Class NebenfensterTests
    Inherits Fenstertest

    ''' <summary>
    ''' The sample has three spaces after a mark, none, a blank line, a line without a mark, and a
    ''' mark followed only by a space.
    ''' </summary>
    Private Const ont_text = "<RX 1.1.1>   a" & vbCrLf & "<RX 1.1.2>b" & vbCrLf & vbCrLf & "ohne Marke" & vbCrLf & "<RX 1.1.3> "

    <Fact>
    Sub Ont_bereinigen_setzt_kein_oder_ein_Leerzeichen()
        hauptfenster.OntBereinigenToolStripMenuItemClick(Nothing, EventArgs.Empty)
        Dim fenster = Offen(Of ont_bereinigen)()
        ' The default mode removes every space after a mark, including the trailing one in "<RX
        ' 1.1.3> "; lines without a mark pass unchanged.
        Durcharbeiten(fenster, ont_text)
        Assert.Equal("<RX 1.1.1>a" & vbCrLf & "<RX 1.1.2>b" & vbCrLf & vbCrLf & "ohne Marke" & vbCrLf & "<RX 1.1.3>", Feld(Of TextBox)(fenster, "tb_ausgabe").Text)
        ' One-space mode leaves exactly one space after each mark, even where "b" had none.
        Feld(Of RadioButton)(fenster, "rb_ein_leerzeichen").Checked = True
        Durcharbeiten(fenster, ont_text)
        Assert.Equal("<RX 1.1.1> a" & vbCrLf & "<RX 1.1.2> b" & vbCrLf & vbCrLf & "ohne Marke" & vbCrLf & "<RX 1.1.3> ", Feld(Of TextBox)(fenster, "tb_ausgabe").Text)
    End Sub

    <Fact>
    Sub Ont_bereinigen_Leerzeilen_entfernen_behaelt_Zeilen_ohne_Marke()
        hauptfenster.OntBereinigenToolStripMenuItemClick(Nothing, EventArgs.Empty)
        Dim fenster = Offen(Of ont_bereinigen)()
        ' Only the blank line is dropped; "ohne Marke" has text and stays.
        Feld(Of CheckBox)(fenster, "chkb_leerzeilen_entfernen").Checked = True
        Durcharbeiten(fenster, ont_text)
        Assert.Equal("<RX 1.1.1>a" & vbCrLf & "<RX 1.1.2>b" & vbCrLf & "ohne Marke" & vbCrLf & "<RX 1.1.3>", Feld(Of TextBox)(fenster, "tb_ausgabe").Text)
        ' A lone line break is one blank line, so removing blank lines leaves the output empty.
        Durcharbeiten(fenster, vbCrLf)
        Assert.Equal("", Feld(Of TextBox)(fenster, "tb_ausgabe").Text)
    End Sub

    <Fact>
    Sub Alle_Nummerierungen_entfernen_entfernt_Marken_und_folgende_Leerzeichen()
        hauptfenster.AlleNummerierungenEntfernenToolStripMenuItemClick(Nothing, EventArgs.Empty)
        Dim fenster = Offen(Of alle_nummerierungen_entfernen)()
        ' Marks inside a line are removed too, together with the one or two spaces after them, so
        ' "Anfang <RX 1.1.2>  und" becomes "Anfang und".
        Dim text = "<RX 43.3.16> Denn also" & vbNewLine & vbNewLine & "<RX 1.1.1>Am Anfang <RX 1.1.2>  und"
        Durcharbeiten(fenster, text)
        Assert.Equal("Denn also" & vbNewLine & vbNewLine & "Am Anfang und", Feld(Of TextBox)(fenster, "tb_ausgabe").Text)
        Feld(Of CheckBox)(fenster, "chkb_leerzeilen_entfernen").Checked = True
        Durcharbeiten(fenster, text)
        Assert.Equal("Denn also" & vbNewLine & "Am Anfang und", Feld(Of TextBox)(fenster, "tb_ausgabe").Text)
    End Sub

    <Fact>
    Sub Leere_Eingabe_meldet_sich_in_beiden_Fenstern()
        hauptfenster.OntBereinigenToolStripMenuItemClick(Nothing, EventArgs.Empty)
        hauptfenster.AlleNummerierungenEntfernenToolStripMenuItemClick(Nothing, EventArgs.Empty)
        ' Both windows are open at once; Offen needs exactly one window of each type.
        For Each fenster As Form In {Offen(Of ont_bereinigen)(), Offen(Of alle_nummerierungen_entfernen)()}
            Assert.Equal({"Bitte zuerst etwas in die Eingabetextbox einfüllen"}, Durcharbeiten(fenster, ""))
        Next
    End Sub

End Class
