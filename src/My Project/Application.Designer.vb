Namespace My

    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            Me.EnableVisualStyles = True
            ' Each page shows the next one and then closes itself, so the program ends with the
            ' last open page, not with Zins0.
            Me.ShutDownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        ' Mono leaves out the captions of the bordered "Aufgabe NN" labels unless text is drawn with GDI+.
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering() As Boolean
            Get
                Return True
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Zinsrechnung_neu.Zins0
        End Sub
    End Class
End Namespace
