''' <summary>
''' The exercises of Zins01 to Zins04: showing them, checking their answers and opening their
''' solutions.
''' </summary>
Public Class AufgabenTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        AlleSchliessen()
    End Sub

    Private Shared Function Seite(name As String) As Form
        Dim page = CType(Activator.CreateInstance(GetType(Zins0).Assembly.GetType("Zinsrechnung_neu." & name)), Form)
        page.Show()
        Return page
    End Function

    ''' <summary>
    ''' The answer boxes and Lösung buttons that are visible, in the order of the page's controls.
    ''' </summary>
    Private Shared Function Sichtbar(page As Form) As String()
        Return page.Controls.Cast(Of Control)().
            Where(Function(c) c.Visible AndAlso (TypeOf c Is Button OrElse TypeOf c Is RichTextBox)).
            Select(Function(c) c.Name).ToArray()
    End Function

    ''' <summary>
    ''' The exercise text without line-break style and without the "Ergebnis:" blank beside an
    ''' answer box.
    ''' </summary>
    Private Shared Function Ohne(text As String) As String
        Return Regex.Replace(text.Replace(vbCr, ""), "Ergebnis: +(€|%|Tage|Jahre)", "").TrimEnd()
    End Function

    ''' <summary>
    ''' Each entry is "number text control": the exercise, its text label and the answer box or
    ''' Lösung button that its click shows.
    ''' </summary>
    <Theory>
    <InlineData("Zins01", "10 Text1 Loesung1; 11 Text2 Eintrag2; 12 Text3 Loesung3; 13 Text4 Eintrag4; 14 Text5 Loesung5; 15 Text6 Eintrag6; 16 Text7 Loesung7; 17 Text8 Eintrag8; 18 Text9 Loesung9")>
    <InlineData("Zins02", "19 Text1 Eintrag1; 20 Text2 Loesung2; 21 Text3 Eintrag4; 22 Text4 Loesung4; 23 Text5 Eintrag7; 24 Text6 Loesung6; 25 Text7 Eintrag12; 26 Text8 Loesung8")>
    <InlineData("Zins03", "27 Text1 Eintrag1; 28 Text2 Loesung2; 29 Text3 Eintrag3; 30 Text4 Loesung4; 31 Text5 Eintrag6; 32 Text6 Loesung6; 33 Text7 Eintrag9; 34 Text8 Loesung8; 35 Text9 Eintrag12")>
    <InlineData("Zins04", "36 Text1 Loesung1; 37 Text2 Eintrag4; 38 Text3 Loesung3")>
    Public Sub AufgabeShowsItsTextAndItsBoxOrButton(name As String, aufgaben As String)
        For Each aufgabe In aufgaben.Split(";"c).Select(Function(a) a.Trim().Split(" "c))
            Dim page = Seite(name)
            Dim vorher = page.Controls(aufgabe(1)).Text
            Klick(page, "Aufgabe" & aufgabe(0))
            Dim nachher = page.Controls(aufgabe(1)).Text
            Assert.NotEqual(vorher, nachher)
            Assert.StartsWith(Ohne(vorher), Ohne(nachher))
            Assert.False(page.Controls("Aufgabe" & aufgabe(0)).Enabled)
            Assert.Equal({aufgabe(2)}, Sichtbar(page))
            page.Close()
        Next
    End Sub

    ''' <summary>
    ''' Each entry is "exercise box answer button". Enter on an empty box asks for an entry, the
    ''' right answer is locked, and a wrong one is replaced by the answer and brings up the button.
    ''' </summary>
    <Theory>
    <InlineData("Zins01", "11 Eintrag2 8,3 Loesung2; 13 Eintrag4 344,40 Loesung4; 15 Eintrag6 19,69 Loesung6; 17 Eintrag8 80 Loesung8")>
    <InlineData("Zins02", "19 Eintrag1 3000 Loesung1; 21 Eintrag4 11,9 Loesung3; 23 Eintrag7 400 Loesung5; 25 Eintrag12 460 Loesung7")>
    <InlineData("Zins03", "27 Eintrag1 1900 Loesung1; 29 Eintrag3 11248,64 Loesung3; 31 Eintrag6 765,77 Loesung5; 33 Eintrag9 2190 Loesung7; 35 Eintrag12 3,96 Loesung9")>
    <InlineData("Zins04", "37 Eintrag4 62234,99 Loesung2")>
    Public Sub EnterChecksTheAnswer(name As String, eintraege As String)
        For Each eintrag In eintraege.Split(";"c).Select(Function(a) a.Trim().Split(" "c))
            Dim box = eintrag(1), antwort = eintrag(2)
            Dim page = Seite(name)
            Klick(page, "Aufgabe" & eintrag(0))
            Assert.Equal("Bitte eíne Eingabe machen!", Eingabe(page, box, ""))
            Assert.False(CType(page.Controls(box), RichTextBox).ReadOnly)
            Assert.Equal("Richtig", Eingabe(page, box, antwort))
            Assert.True(CType(page.Controls(box), RichTextBox).ReadOnly)
            Assert.Equal({box}, Sichtbar(page))
            page.Close()

            page = Seite(name)
            Klick(page, "Aufgabe" & eintrag(0))
            Assert.Equal("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", Eingabe(page, box, "1"))
            Assert.Equal(antwort, page.Controls(box).Text)
            Assert.True(CType(page.Controls(box), RichTextBox).ReadOnly)
            Assert.Equal({eintrag(3), box}.OrderBy(Function(n) page.Controls.IndexOfKey(n)), Sichtbar(page))
            page.Close()
        Next
    End Sub

    ''' <summary>
    ''' Exercise 33 states the balances after 5 and 10 years; the capital that a learner derives from
    ''' them, K5² / K10 in whole euros, is the answer that Eintrag9 takes.
    ''' </summary>
    <Fact>
    Public Sub Aufgabe33TakesTheCapitalDerivedFromItsBalances()
        Dim page = Seite("Zins03")
        Klick(page, "Aufgabe33")
        Dim guthaben = Regex.Matches(page.Controls("Text7").Text, "(\d+,\d\d) €").Cast(Of Match)().
            Select(Function(m) Decimal.Parse(m.Groups(1).Value, New NumberFormatInfo With {.NumberDecimalSeparator = ","})).ToArray()
        Assert.Equal(2, guthaben.Length)
        Assert.Equal("Richtig", Eingabe(page, "Eintrag9", Math.Round(guthaben(0) * guthaben(0) / guthaben(1)).ToString()))
    End Sub

    ''' <summary>
    ''' LoesungN opens the PDF of exercise erste + N - 1. Mono 6.8 runs the address as a program
    ''' relative to the working directory, so a script at that path records the call.
    ''' </summary>
    <Theory>
    <InlineData("Zins01", "www.zinsblatt.example", 10, 9)>
    <InlineData("Zins02", "www.schulmaterial.example", 19, 8)>
    <InlineData("Zins03", "www.zins-uebungen.example", 27, 9)>
    <InlineData("Zins04", "www.lernmaterial.example", 36, 3)>
    Public Sub LoesungOpensTheExercisesPdf(name As String, host As String, erste As Integer, anzahl As Integer)
        Dim ordner = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Dim marke = Path.Combine(ordner, "aufgerufen")
        Directory.CreateDirectory(Path.Combine(ordner, "https:", host, "Zins"))
        For n = erste To erste + anzahl - 1
            File.WriteAllText(Path.Combine(ordner, "https:", host, "Zins", $"Zins_Aufgabe{n}.pdf"), $"#!/bin/sh{vbLf}printf '%s' ""$0"" > '{marke}'{vbLf}")
        Next
        Process.Start("chmod", $"-R +x '{ordner}'").WaitForExit()
        Dim bisher = Environment.CurrentDirectory
        Environment.CurrentDirectory = ordner
        Try
            Dim page = Seite(name)
            For n = 1 To anzahl
                File.Delete(marke)
                Klick(page, "Loesung" & n)
                Dim bis = Date.Now.AddSeconds(10)
                While Not File.Exists(marke) AndAlso Date.Now < bis
                    Threading.Thread.Sleep(20)
                End While
                Assert.EndsWith($"https://{host}/Zins/Zins_Aufgabe{erste + n - 1}.pdf", File.ReadAllText(marke))
            Next
        Finally
            Environment.CurrentDirectory = bisher
            Directory.Delete(ordner, True)
        End Try
    End Sub

    ''' <summary>
    ''' The repayment plan of exercise 37: 120 000 € at 5 % paid off by 9 629,11 € a year, with
    ''' the debt after year 12 left blank for Eintrag4.
    ''' </summary>
    <Fact>
    Public Sub Loesung4ShowsThePlanWithTheBlankForEintrag4()
        Dim zeilen = Seite("Zins04").Controls("Loesung4").Text.Split({vbCrLf}, StringSplitOptions.None)
        Dim format = New NumberFormatInfo With {.NumberDecimalSeparator = ",", .NumberGroupSeparator = " "}
        Assert.Equal(21, zeilen.Length)
        Assert.Equal({"Jahr", "Zinsen", "Tilgung", "Schuld am Jahresende"}, Regex.Split(zeilen(0), " {2,}"))
        Dim schuld = 120000D
        For jahr = 1 To 20
            Dim zinsen = Math.Round(schuld * 0.05D, 2, MidpointRounding.AwayFromZero)
            Dim spalten = {jahr, zinsen, 9629.11D - zinsen, schuld - 9629.11D + zinsen}.
                Select(Function(b, i) If(i = 0, b.ToString(), b.ToString("#,##0.00", format)))
            If jahr = 12 Then
                Assert.Equal(62234.99D, schuld - 9629.11D + zinsen)
                spalten = spalten.Take(3)
            End If
            Assert.Equal(spalten, Regex.Split(zeilen(jahr).Trim(), " {2,}"))
            schuld = schuld - 9629.11D + zinsen
        Next
        Assert.Equal(0D, schuld)
    End Sub
End Class
