' Presents three interest-calculation tasks (36 to 38) on one form. Each task button writes its
' question into Text1, Text2 or Text3, disables itself and reveals the next control: a solution
' link, or for task 37 the Eintrag4 input box. Eintrag4 checks the typed amount on Enter and, if
' it is wrong, fills in the answer and reveals its solution link. Label22 leaves the form by
' showing Zins0 and closing this one.
Imports System.Runtime.InteropServices
Public Class Zins04
    Dim p As Process
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    Dim fehlerStatus As Integer

    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)>
    Private Shared Function SetWindowPos(hWnd As IntPtr, hWndInsertAfter As IntPtr, X As Integer, Y As Integer, cx As Integer, cy As Integer, uFlags As UInteger) As Boolean
    End Function

    Private Sub Aufgabe36_Click(sender As Object, e As EventArgs) Handles Aufgabe36.Click

        Text1.Text = "Wie hoch muss ein Kapital gewesen sein, das nach 5 Jahren bei einem " & vbLf & "Zinssatz von 5 % auf 7657,67 € angewachsen ist?                                       "
        ' Disabling the button means the question is written only once, and the solution link
        ' below is the next step.
        Aufgabe36.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()


    End Sub

    Private Sub Aufgabe37_Click(sender As Object, e As EventArgs) Handles Aufgabe37.Click

        Text2.Text = "Zur Finanzierung eines Hauses sind 120 000 € nötig." & vbLf &
                     "Die Bank bietet einen Jahreszinssatz von 5 %. Der Kunde möchte den Kredit in 20 Jahren zurückzahlen." & vbLf & vbLf &
                     "a) Wie viel muss der Kunde pro Jahr bezahlen?   Ergebnis: 9 629,11 €" & vbLf & vbLf &
                     "b) Tragen Sie im Tilgungsplan den fehlenden Betrag auf 2 Stellen nach dem Komma gerundet ein."

        Aufgabe37.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
        ' fehlerStatus is reset here and in task 38, and set to 1 only when the Eintrag4 answer is
        ' wrong.
        fehlerStatus = 0

    End Sub

    Private Sub Aufgabe38_Click(sender As Object, e As EventArgs) Handles Aufgabe38.Click

        Text3.Text = "Eine Bausparkasse bietet ihren Kunden eine Geldanlage zu folgenden Zinskonditionen an:" & vbLf & "1. Jahr 2,25 %, 2. Jahr 2,5 %, 3. Jahr 2,75 %, 4. Jahr 3,25 %, 5. Jahr 4 %, 6. Jahr 5 %." & vbLf & vbLf & "a) Auf welchen Betrag ist " & _
            "ein Anfangskapital von 20 000 € nach 6 Jahren angewachsen?   " & vbLf & vbLf & "b) Ein Kunde hat nach 3 Jahren einen Betrag von 13 461,05 € auf seinem Konto. " & vbLf & "Wie viel Geld hat er angelegt?                                                                                             "

        Aufgabe38.Enabled = False
            Loesung3.Visible = True
            Loesung3.Focus()
            fehlerStatus = 0
    End Sub

    ''' <summary>
    ''' Makes Zins0 visible before closing, so the user goes back to it instead of ending up with no
    ''' open window.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Zins0.Visible = True
        Me.Close()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)

    End Sub

    Private Sub Eintrag4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress

        ' The check runs only on Enter (character 13). Other keys type into the box as usual.
        If e.KeyChar = Chr(13) Then
            ' This is an exact string comparison, so only "62234,99" counts as correct.
            ' "62234.99", "62 234,99" or added spaces go to the wrong-answer branch.
            If Eintrag4.Text = "62234,99" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "62234,99"
                Eintrag4.ReadOnly = True
                ' In this handler, Loesung2 is revealed only on the wrong-answer path.
                Loesung2.Visible = True
                Loesung2.Focus()
                fehlerStatus = 1
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Opens the worked solution for the task through the shell's default handler for the
        ' address.
        Process.Start("https://www.lernmaterial.example/Zins/Zins_Aufgabe36.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.lernmaterial.example/Zins/Zins_Aufgabe37.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.lernmaterial.example/Zins/Zins_Aufgabe38.pdf")
    End Sub
End Class
