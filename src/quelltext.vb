Public Class quelltext

    Public Sub New()
        ' Diese Methode wird vom Windows Form-Designer benötigt.
        InitializeComponent()
        ' Setting the index raises SelectedIndexChanged, so the first file shows as soon as the
        ' form opens.
        Me.cb_datei_auswaehlen.SelectedIndex = 0
    End Sub
    Sub Cb_datei_auswaehlenSelectedIndexChanged(sender As Object, e As EventArgs)
        ' Each item is the name of a code file embedded in the program.
        tb_quelltext.Text = lese_eingebettete_textdatei(Me.cb_datei_auswaehlen.SelectedItem.ToString())
    End Sub

End Class
