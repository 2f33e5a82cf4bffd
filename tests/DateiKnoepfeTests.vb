''' <summary>
''' The file, clipboard and reset buttons are the same code in the three working windows.
''' </summary>
Public Class DateiKnoepfeTests
    Implements IDisposable

    ''' <summary>
    ''' Placeholder text that tb_URL should show after a reset; the reset test compares against this
    ''' exact string, so it has to match the form's text character for character.
    ''' </summary>
    Private Const keine_datei = "Falls eine Textdatei eingelesen werden soll, bitte zuerst eine Datei auswählen"
    ''' <summary>
    ''' Each test instance gets its own random folder under the temp path, so files from one theory
    ''' case never meet those of another.
    ''' </summary>
    Private ReadOnly ordner As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Sub New()
        ' xUnit builds a new instance for each test case, so every case starts with an empty
        ' folder, and Dispose deletes it recursively.
        Directory.CreateDirectory(ordner)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(ordner, True)
    End Sub

    ''' <summary>
    ''' Each of the three form types becomes one case of each theory below.
    ''' </summary>
    Public Shared ReadOnly Fenster As New TheoryData(Of Type) From {GetType(MainForm), GetType(ont_bereinigen), GetType(alle_nummerierungen_entfernen)}

    <Theory, MemberData(NameOf(Fenster))>
    Sub Datei_waehlen_einlesen_ueberschreiben_und_neu_speichern(typ As Type)
        Using f As Form = Activator.CreateInstance(typ)
            ' Late binding through Object lets the same test code call the same-named handlers on
            ' all three form types without a shared interface.
            Dim fenster As Object = f
            Dim url = Feld(Of TextBox)(f, "tb_URL")
            Dim datei = Path.Combine(ordner, "ein.txt")
            ' Writing and reading back both use Encoding.Default, so the assertions compare text,
            ' not bytes.
            File.WriteAllText(datei, "1. Am Anfang", Encoding.Default)

            Dim ausgabe = Feld(Of TextBox)(f, "tb_ausgabe")
            ' Output is filled first, so the overwrite attempt below can fail only because no file
            ' is chosen, not because the output is empty.
            ausgabe.Text = "<RX 1.1.1>Am Anfang"
            Assert.Equal({"Bitte zuerst eine Datei auswählen"}, Bedienen(Sub() fenster.Bn_textdatei_einlesenClick(Nothing, EventArgs.Empty)))
            Assert.Equal({"Datei konnte nicht überschrieben werden, da keine Datei ausgewählt worden ist"}, Bedienen(Sub() fenster.Bn_datei_ueberschreibenClick(Nothing, EventArgs.Empty)))

            ' Bedienen's timer types datei into the file dialog and accepts it; the chosen path
            ' then appears in tb_URL.
            Bedienen(Sub() fenster.Bn_datei_auswaehlenClick(Nothing, EventArgs.Empty), datei:=datei)
            Assert.Equal(datei, url.Text)
            ' Called without Bedienen, so any message box here would block the test; reading a
            ' chosen file is expected to open none.
            fenster.Bn_textdatei_einlesenClick(Nothing, EventArgs.Empty)
            Assert.Equal("1. Am Anfang", Feld(Of TextBox)(f, "tb_eingabe").Text)

            ausgabe.Text = ""
            ' With empty output the overwrite is refused, and the next assertion shows the file
            ' still holds its first text.
            Assert.Equal({"Bitte zuerst etwas in die Ausgabetextbox einfüllen"}, Bedienen(Sub() fenster.Bn_datei_ueberschreibenClick(Nothing, EventArgs.Empty)))
            Assert.Equal("1. Am Anfang", File.ReadAllText(datei, Encoding.Default))

            ausgabe.Text = "<RX 1.1.1>Am Anfang"
            Assert.Equal({"Datei wurde gespeichert/überschrieben"}, Bedienen(Sub() fenster.Bn_datei_ueberschreibenClick(Nothing, EventArgs.Empty)))
            Assert.Equal("<RX 1.1.1>Am Anfang", File.ReadAllText(datei, Encoding.Default))

            Dim neu = Path.Combine(ordner, "neu.txt")
            ' The save dialog is answered with a second path, so the output goes to a new file and
            ' ein.txt is left as it is.
            Assert.Equal({"Datei wurde gespeichert"}, Bedienen(Sub() fenster.Bn_neuer_inhalt_in_neue_datei_speichernClick(Nothing, EventArgs.Empty), datei:=neu))
            Assert.Equal("<RX 1.1.1>Am Anfang", File.ReadAllText(neu, Encoding.Default))
        End Using
    End Sub

    <Theory, MemberData(NameOf(Fenster))>
    Sub Zwischenablage_und_zuruecksetzen(typ As Type)
        Using f As Form = Activator.CreateInstance(typ)
            Dim fenster As Object = f
            Dim ausgabe = Feld(Of TextBox)(f, "tb_ausgabe")
            ' Copying empty output is refused with a message.
            Assert.Equal({"Bitte zuerst etwas in die Ausgabetextbox einfüllen"}, Bedienen(Sub() fenster.Bn_ausgabe_in_zwischenablageClick(Nothing, EventArgs.Empty)))

            ausgabe.Text = "<RX 1.1.1>Am Anfang"
            Assert.Equal({"Text wurde in Zwischenablage kopiert"}, Bedienen(Sub() fenster.Bn_ausgabe_in_zwischenablageClick(Nothing, EventArgs.Empty)))
            Assert.Equal("<RX 1.1.1>Am Anfang", Clipboard.GetText())

            Feld(Of TextBox)(f, "tb_URL").Text = Path.Combine(ordner, "ein.txt")
            Feld(Of TextBox)(f, "tb_eingabe").Text = "1. Am Anfang"
            ' All four fields get non-default values first, so each assertion after the reset
            ' shows that field really changed.
            Feld(Of ProgressBar)(f, "progressbar").Value = 100
            fenster.Bn_alles_zuruecksetzenClick(Nothing, EventArgs.Empty)
            Assert.Equal(keine_datei, Feld(Of TextBox)(f, "tb_URL").Text)
            Assert.Equal("", Feld(Of TextBox)(f, "tb_eingabe").Text)
            Assert.Equal("", ausgabe.Text)
            Assert.Equal(0, Feld(Of ProgressBar)(f, "progressbar").Value)
        End Using
    End Sub

End Class
