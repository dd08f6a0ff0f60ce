<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Zins01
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Zins01))
        Me.Text8 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe17 = New System.Windows.Forms.Label()
        Me.Aufgabe16 = New System.Windows.Forms.Label()
        Me.Aufgabe15 = New System.Windows.Forms.Label()
        Me.Aufgabe14 = New System.Windows.Forms.Label()
        Me.Aufgabe13 = New System.Windows.Forms.Label()
        Me.Aufgabe12 = New System.Windows.Forms.Label()
        Me.Aufgabe11 = New System.Windows.Forms.Label()
        Me.Aufgabe10 = New System.Windows.Forms.Label()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag6 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text9 = New System.Windows.Forms.Label()
        Me.Aufgabe18 = New System.Windows.Forms.Label()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(267, 555)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(490, 48)
        Me.Text8.TabIndex = 1063
        Me.Text8.Text = resources.GetString("Text8.Text")
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(267, 506)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(658, 32)
        Me.Text7.TabIndex = 1062
        Me.Text7.Text = resources.GetString("Text7.Text")
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(267, 433)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(669, 64)
        Me.Text6.TabIndex = 1061
        Me.Text6.Text = resources.GetString("Text6.Text")
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(267, 385)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(420, 32)
        Me.Text5.TabIndex = 1060
        Me.Text5.Text = "Eine Bank verzinst ein Kapital von 7200 € mit 3,5 %." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel Zinsen erhält man nach 2 Monaten und 20 Tagen?   "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(267, 337)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(537, 32)
        Me.Text4.TabIndex = 1059
        Me.Text4.Text = "Eine Sparkasse verleiht 16 400 € für 70 Tage zu einem Zinssatz von 10,8 %." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie hoch sind die Zinsen?                                                                                       "
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(267, 289)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(587, 32)
        Me.Text3.TabIndex = 1058
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(267, 195)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(646, 80)
        Me.Text2.TabIndex = 1057
        Me.Text2.Text = resources.GetString("Text2.Text")
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(267, 95)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(662, 80)
        Me.Text1.TabIndex = 1056
        Me.Text1.Text = resources.GetString("Text1.Text")
        '
        'Aufgabe17
        '
        Me.Aufgabe17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe17.AutoSize = True
        Me.Aufgabe17.BackColor = System.Drawing.Color.White
        Me.Aufgabe17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe17.Location = New System.Drawing.Point(150, 555)
        Me.Aufgabe17.Name = "Aufgabe17"
        Me.Aufgabe17.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe17.TabIndex = 1055
        Me.Aufgabe17.Text = "Aufgabe 17"
        '
        'Aufgabe16
        '
        Me.Aufgabe16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe16.AutoSize = True
        Me.Aufgabe16.BackColor = System.Drawing.Color.White
        Me.Aufgabe16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe16.Location = New System.Drawing.Point(150, 505)
        Me.Aufgabe16.Name = "Aufgabe16"
        Me.Aufgabe16.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe16.TabIndex = 1054
        Me.Aufgabe16.Text = "Aufgabe 16"
        '
        'Aufgabe15
        '
        Me.Aufgabe15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe15.AutoSize = True
        Me.Aufgabe15.BackColor = System.Drawing.Color.White
        Me.Aufgabe15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe15.Location = New System.Drawing.Point(150, 433)
        Me.Aufgabe15.Name = "Aufgabe15"
        Me.Aufgabe15.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe15.TabIndex = 1053
        Me.Aufgabe15.Text = "Aufgabe 15"
        '
        'Aufgabe14
        '
        Me.Aufgabe14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe14.AutoSize = True
        Me.Aufgabe14.BackColor = System.Drawing.Color.White
        Me.Aufgabe14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe14.Location = New System.Drawing.Point(150, 384)
        Me.Aufgabe14.Name = "Aufgabe14"
        Me.Aufgabe14.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe14.TabIndex = 1052
        Me.Aufgabe14.Text = "Aufgabe 14"
        '
        'Aufgabe13
        '
        Me.Aufgabe13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe13.AutoSize = True
        Me.Aufgabe13.BackColor = System.Drawing.Color.White
        Me.Aufgabe13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe13.Location = New System.Drawing.Point(150, 337)
        Me.Aufgabe13.Name = "Aufgabe13"
        Me.Aufgabe13.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe13.TabIndex = 1051
        Me.Aufgabe13.Text = "Aufgabe 13"
        '
        'Aufgabe12
        '
        Me.Aufgabe12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe12.AutoSize = True
        Me.Aufgabe12.BackColor = System.Drawing.Color.White
        Me.Aufgabe12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe12.Location = New System.Drawing.Point(150, 287)
        Me.Aufgabe12.Name = "Aufgabe12"
        Me.Aufgabe12.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe12.TabIndex = 1050
        Me.Aufgabe12.Text = "Aufgabe 12"
        '
        'Aufgabe11
        '
        Me.Aufgabe11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe11.AutoSize = True
        Me.Aufgabe11.BackColor = System.Drawing.Color.White
        Me.Aufgabe11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe11.Location = New System.Drawing.Point(150, 194)
        Me.Aufgabe11.Name = "Aufgabe11"
        Me.Aufgabe11.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe11.TabIndex = 1049
        Me.Aufgabe11.Text = "Aufgabe 11"
        '
        'Aufgabe10
        '
        Me.Aufgabe10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe10.AutoSize = True
        Me.Aufgabe10.BackColor = System.Drawing.Color.White
        Me.Aufgabe10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe10.Location = New System.Drawing.Point(150, 94)
        Me.Aufgabe10.Name = "Aufgabe10"
        Me.Aufgabe10.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe10.TabIndex = 1048
        Me.Aufgabe10.Text = "Aufgabe 10"
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(792, 586)
        Me.Eintrag8.MaxLength = 2
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag8.TabIndex = 1146
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag6
        '
        Me.Eintrag6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag6.Location = New System.Drawing.Point(986, 480)
        Me.Eintrag6.MaxLength = 5
        Me.Eintrag6.Multiline = False
        Me.Eintrag6.Name = "Eintrag6"
        Me.Eintrag6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag6.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag6.TabIndex = 1144
        Me.Eintrag6.Text = ""
        Me.Eintrag6.Visible = False
        Me.Eintrag6.WordWrap = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(871, 353)
        Me.Eintrag4.MaxLength = 6
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(60, 20)
        Me.Eintrag4.TabIndex = 1140
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(899, 257)
        Me.Eintrag2.MaxLength = 3
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag2.TabIndex = 1136
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(1140, 730)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(58, 16)
        Me.Label22.TabIndex = 1153
        Me.Label22.Text = "mehr ..."
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1070, 730)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 1154
        Me.Label2.Text = "zurück"
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.AutoSize = True
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(267, 624)
        Me.Text9.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(460, 48)
        Me.Text9.TabIndex = 1156
        Me.Text9.Text = "Ein Bankkunde hat sein Konto 15 Tage lang um 2400 € überzogen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die Bank verlangt " &
    "für diesen Zeitraum 12,50 € Zinsen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie hoch ist der Zinssatz?       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Aufgabe18
        '
        Me.Aufgabe18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe18.AutoSize = True
        Me.Aufgabe18.BackColor = System.Drawing.Color.White
        Me.Aufgabe18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe18.Location = New System.Drawing.Point(150, 624)
        Me.Aufgabe18.Name = "Aufgabe18"
        Me.Aufgabe18.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe18.TabIndex = 1155
        Me.Aufgabe18.Text = "Aufgabe 18"
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1060, 479)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1229
        Me.Loesung6.Text = "Lösung"
        Me.Loesung6.UseVisualStyleBackColor = False
        Me.Loesung6.Visible = False
        '
        'Loesung7
        '
        Me.Loesung7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung7.AutoSize = True
        Me.Loesung7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung7.BackColor = System.Drawing.Color.White
        Me.Loesung7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung7.Location = New System.Drawing.Point(1060, 519)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 1228
        Me.Loesung7.Text = "Lösung"
        Me.Loesung7.UseVisualStyleBackColor = False
        Me.Loesung7.Visible = False
        '
        'Loesung8
        '
        Me.Loesung8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung8.AutoSize = True
        Me.Loesung8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung8.BackColor = System.Drawing.Color.White
        Me.Loesung8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung8.Location = New System.Drawing.Point(1060, 585)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 1227
        Me.Loesung8.Text = "Lösung"
        Me.Loesung8.UseVisualStyleBackColor = False
        Me.Loesung8.Visible = False
        '
        'Loesung9
        '
        Me.Loesung9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung9.AutoSize = True
        Me.Loesung9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung9.BackColor = System.Drawing.Color.White
        Me.Loesung9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung9.Location = New System.Drawing.Point(1060, 653)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 1226
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1060, 399)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1224
        Me.Loesung5.Text = "Lösung"
        Me.Loesung5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Loesung5.UseVisualStyleBackColor = False
        Me.Loesung5.Visible = False
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(1060, 352)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1223
        Me.Loesung4.Text = "Lösung"
        Me.Loesung4.UseVisualStyleBackColor = False
        Me.Loesung4.Visible = False
        '
        'Loesung3
        '
        Me.Loesung3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3.AutoSize = True
        Me.Loesung3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3.BackColor = System.Drawing.Color.White
        Me.Loesung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3.Location = New System.Drawing.Point(1060, 304)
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
        Me.Loesung2.Location = New System.Drawing.Point(1060, 256)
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
        Me.Loesung1.Location = New System.Drawing.Point(1060, 156)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1220
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Zins01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe18)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag6)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Eintrag2)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe17)
        Me.Controls.Add(Me.Aufgabe16)
        Me.Controls.Add(Me.Aufgabe15)
        Me.Controls.Add(Me.Aufgabe14)
        Me.Controls.Add(Me.Aufgabe13)
        Me.Controls.Add(Me.Aufgabe12)
        Me.Controls.Add(Me.Aufgabe11)
        Me.Controls.Add(Me.Aufgabe10)
        Me.Controls.Add(Me.Text9)
        Me.Name = "Zins01"
        Me.Text = "Inhalt Seite 2"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text8 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe17 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe16 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe15 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe14 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe13 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe12 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe11 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe10 As System.Windows.Forms.Label
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Text9 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe18 As System.Windows.Forms.Label
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
End Class
