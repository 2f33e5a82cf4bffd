' WinForms under Mono crashes when tests run on several threads.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the forms' private controls and answers the modal windows their handlers open.
''' </summary>
Module Hilfen

    Function Feld(Of T As Control)(fenster As Form, name As String) As T
        Return CType(fenster.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>The form of this type that the program has opened.</summary>
    Function Offen(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>
    ''' Runs aktion while a timer answers each message box with antwort and each file dialog with
    ''' datei. Returns the texts of the message boxes.
    ''' </summary>
    Function Bedienen(aktion As Action, Optional antwort As DialogResult = DialogResult.OK, Optional datei As String = Nothing) As List(Of String)
        Dim meldungen As New List(Of String)
        Dim beantwortet As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each f As Form In New ArrayList(Application.OpenForms)
                    If beantwortet.Contains(f) Then Continue For
                    Select Case f.GetType().Name
                        Case "MessageBoxForm"
                            beantwortet.Add(f)
                            meldungen.Add(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
                            f.DialogResult = antwort
                        Case "DialogForm"
                            beantwortet.Add(f)
                            f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = datei
                            CType(f.AcceptButton, Button).PerformClick()
                    End Select
                Next
            End Sub
        timer.Start()
        Try
            aktion()
        Finally
            timer.Dispose()
        End Try
        Return meldungen
    End Function

End Module

''' <summary>
''' Gives each test a main window and closes every window the test opened.
''' </summary>
Public MustInherit Class Fenstertest
    Implements IDisposable

    Protected ReadOnly hauptfenster As New MainForm()

    Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In New ArrayList(Application.OpenForms)
            f.Close()
        Next
        hauptfenster.Dispose()
    End Sub

    ''' <summary>Fills the window's input and clicks "Durcharbeiten"; returns its messages.</summary>
    Protected Function Durcharbeiten(fenster As Object, text As String, Optional antwort As DialogResult = DialogResult.OK) As List(Of String)
        Feld(Of TextBox)(fenster, "tb_eingabe").Text = text
        Return Bedienen(Sub() fenster.Bn_durcharbeitenClick(Nothing, EventArgs.Empty), antwort)
    End Function

End Class
