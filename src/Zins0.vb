''' <summary>
''' First page. Its "mehr ..." leads to Zins01, and every page's "zurück" returns here.
''' </summary>
Public Class Zins0

    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        ' The next page is shown before this one closes.
        Zins01.Visible = True
        Close()
    End Sub
End Class
