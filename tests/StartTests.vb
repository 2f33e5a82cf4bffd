''' <summary>
''' Runs the program's real entry point and checks the main window's title; a timer closes the
''' window once it is visible, so the message loop can end.
''' </summary>
Public Class StartTests

    <Fact>
    Sub Start_oeffnet_das_Hauptfenster()
        Dim hauptfenster As Form = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                hauptfenster = Application.OpenForms.OfType(Of MainForm)().FirstOrDefault()
                If hauptfenster IsNot Nothing AndAlso hauptfenster.Visible Then
                    timer.Stop()
                    hauptfenster.Close()
                End If
            End Sub
        timer.Start()
        ' Blocks in the message loop until the timer's Tick closes the window.
        GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.Equal("Versnummerierungs-Converter für theWord", hauptfenster.Text)
    End Sub

End Class
