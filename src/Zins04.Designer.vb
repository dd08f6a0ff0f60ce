<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zins04
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zins04))
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe38 = New System.Windows.Forms.Label()
        Me.Aufgabe37 = New System.Windows.Forms.Label()
        Me.Aufgabe36 = New System.Windows.Forms.Label()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Loesung4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1070, 730)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 16)
        Me.Label22.TabIndex = 1159
        Me.Label22.Text = "zurück"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(227, 564)
        Me.Text3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(628, 112)
        Me.Text3.TabIndex = 1167
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(227, 143)
        Me.Text2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(712, 96)
        Me.Text2.TabIndex = 1166
        Me.Text2.Text = resources.GetString("Text2.Text")
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(227, 90)
        Me.Text1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(499, 32)
        Me.Text1.TabIndex = 1165
        Me.Text1.Text = "Wie hoch muss ein Kapital gewesen sein, das nach 5 Jahren bei einem " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Zinssatz " & _
    "von 5 % auf 7657,67 € angewachsen ist?                                       "
        '
        'Aufgabe38
        '
        Me.Aufgabe38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe38.AutoSize = True
        Me.Aufgabe38.BackColor = System.Drawing.Color.White
        Me.Aufgabe38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe38.Location = New System.Drawing.Point(102, 563)
        Me.Aufgabe38.Name = "Aufgabe38"
        Me.Aufgabe38.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe38.TabIndex = 1164
        Me.Aufgabe38.Text = "Aufgabe 38"
        '
        'Aufgabe37
        '
        Me.Aufgabe37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe37.AutoSize = True
        Me.Aufgabe37.BackColor = System.Drawing.Color.White
        Me.Aufgabe37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe37.Location = New System.Drawing.Point(102, 142)
        Me.Aufgabe37.Name = "Aufgabe37"
        Me.Aufgabe37.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe37.TabIndex = 1163
        Me.Aufgabe37.Text = "Aufgabe 37"
        '
        'Aufgabe36
        '
        Me.Aufgabe36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe36.AutoSize = True
        Me.Aufgabe36.BackColor = System.Drawing.Color.White
        Me.Aufgabe36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe36.Location = New System.Drawing.Point(102, 89)
        Me.Aufgabe36.Name = "Aufgabe36"
        Me.Aufgabe36.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe36.TabIndex = 1162
        Me.Aufgabe36.Text = "Aufgabe 36"
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(1110, 657)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1222
        Me.Loesung3.Text = "Lösung"
        Me.Loesung3.UseVisualStyleBackColor = False
        Me.Loesung3.Visible = False
        '
        'Loesung2
        '
        Me.Loesung2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2.AutoSize = True
        Me.Loesung2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2.BackColor = System.Drawing.Color.White
        Me.Loesung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2.Location = New System.Drawing.Point(1110, 516)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1221
        Me.Loesung2.Text = "Lösung"
        Me.Loesung2.UseVisualStyleBackColor = False
        Me.Loesung2.Visible = False
        '
        'Loesung1
        '
        Me.Loesung1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1.AutoSize = True
        Me.Loesung1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1.BackColor = System.Drawing.Color.White
        Me.Loesung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1.Location = New System.Drawing.Point(1110, 103)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1220
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(776, 336)
        Me.Eintrag4.MaxLength = 8
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(61, 20)
        Me.Eintrag4.TabIndex = 1229
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(227, 250)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(860, 297)
        Me.Loesung4.TabIndex = 1227
        Me.Loesung4.Text = resources.GetString("Loesung4.Text")
        '
        'Zins04
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe38)
        Me.Controls.Add(Me.Aufgabe37)
        Me.Controls.Add(Me.Aufgabe36)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Loesung4)
        Me.Name = "Zins04"
        Me.Text = "Inhalt Seite 5"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe38 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe37 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe36 As System.Windows.Forms.Label
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Eintrag4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung4 As System.Windows.Forms.Label
End Class
