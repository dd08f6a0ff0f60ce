''' <summary>
''' The start and the paging between Zins0 and the pages Zins01 to Zins04.
''' </summary>
Public Class SeitenTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    <Fact>
    Public Sub StartOpensZins0AndEndsWithTheLastPage()
        ' The True argument lets Activator use the application class's non-public constructor.
        Dim app = CType(Activator.CreateInstance(GetType(Zins0).Assembly.GetType("Zinsrechnung_neu.My.MyApplication"), True),
                        Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        Dim gesehen As New List(Of String)
        Dim schritt = 0
        Dim timer As New Timer With {.Interval = 200}
        ' Ticks run on the UI thread inside app.Run: tick 1 clicks "mehr" on Zins0, tick 2 closes
        ' Zins01, and after tick 10 everything is closed so Run cannot hang.
        AddHandler timer.Tick,
            Sub()
                schritt += 1
                gesehen.Add(String.Join(",", Offen()))
                If schritt = 1 Then
                    Klick(Application.OpenForms(0), "Label22")
                ElseIf schritt = 2 Then
                    Application.OpenForms(0).Close()
                ElseIf schritt > 10 Then
                    AlleSchliessen()
                End If
            End Sub
        timer.Start()
        app.Run(New String() {})
        timer.Dispose()
        ' Only two snapshots are expected, so closing Zins01 must end the run before a third tick.
        Assert.Equal({"Zins0", "Zins01"}, gesehen)
    End Sub

    <Fact>
    Public Sub MehrLeadsFromZins0ToZins04()
        Dim page As Form = New Zins0()
        page.Show()
        ' The "mehr" label is Label22 on Zins0 and Zins01 but Label12 on Zins02 and Zins03.
        For Each schritt In {("Label22", "Zins01"), ("Label22", "Zins02"), ("Label12", "Zins03"), ("Label12", "Zins04")}
            Klick(page, schritt.Item1)
            Assert.Equal({schritt.Item2}, Offen())
            ' The click leaves only the next page open, so it is form 0.
            page = Application.OpenForms(0)
        Next
    End Sub

    <Fact>
    Public Sub ZurueckLeadsFromEachPageToZins0()
        ' Zins01's "zurück" is Label2; the other pages use Label22.
        For Each schritt In {(New Zins01(), "Label2"), (New Zins02(), "Label22"), (New Zins03(), "Label22"), (New Zins04(), "Label22")}
            Dim page As Form = schritt.Item1
            page.Show()
            Klick(page, schritt.Item2)
            Assert.Equal({"Zins0"}, Offen())
            AlleSchliessen()
        Next
    End Sub
End Class
