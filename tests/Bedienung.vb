<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Works the pages as a user does: raises the controls' protected events, so that the pages' own
''' Handles wiring runs, and reads and closes the modal message boxes that the pages show.
''' </summary>
Module Bedienung
    Private Const Instanz As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    Sub Klick(page As Form, name As String)
        GetType(Control).GetMethod("OnClick", Instanz).Invoke(page.Controls(name), {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Types text into the box and presses Enter. Returns the text of the message box that this
    ''' shows, or Nothing when none appears.
    ''' </summary>
    Function Eingabe(page As Form, box As String, text As String) As String
        page.Controls(box).Text = text
        Dim meldung As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim fenster = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If fenster IsNot Nothing Then
                    meldung = CStr(fenster.GetType().GetField("msgbox_text", Instanz).GetValue(fenster))
                    fenster.Close()
                End If
            End Sub
        timer.Start()
        GetType(Control).GetMethod("OnKeyPress", Instanz).Invoke(page.Controls(box), {New KeyPressEventArgs(ChrW(13))})
        timer.Dispose()
        Return meldung
    End Function

    Function Offen() As List(Of String)
        Return Application.OpenForms.Cast(Of Form)().Select(Function(f) f.GetType().Name).ToList()
    End Function

    Sub AlleSchliessen()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
    End Sub
End Module
