''' <summary>
''' Presents nine interest-calculation exercises, numbered 27 to 35, on one form. Each exercise
''' button writes its task text into its own text control, disables itself so the text is set only
''' once, and then reveals either an answer box or a solution control. Pressing Enter in an answer
''' box compares its text with one fixed string. A wrong entry is replaced by the correct value and
''' locked, and the paired solution control is revealed. Solution controls open a per-exercise
''' document through the shell, and two labels switch to other forms.
''' </summary>
Public Class Zins03
    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click so that its main window handle can be
    ''' read after the start.
    ''' </summary>
    Dim rechnerProzess As Process
    ''' <summary>
    ''' These are SetWindowPos flags: 1 keeps the current size and 2 keeps the current position.
    ''' Combined with Or they give 3, so the call changes only the z-order and the zero coordinates
    ''' and sizes it passes are ignored.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2
    Dim fehler As Integer

    ''' <summary>
    ''' Win32 SetWindowPos. The handles are declared as IntPtr so they match the platform's pointer
    ''' width.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" ( _
      ByVal hWnd As IntPtr, _
      ByVal hWndInsertAfter As IntPtr, _
      ByVal X As Integer, _
      ByVal Y As Integer, _
      ByVal cx As Integer, _
      ByVal cy As Integer, _
      ByVal uFlags As UInt32 _
      ) As Boolean

    ''' <summary>
    ''' The answer box is shown and focused right away, so the learner can type without clicking
    ''' into it first.
    ''' </summary>
    Private Sub Aufgabe27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe27.Click
        Text1.Text = "Ein Bankkunde braucht für die Dauer eines Jahres 20 000 €. Die Bank macht ihm 2 Angebote:" & Chr(10) & _
               "Entweder 96 % Auszahlung bei 6 % Zinsen oder 98 % Auszahlung bei 7,5 %." & Chr(10) & _
               "Wie hoch sind die Kosten für das günstigere Angebot?                                                                     Ergebnis:               €"
        ' Disabling the button stops a later click from rewriting the text or moving the focus
        ' again.
        Aufgabe27.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub

    ''' <summary>
    ''' Exercise 28 has no answer box. Its solution control is revealed as soon as the task appears.
    ''' </summary>
    Private Sub Aufgabe28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe28.Click
        Text2.Text = "Wie viel Jahre muss man 3 000 € verleihen, um bei einem Zinssatz von 5,25 %" & Chr(10) & _
    "und jährlicher Zinsauszahlung mehr als 372,50 € zu erhalten?                                 "
        Aufgabe28.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub

    Private Sub Aufgabe29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe29.Click
        ' Part b already carries its result in the text, so Eintrag3 checks only part a.
        Text3.Text = "a) Auf welchen Betrag sind 10 000 € nach 3 Jahren bei einem Zinssatz von 4 % mit Zinseszins angewachsen?   Ergebnis:                       €" & Chr(10) & _
            Chr(10) & _
            "b) Wie hoch sind die Zinsen insgesamt, bei jährlicher Abhebung?   Ergebnis: 1 200 €"
        Aufgabe29.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        fehler = 0
    End Sub

    ''' <summary>
    ''' Like exercise 28, this one skips answer checking and reveals Loesung4 directly.
    ''' </summary>
    Private Sub Aufgabe30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe30.Click
        Text4.Text = "Zu Beginn eines Jahres eröffnet ein Kunde ein Konto und bezahlt 2750 € ein." & Chr(10) & _
             "Die Bank gewährt ihm einen Zinssatz von 5 %." & Chr(10) & _
             "Wie hoch ist das Guthaben nach 4 Jahren, wenn er jedes Jahr zum Jahresende 100 € abhebt?   "
        Aufgabe30.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    Private Sub Aufgabe31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe31.Click
        ' Answered in Eintrag6, whose wrong-answer path reveals Loesung5 rather than a control
        ' numbered 6.
        Text5.Text = "Nach Abschluss eines Sparvertrages zahlt ein Auszubildender 600 € ein." & Chr(10) & _
             "Auf welchen Betrag ist sein Guthaben nach 5 Jahren angewachsen, wenn der Zinssatz " & Chr(10) & _
             "5 % beträgt und er in der Zwischenzeit kein Geld abhebt?                                                    Ergebnis:                  €"
        Aufgabe31.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
    End Sub
    Private Sub Aufgabe32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe32.Click
        ' Both parts of this task are covered only by the solution control. No typed answer is
        ' checked.
        Text6.Text = "Eine Bank verzinst ein Guthaben von 10 000 € 3 Jahre lang mit 4,5 %. Danach senkt sie den Zinssatz auf 3,7 %." & Chr(10) & _
            Chr(10) & _
            "a) Wie hoch ist das Guthaben nach 6 Jahren bei Zinseszins?   " & Chr(10) & _
            Chr(10) & _
            "b) Wie hoch hätte ein gleichbleibender Zinssatz sein müssen, um auf den gleichen Endbetrag zu kommen?   "
        Aufgabe32.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
        fehler = 0

    End Sub
    Private Sub Aufgabe33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe33.Click
        ' Part b's result is printed in the text, so Eintrag9 checks only the starting capital
        ' from part a.
        Text7.Text = "Ein Sparer hat vor 5 Jahren ein Anfangskapital eingezahlt, das mittlerweile bei festem Zinssatz und Zinseszins auf 2600,74 € angewachsen ist." & Chr(10) & _
            "In weiteren 5 Jahren beträgt das Guthaben 3088,52 €." & Chr(10) & _
            Chr(10) & _
            "a) Welchen Betrag hat der Sparer angelegt?    Ergebnis:            €" & Chr(10) & _
            Chr(10) & _
            "b) Nach wie viel Jahren hat sich das Anfangskapital mehr als verdoppelt?   Ergebnis: 20,15 Jahre"
        Aufgabe33.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
        fehler = 0
    End Sub
    Private Sub Aufgabe34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe34.Click
        ' Another task without an answer box. Loesung8 is revealed straight away.
        Text8.Text = "Zwei Angebote liegen vor:" & Chr(10) & _
            "Bank 1: 1. Jahr 3 %, 2. Jahr 3,5 %, 3. Jahr 4 %." & Chr(10) & _
            "Bank 2: 5 % Zinsen bei 3 jähriger Festlegung." & Chr(10) & _
            "Ab welcher Kapitaleinlage beträgt der Unterschied 260 €, wenn das Geld nach 3 Jahren abgehoben wird?   "
        Aufgabe34.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub
    Private Sub Aufgabe35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe35.Click
        ' The expected rate is entered as a bare number without the percent sign, which the task
        ' text already shows.
        Text9.Text = "Jemand will 3456 € so anlegen, dass er nach 9 Jahren 4900 € hat." & Chr(10) & _
            "Wie hoch muss der Zinssatz sein?                                                        Ergebnis:               %"
        Aufgabe35.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' Zins0 is made visible first, and then this form closes.
        Zins0.Visible = True
        Me.Close()
    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        Zins04.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts the system calculator and pins its window above other windows.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        rechnerProzess = Process.Start("calc.exe")
        ' Waits until the new process is idle and ready for input, so that its main window exists
        ' before its handle is read.
        rechnerProzess.WaitForInputIdle()
        ' An insert-after handle of -1 (HWND_TOPMOST) moves the window into the topmost band, so
        ' it stays above this form.
        SetWindowPos(rechnerProzess.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub

    Private Sub Eintrag1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Only Enter (character 13) starts a check. Every other key types normally.
        If e.KeyChar = Chr(13) Then
            ' The comparison is an exact string match. 1900 equals 2 % of 20 000 plus 7,5 % of 20
            ' 000 (400 + 1500), against 800 + 1200 = 2000 for the other offer.
            If Eintrag1.Text = "1900" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong answer is overwritten with the correct value and locked, and the
                ' solution is revealed. A correct answer reveals no solution control.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "1900"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            ' 10 000 × 1,04³ = 11 248,64. Only the comma form matches, so "11248.64" or added
            ' spaces count as wrong.
            If Eintrag3.Text = "11248,64" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "11248,64"
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
                ' Only the wrong-answer paths of Eintrag3 and Eintrag9 set this to 1. Opening
                ' exercises 29, 32 and 33 resets it to 0.
                fehler = 1
            End If
        End If
    End Sub
    Private Sub Eintrag6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = Chr(13) Then
            ' 600 × 1,05⁵ ≈ 765,769, which rounds to 765,77.
            If Eintrag6.Text = "765,77" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            ElseIf Eintrag6.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "765,77"
                Eintrag6.ReadOnly = True
                ' The answer box and the solution control are numbered differently here: Eintrag6
                ' pairs with Loesung5.
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The rate is the same over both five-year spans, so K0 / 2600,74 = 2600,74 / 3088,52,
            ' which gives K0 = 2600,74² / 3088,52 ≈ 2190.
            If Eintrag9.Text = "2190" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "2190"
                Eintrag9.ReadOnly = True
                ' Eintrag9 pairs with Loesung7, the control that opens exercise 33's document.
                Loesung7.Visible = True
                Loesung7.Focus()
                fehler = 1
            End If
        End If
    End Sub
    Private Sub Eintrag12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = Chr(13) Then
            ' (4900 / 3456)^(1/9) ≈ 1,0396, so the expected rate is 3,96 written with a comma.
            If Eintrag12.Text = "3,96" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
            ElseIf Eintrag12.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag12.Text = "3,96"
                Eintrag12.ReadOnly = True
                ' Eintrag12 pairs with Loesung9, the control for exercise 35.
                Loesung9.Visible = True
                Loesung9.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each solution handler passes a document address to Process.Start, which opens it with the
    ''' shell's default handler. LoesungN opens the document for exercise 26 + N, so Loesung1 opens
    ''' exercise 27's.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        Process.Start("https://www.zins-uebungen.example/Zins/Zins_Aufgabe27.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.zins-uebungen.example/Zins/Zins_Aufgabe28.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.zins-uebungen.example/Zins/Zins_Aufgabe29.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.zins-uebungen.example/Zins/Zins_Aufgabe30.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.zins-uebungen.example/Zins/Zins_Aufgabe31.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        ' Opens the document for exercise 32, whose task has two parts and no answer box.
        Process.Start("https://www.zins-uebungen.example/Zins/Zins_Aufgabe32.pdf")
    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        Process.Start("https://www.zins-uebungen.example/Zins/Zins_Aufgabe33.pdf")
    End Sub
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        Process.Start("https://www.zins-uebungen.example/Zins/Zins_Aufgabe34.pdf")
    End Sub
    Private Sub Loesung9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9.Click
        ' Opens the document for exercise 35, the interest-rate task checked by Eintrag12.
        Process.Start("https://www.zins-uebungen.example/Zins/Zins_Aufgabe35.pdf")
    End Sub
End Class
