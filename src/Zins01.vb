Imports System.Runtime.InteropServices

''' <summary>
''' Page of interest exercises 10 to 18. Clicking an exercise label fills in its text and shows
''' either an answer box (Eintrag) or a solution button (Loesung).
''' </summary>
Public Class Zins01
    ''' <summary>
    ''' Win32 call used only by Rechner_Click to keep the calculator window above other windows. It
    ''' returns False on failure, and with SetLastError the error code can be read afterwards
    ''' through Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(hWnd As IntPtr,
    hWndInsertAfter As IntPtr,
    X As Integer,
    Y As Integer,
    cx As Integer,
    cy As Integer,
    uFlags As UInteger) As Boolean
    End Function

    ''' <summary>
    ''' These flags tell SetWindowPos to ignore the size and position arguments, so passing zeros
    ''' changes only the window's Z-order.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    ''' <summary>
    ''' Holds the calculator process from the most recent Rechner_Click, and each call replaces it.
    ''' </summary>
    Private p As Process


    ''' <summary>
    ''' Each exercise label is disabled after its first click, so the text and controls are set up
    ''' only once.
    ''' </summary>
    Private Sub Aufgabe10_Click(sender As Object, e As EventArgs) Handles Aufgabe10.Click
        ' Exercise 10 has no answer box, only a solution button. By the figures in the text, offer
        ' A costs 675 + 190,50 = 865,50 €, B costs 540 + 390 = 930 € and C costs 416,50 + 484,50 =
        ' 901 €, so A is the cheapest.
        Text1.Text = "Ein Handwerksbetrieb braucht für ein Jahr einen Kredit über 18 000 €. Es liegen 3 Angebote vor:" & vbLf &
"A 15 000 € zu 4,5 %               3 000 € zu 6,35 %" & vbLf &
"B 12 000 € zu 4,5 %               6 000 € zu 6,5 %" & vbLf &
"C   8 500 € zu 4,9 %               9 500 € zu 5,1 %." & vbLf &
"Wie viel kostet das günstigste Angebot?                   "
        Aufgabe10.Enabled = False
        Loesung1.Visible = True
        ' Focus goes to the newly shown control, so the student can act on it straight away.
        Loesung1.Focus()
    End Sub

    Private Sub Aufgabe11_Click(sender As Object, e As EventArgs) Handles Aufgabe11.Click
        ' The spaces before "Ergebnis:" push it next to where Eintrag2 sits in the designer.
        ' Changing the wording moves it away from the box.
        Text2.Text = "Eine Verkäuferin kauft sich einen PC. Zwei Drittel des Kaufpreises von 1989 € hat sie gespart." & vbLf &
"Den Rest möchte sie für ein Jahr leihen." & vbLf &
"Ihr Freund bietet ihr eine vierteljährliche Rückzahlung von 180 € an." & vbLf &
"Ihr Chef will am Ende des Jahres den geliehenen Betrag plus 55 € zurückhaben." & vbLf &
"Wie hoch ist der Zinssatz des günstigeren Angebots?                                                Ergebnis:          %"
        ' Disabling the label keeps a second click from resetting the text or showing the box
        ' again.
        Aufgabe11.Enabled = False
        ' Exercises that check an answer show a box; the solution button appears only after a
        ' wrong answer.
        Eintrag2.Visible = True
        ' With focus in the box, the next Enter goes straight to Eintrag2_KeyPress.
        Eintrag2.Focus()
    End Sub

    ''' <summary>
    ''' Exercise 12 has no check. Worked with 12 months: 4800 × 5,5 % × 5 / 12 = 110 €.
    ''' </summary>
    Private Sub Aufgabe12_Click(sender As Object, e As EventArgs) Handles Aufgabe12.Click
        Text3.Text = "Ein Kunde leiht sich bei einer Bank 4800 € für 5 Monate zu einem Zinssatz von 5,5 %. " & vbLf &
"Wie viel Zinsen muss er bezahlen?                                                                                     "
        Aufgabe12.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub

    ''' <summary>
    ''' The answer typed here is checked by Eintrag4_KeyPress against "344,40".
    ''' </summary>
    Private Sub Aufgabe13_Click(sender As Object, e As EventArgs) Handles Aufgabe13.Click
        Text4.Text = "Eine Sparkasse verleiht 16 400 € für 70 Tage zu einem Zinssatz von 10,8 %." & vbLf &
"Wie hoch sind die Zinsen?                                                                                       Ergebnis:                  €"
        Aufgabe13.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
    End Sub

    ''' <summary>
    ''' With 30-day months, 2 months and 20 days is 80 days, so 7200 × 3,5 % × 80 / 360 = 56 €.
    ''' </summary>
    Private Sub Aufgabe14_Click(sender As Object, e As EventArgs) Handles Aufgabe14.Click
        Text5.Text = "Eine Bank verzinst ein Kapital von 7200 € mit 3,5 %." & vbLf &
"Wie viel Zinsen erhält man nach 2 Monaten und 20 Tagen?   "
        Aufgabe14.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub

    ''' <summary>
    ''' The answer typed here is checked by Eintrag6_KeyPress against "19,69".
    ''' </summary>
    Private Sub Aufgabe15_Click(sender As Object, e As EventArgs) Handles Aufgabe15.Click
        Text6.Text = "Wer ein Gehaltskonto bei einer Bank hat, darf dieses Konto auch überziehen, " & vbLf &
"er darf also mehr Geld abheben als auf dem Konto ist, allerdings muss er dafür Zinsen bezahlen." & vbLf &
"Wie viel muss ein Kunde bezahlen, wenn er sein Konto 15 Tage mit 3500 € überzieht" & vbLf &
"und die Bank 13,5 % Überziehungszinsen verlangt?                                                                          Ergebnis:               €"
        Aufgabe15.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
    End Sub

    ''' <summary>
    ''' Half a year at 8 % is 4 %, so the loan is 1600 / 0,04 = 40 000 €.
    ''' </summary>
    Private Sub Aufgabe16_Click(sender As Object, e As EventArgs) Handles Aufgabe16.Click
        Text7.Text = "Für ein Darlehen bezahlt ein Bankkunde bei einem Zinssatz von 8 % im Halbjahr 1600 € Zinsen." & vbLf &
"Wie hoch ist das Darlehen?                                                                                                                 "
        Aufgabe16.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
    End Sub

    ''' <summary>
    ''' The answer typed here is checked by Eintrag8_KeyPress against "80".
    ''' </summary>
    Private Sub Aufgabe17_Click(sender As Object, e As EventArgs) Handles Aufgabe17.Click
        Text8.Text = "Eine Bank gewährt für ein Guthaben von 4125 € einen Zinssatz von 6%." & vbLf &
"Als der Kunde das Geld abhebt, bekommt er 55 € Zinsen." & vbLf &
"Wie viel Tage war das Geld angelegt?                                              Ergebnis:         Tage"
        Aufgabe17.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
    End Sub

    ''' <summary>
    ''' Solved for the rate: 12,50 × 100 × 360 / (2400 × 15) = 12,5 %.
    ''' </summary>
    Private Sub Aufgabe18_Click(sender As Object, e As EventArgs) Handles Aufgabe18.Click
        Text9.Text = "Ein Bankkunde hat sein Konto 15 Tage lang um 2400 € überzogen." & vbLf &
"Die Bank verlangt für diesen Zeitraum 12,50 € Zinsen." & vbLf &
"Wie hoch ist der Zinssatz?                                                   "
        Aufgabe18.Enabled = False
        Loesung9.Visible = True
        Loesung9.Focus()
    End Sub

    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        ' The next page is shown before this one closes.
        Zins02.Visible = True
        Close()
    End Sub

    ''' <summary>
    ''' Goes back to the Zins0 page the same way Label22 moves forward.
    ''' </summary>
    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Zins0.Visible = True
        Close()
    End Sub

    ''' <summary>
    ''' Starts the calculator and pins it on top so it stays visible beside the exercises.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        ' Waiting until the calculator is idle gives it time to create its main window, so
        ' MainWindowHandle is set before it is used.
        p.WaitForInputIdle()
        ' New IntPtr(-1) is the Win32 HWND_TOPMOST value, which places the window above all
        ' non-topmost windows.
        SetWindowPos(p.MainWindowHandle,
                     New IntPtr(-1),
                     0, 0, 0, 0,
                     SWP_NOMOVE Or SWP_NOSIZE)
    End Sub


    Private Sub Eintrag2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter triggers the check. The text is compared as an exact string, so "8.3", "8,30"
        ' or added spaces count as wrong.
        If (e.KeyChar = Chr(13)) Then
            ' 1989 / 3 = 663 € is borrowed. The boss charges 55 / 663 ≈ 8,3 %. The friend charges
            ' 4 × 180 − 663 = 57 €, which is about 8,6 %. MaxLength 3 just fits "8,3".
            If Eintrag2.Text = "8,3" Then
                MsgBox("Richtig")
                ' ReadOnly stops further edits, but the handler does not check it, so pressing
                ' Enter again shows "Richtig" again.
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = "" Then
                ' An empty box stays editable, so the student can still type an answer.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' A wrong answer is replaced by the expected one and locked, and the solution
                ' button is offered.
                Eintrag2.Text = "8,3"
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same Enter-only, exact-string check as Eintrag2_KeyPress, for exercise 13.
    ''' </summary>
    Private Sub Eintrag4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag4.KeyPress
        If (e.KeyChar = Chr(13)) Then
            ' 16 400 × 10,8 % × 70 / 360 = 344,40. The 360-day year is required here; with 365
            ' days the result would be 339,68.
            If Eintrag4.Text = "344,40" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The expected text is written in full, so the box then holds the exact string the
                ' check compares against.
                Eintrag4.Text = "344,40"
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same check for exercise 15. An unrounded "19,6875" counts as wrong.
    ''' </summary>
    Private Sub Eintrag6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag6.KeyPress
        If (e.KeyChar = Chr(13)) Then
            ' 3500 × 13,5 % × 15 / 360 = 19,6875, rounded to 19,69.
            If Eintrag6.Text = "19,69" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            ElseIf Eintrag6.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "19,69"
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub


    ''' <summary>
    ''' Same check for exercise 17. The answer is a whole number of days, so there is no decimal
    ''' comma to match.
    ''' </summary>
    Private Sub Eintrag8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If (e.KeyChar = Chr(13)) Then
            ' Days = 55 × 100 × 360 / (4125 × 6) = 80. MaxLength 2 allows at most two digits.
            If Eintrag8.Text = "80" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "80"
                Eintrag8.ReadOnly = True
                Loesung8.Visible = True
                Loesung8.Focus()
            End If
        End If
    End Sub



    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' The address is passed to the shell, so the PDF opens in whatever program handles the
        ' link.
        Process.Start("https://www.zinsblatt.example/Zins/Zins_Aufgabe10.pdf")
    End Sub

    ''' <summary>
    ''' Each solution button n opens the PDF for exercise n + 9. Here Loesung2 opens the PDF for
    ''' exercise 11.
    ''' </summary>
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.zinsblatt.example/Zins/Zins_Aufgabe11.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.zinsblatt.example/Zins/Zins_Aufgabe12.pdf")
    End Sub

    ''' <summary>
    ''' Loesung4 opens only after a wrong answer in Eintrag4, as do Loesung2, Loesung6 and Loesung8.
    ''' </summary>
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.zinsblatt.example/Zins/Zins_Aufgabe13.pdf")
    End Sub

    ''' <summary>
    ''' Loesung5 opens straight from its exercise label, as do Loesung1, Loesung3, Loesung7 and
    ''' Loesung9.
    ''' </summary>
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.zinsblatt.example/Zins/Zins_Aufgabe14.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.zinsblatt.example/Zins/Zins_Aufgabe15.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.zinsblatt.example/Zins/Zins_Aufgabe16.pdf")
    End Sub

    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Process.Start("https://www.zinsblatt.example/Zins/Zins_Aufgabe17.pdf")
    End Sub

    ''' <summary>
    ''' The last exercise on this page is 18. Label22 moves on to the next page, Zins02.
    ''' </summary>
    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        Process.Start("https://www.zinsblatt.example/Zins/Zins_Aufgabe18.pdf")
    End Sub


End Class
