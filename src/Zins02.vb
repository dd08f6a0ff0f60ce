' Drives a form of interest exercises 19 to 26. Each Aufgabe button writes its task into a text
' box and disables itself. It then shows and focuses either an answer box (tasks 19, 21, 23, 25)
' or, for tasks 20, 22, 24 and 26, a solution button straight away. An answer box checks its text
' against a fixed string when Enter is pressed. A non-empty wrong answer is replaced by the right
' one and reveals that task's solution button, which, like the others, opens a solution PDF
' through the shell. Two labels switch to other forms and close this one.
Imports System.Runtime.InteropServices

Public Class Zins02

    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click, so its main window handle can be read
    ''' once start-up has finished.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Win32 SetWindowPos. With SetLastError set, the failure code can be read through
    ''' Marshal.GetLastWin32Error after a False return.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function
    ''' <summary>
    ''' With NOSIZE the window keeps its width and height, and with NOMOVE it keeps its position, so
    ''' together they change only the z-order.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H0001
    Public Const SWP_NOMOVE As Integer = &H0002
    ''' <summary>
    ''' Set to 0 when tasks 20, 21, 23 and 24 are opened, and to 1 when the answer to task 23 is
    ''' corrected.
    ''' </summary>
    Dim fehlerStatus As Integer


    Private Sub Aufgabe19_Click(sender As Object, e As EventArgs) Handles Aufgabe19.Click
        ' The expected answer 3000 follows from Ko = 3326,15 / 1,035³ = 3326,15 / 1,108717875 =
        ' 3000.
        Text1.Text = "Nach 3 Jahren ist ein Kapital bei einem Zinssatz von 3,5 % auf 3326,15 € angewachsen." & vbLf &
            "Wie hoch war das Anfangskapital Ko?                                                                                      Ergebnis:             €"

        ' Disabling the button stops a second click from rewriting the task; the answer box
        ' becomes usable only from this point.
        Aufgabe19.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()

    End Sub
    Private Sub Aufgabe20_Click(sender As Object, e As EventArgs) Handles Aufgabe20.Click
        Text2.Text = "Für ihre neugeborene Tochter legen deren Eltern 5000 € zu einem Zinssatz von 6,5 % an." & vbLf &
            "Die Auszahlung erfolgt nach 18 Jahren mit Zinseszinsen." & vbLf &
            "a) Welchen Betrag bekommt das Mädchen nach 18 Jahren?    " & vbLf & vbLf &
            "b) Nach welcher Zeit hat sich das Kapital verdoppelt?   "

        Aufgabe20.Enabled = False

        ' Task 20 has no answer box, so its solution button appears at once instead of after a
        ' wrong entry.
        Loesung2.Visible = True

        Loesung2.Focus()
        fehlerStatus = 0
    End Sub

    Private Sub Aufgabe21_Click(sender As Object, e As EventArgs) Handles Aufgabe21.Click
        Text3.Text = "Für ihr Enkelkind legen die Großeltern 1000 € zu 6 % an." & vbLf &
            "a) Nach wie viel Jahren hat sich der Betrag verdoppelt, wenn das Enkelkind keine Zinsen abhebt?   Ergebnis:            Jahre" & vbLf & vbLf &
            "b) Nach wie viel Jahren hätte sich ein Kapital von 10 000 € bei 6 % verdoppelt?   Ergebnis: 11,9 Jahre"

        Aufgabe21.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
        fehlerStatus = 0
    End Sub

    Private Sub Aufgabe22_Click(sender As Object, e As EventArgs) Handles Aufgabe22.Click
        Text4.Text = "Ein Lottogewinn von 1 000 000 € wird für 2 Jahre angelegt. Es liegen 3 Angebote vor:" & vbLf &
            "a) 1. Jahr Zinssatz 4 %, im 2. Jahr 6 %" & vbLf &
            "b) 1. Jahr 3 %, im 2. Jahr 7 %" & vbLf &
            "c) 1. Jahr 5 %, im 2. Jahr 5 %." & vbLf & "Wie hoch ist der maximal zu erzielende Betrag?    "

        Aufgabe22.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    Private Sub Aufgabe23_Click(sender As Object, e As EventArgs) Handles Aufgabe23.Click
        Text5.Text = "Ein Mädchen hat seine Ersparnisse für 1 Jahr fest angelegt. Es erhält am Ende des Jahres 100 € Zinsen." & vbLf &
            "Wie viel Zinsen hätte es bekommen, " & vbLf &
            "a) bei doppelt so hohen Ersparnissen und doppelt so hohem Zinssatz?   Ergebnis:          €" & vbLf & vbLf &
            "b) bei doppelt so hohen Ersparnissen und halb so hohem Zinssatz?   Ergebnis: 100 €" & vbLf & vbLf &
            "c) für die Hälfte der Ersparnisse und halb so hohem Zinssatz?  Ergebnis: 25 €"

        Aufgabe23.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
        fehlerStatus = 0
    End Sub

    Private Sub Aufgabe24_Click(sender As Object, e As EventArgs) Handles Aufgabe24.Click
        Text6.Text = "Für ein Bauvorhaben gibt eine Bank ein Darlehen von 80 000 € zu einem Zinssatz von 4,5 %." & vbLf &
            "a) Wie hoch ist der Jahreszins ohne Tilgung?   " & vbLf & vbLf &
            "b) Wie viel muss der Kunde insgesamt zurückzahlen, wenn er jährlich 10% der Darlehenssumme tilgt?   "

        ' As with task 20, nothing is checked in code here and the solution button is offered
        ' directly.
        Aufgabe24.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
        fehlerStatus = 0
    End Sub

    Private Sub Aufgabe25_Click(sender As Object, e As EventArgs) Handles Aufgabe25.Click
        Text7.Text = "Zwei Freunde legen bei verschiedenen Banken den gleichen Betrag Ko an." & vbLf &
            "Der eine erhält 4 %, der andere 4,5 %.Nach einem Jahr hat der eine 2,30 € mehr auf seinem Konto." & vbLf &
            "Welchen Betrag haben sie angelegt?                                                                                                        Ergebnis:            €"
        Aufgabe25.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()
    End Sub
    Private Sub Aufgabe26_Click(sender As Object, e As EventArgs) Handles Aufgabe26.Click
        Text8.Text = "Eine Bank bietet ein Darlehen von 10 000 € zu 7,5 % Zinsen an. " & vbLf &
            "Das Darlehen muss nach einem Jahr mit einer Bearbeitungsgebühr von 300 € " & vbLf &
            "zurückgezahlt werden. Eine andere verlangt 9,5 % ohne Bearbeitungsgebühr." & vbLf &
            "Wie teuer ist das günstigere Angebot?                                                                 "

        Aufgabe26.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub

    ''' <summary>
    ''' Zins0 is shown before this form closes.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Zins0.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Works like Label22_Click but moves on to Zins03 instead of Zins0.
    ''' </summary>
    Private Sub Label12_Click(sender As Object, e As EventArgs) Handles Label12.Click
        Zins03.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts the Windows calculator and keeps it above all other windows. WaitForInputIdle waits
    ''' until the process has a message loop, so that MainWindowHandle refers to a created window.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()
        ' The handle -1 passed as hWndInsertAfter is HWND_TOPMOST; because both flags are set, the
        ' zero position and size arguments are ignored.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1),
             0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub

    Private Sub Eintrag1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Only Enter (carriage return, code 13) starts the check; every other key is typed into
        ' the box as usual.
        If e.KeyChar = Convert.ToChar(13) Then
            ' The comparison is an exact string match, so variants such as "3000,00" or a trailing
            ' space count as wrong and get overwritten.
            If Eintrag1.Text = "3000" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True

            Else
                ' An empty box only gets a prompt and stays editable, so the learner can still
                ' type an answer.
                If Eintrag1.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")

                    ' Writing the answer and locking the box closes the task; the solution button
                    ' for task 19 appears only on this wrong-answer path.
                    Eintrag1.Text = "3000"
                    Eintrag1.ReadOnly = True
                    Loesung1.Visible = True
                    Loesung1.Focus()
                End If
            End If
        End If
    End Sub
    Private Sub Eintrag4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            ' Doubling time at 6 %: ln 2 / ln 1,06 ≈ 11,9 years. MaxLength 4 fits this answer.
            If Eintrag4.Text = "11,9" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True

            Else
                If Eintrag4.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")

                    Eintrag4.Text = "11,9"
                    Eintrag4.ReadOnly = True
                    ' Loesung3 opens the task 21 solution; the numbers of the solution buttons do
                    ' not match those of the answer boxes.
                    Loesung3.Visible = True
                    Loesung3.Focus()
                End If
            End If
        End If
    End Sub
    Private Sub Eintrag7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            ' Interest is capital times rate, so doubling both multiplies the 100 € by 2 · 2 = 4,
            ' giving 400.
            If Eintrag7.Text = "400" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True

            Else
                If Eintrag7.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")

                    Eintrag7.Text = "400"
                    Eintrag7.ReadOnly = True
                    Loesung5.Visible = True
                    Loesung5.Focus()
                    fehlerStatus = 1
                End If
            End If
        End If
    End Sub
    Private Sub Eintrag12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            ' The rate difference 4,5 % − 4 % = 0,5 % of Ko equals 2,30 €, so Ko = 2,30 / 0,005 =
            ' 460.
            If Eintrag12.Text = "460" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True

            Else
                If Eintrag12.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")

                    Eintrag12.Text = "460"
                    Eintrag12.ReadOnly = True
                    ' Loesung7 opens the task 25 solution and is shown only after a corrected
                    ' answer.
                    Loesung7.Visible = True
                    Loesung7.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the task 19 solution PDF. Passing a web address to Process.Start lets the shell hand
    ''' it to the default handler.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        Process.Start("https://www.schulmaterial.example/Zins/Zins_Aufgabe19.pdf")

    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.schulmaterial.example/Zins/Zins_Aufgabe20.pdf")

    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.schulmaterial.example/Zins/Zins_Aufgabe21.pdf")

    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.schulmaterial.example/Zins/Zins_Aufgabe22.pdf")

    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.schulmaterial.example/Zins/Zins_Aufgabe23.pdf")

    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.schulmaterial.example/Zins/Zins_Aufgabe24.pdf")

    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.schulmaterial.example/Zins/Zins_Aufgabe25.pdf")

    End Sub

    ''' <summary>
    ''' Loesung8 is already visible once task 26 is opened, because that task has no answer box.
    ''' </summary>
    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        Process.Start("https://www.schulmaterial.example/Zins/Zins_Aufgabe26.pdf")

    End Sub
End Class
