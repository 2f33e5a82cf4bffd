Public Class ueber

    Public Sub New()
        ' Diese Methode wird vom Windows Form-Designer benötigt.
        InitializeComponent()
        Me.label_version.Text = "Version " & My.Application.Info.Version.ToString()
    End Sub

End Class
