<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linear010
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linear010))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Aufgabe73 = New System.Windows.Forms.Label()
        Me.Aufgabe72 = New System.Windows.Forms.Label()
        Me.Aufgabe71 = New System.Windows.Forms.Label()
        Me.Aufgabe70 = New System.Windows.Forms.Label()
        Me.Aufgabe69 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag6 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe73a = New System.Windows.Forms.Label()
        Me.Aufgabe73b = New System.Windows.Forms.Label()
        Me.Text5b = New System.Windows.Forms.Label()
        Me.Text5a = New System.Windows.Forms.Label()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Loesung5b = New System.Windows.Forms.Button()
        Me.SuspendLayout()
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
        Me.Label2.TabIndex = 1202
        Me.Label2.Text = "zurück"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(250, 330)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(514, 48)
        Me.Text3.TabIndex = 1211
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(252, 253)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(541, 64)
        Me.Text2.TabIndex = 1210
        Me.Text2.Text = resources.GetString("Text2.Text")
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(250, 391)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(498, 48)
        Me.Text4.TabIndex = 1209
        Me.Text4.Text = "Aus 58% igem und 84% igem Alkohol sollen 195 l mit 74% igem Alkohol " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "hergestellt werden.            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie viel Liter 58 % igen braucht man?                                    "
        '
        'Aufgabe73
        '
        Me.Aufgabe73.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe73.AutoSize = True
        Me.Aufgabe73.BackColor = System.Drawing.Color.White
        Me.Aufgabe73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe73.Location = New System.Drawing.Point(145, 455)
        Me.Aufgabe73.Name = "Aufgabe73"
        Me.Aufgabe73.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe73.TabIndex = 1208
        Me.Aufgabe73.Text = "Aufgabe 86"
        '
        'Aufgabe72
        '
        Me.Aufgabe72.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe72.AutoSize = True
        Me.Aufgabe72.BackColor = System.Drawing.Color.White
        Me.Aufgabe72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe72.Location = New System.Drawing.Point(145, 391)
        Me.Aufgabe72.Name = "Aufgabe72"
        Me.Aufgabe72.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe72.TabIndex = 1207
        Me.Aufgabe72.Text = "Aufgabe 85"
        '
        'Aufgabe71
        '
        Me.Aufgabe71.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe71.AutoSize = True
        Me.Aufgabe71.BackColor = System.Drawing.Color.White
        Me.Aufgabe71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe71.Location = New System.Drawing.Point(145, 329)
        Me.Aufgabe71.Name = "Aufgabe71"
        Me.Aufgabe71.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe71.TabIndex = 1206
        Me.Aufgabe71.Text = "Aufgabe 84"
        '
        'Aufgabe70
        '
        Me.Aufgabe70.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe70.AutoSize = True
        Me.Aufgabe70.BackColor = System.Drawing.Color.White
        Me.Aufgabe70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe70.Location = New System.Drawing.Point(145, 252)
        Me.Aufgabe70.Name = "Aufgabe70"
        Me.Aufgabe70.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe70.TabIndex = 1205
        Me.Aufgabe70.Text = "Aufgabe 83"
        '
        'Aufgabe69
        '
        Me.Aufgabe69.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe69.AutoSize = True
        Me.Aufgabe69.BackColor = System.Drawing.Color.White
        Me.Aufgabe69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe69.Location = New System.Drawing.Point(145, 191)
        Me.Aufgabe69.Name = "Aufgabe69"
        Me.Aufgabe69.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe69.TabIndex = 1204
        Me.Aufgabe69.Text = "Aufgabe 82"
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(250, 454)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(750, 35)
        Me.Text5.TabIndex = 1203
        Me.Text5.Text = "50 Liter Spiritus von 87 % sollen durch Wasserzusatz auf 80 % verdünnt " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "werden. Wie viel l Wasser braucht man dazu?                                                 "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(249, 192)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(472, 48)
        Me.Text1.TabIndex = 1212
        Me.Text1.Text = "Ein Trapez hat eine Fläche von 2000 cm² und eine Höhe von 80 cm. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die parallelen Seiten verhalten sich wie 3:5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie lang ist die kürzere parallele Seite in cm?    "
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(851, 558)
        Me.Eintrag8.MaxLength = 2
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag8.TabIndex = 1256
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag6
        '
        Me.Eintrag6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag6.Location = New System.Drawing.Point(823, 467)
        Me.Eintrag6.MaxLength = 5
        Me.Eintrag6.Multiline = False
        Me.Eintrag6.Name = "Eintrag6"
        Me.Eintrag6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag6.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag6.TabIndex = 1254
        Me.Eintrag6.Text = ""
        Me.Eintrag6.Visible = False
        Me.Eintrag6.WordWrap = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(892, 360)
        Me.Eintrag4.MaxLength = 3
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag4.TabIndex = 1250
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(777, 222)
        Me.Eintrag1.MaxLength = 5
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag1.TabIndex = 1245
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1063, 464)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1261
        Me.Loesung5.Text = "Lösung"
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
        Me.Loesung4.Location = New System.Drawing.Point(1063, 420)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1260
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
        Me.Loesung3.Location = New System.Drawing.Point(1063, 359)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1259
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
        Me.Loesung2.Location = New System.Drawing.Point(1063, 299)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1258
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
        Me.Loesung1.Location = New System.Drawing.Point(1063, 221)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1257
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Aufgabe73a
        '
        Me.Aufgabe73a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe73a.AutoSize = True
        Me.Aufgabe73a.BackColor = System.Drawing.Color.White
        Me.Aufgabe73a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe73a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe73a.Location = New System.Drawing.Point(145, 499)
        Me.Aufgabe73a.Name = "Aufgabe73a"
        Me.Aufgabe73a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe73a.TabIndex = 1262
        Me.Aufgabe73a.Text = "Aufgabe 87"
        '
        'Aufgabe73b
        '
        Me.Aufgabe73b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe73b.AutoSize = True
        Me.Aufgabe73b.BackColor = System.Drawing.Color.White
        Me.Aufgabe73b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe73b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe73b.Location = New System.Drawing.Point(145, 544)
        Me.Aufgabe73b.Name = "Aufgabe73b"
        Me.Aufgabe73b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe73b.TabIndex = 1263
        Me.Aufgabe73b.Text = "Aufgabe 88"
        '
        'Text5b
        '
        Me.Text5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5b.Location = New System.Drawing.Point(252, 544)
        Me.Text5b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5b.Name = "Text5b"
        Me.Text5b.Size = New System.Drawing.Size(750, 35)
        Me.Text5b.TabIndex = 1264
        Me.Text5b.Text = "50 Liter Spiritus zu 80 % werden mit 70 Liter zu 85 % gemischt. Wie viel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "prozentig ist die Mischung?                                                                              "
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(252, 499)
        Me.Text5a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.Size = New System.Drawing.Size(750, 35)
        Me.Text5a.TabIndex = 1265
        Me.Text5a.Text = "70 Liter Spiritus von 80 % sollen durch Wasserentzug auf 90% konzentriert" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "werden. Wie viel l Wasser muss man entziehen?                                             "
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(1063, 510)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 1266
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Loesung5b
        '
        Me.Loesung5b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5b.AutoSize = True
        Me.Loesung5b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5b.BackColor = System.Drawing.Color.White
        Me.Loesung5b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5b.Location = New System.Drawing.Point(1063, 556)
        Me.Loesung5b.Name = "Loesung5b"
        Me.Loesung5b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5b.TabIndex = 1267
        Me.Loesung5b.Text = "Lösung"
        Me.Loesung5b.UseVisualStyleBackColor = False
        Me.Loesung5b.Visible = False
        '
        'Linear010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung5b)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe73b)
        Me.Controls.Add(Me.Aufgabe73a)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag6)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Aufgabe73)
        Me.Controls.Add(Me.Aufgabe72)
        Me.Controls.Add(Me.Aufgabe71)
        Me.Controls.Add(Me.Aufgabe70)
        Me.Controls.Add(Me.Aufgabe69)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Text5a)
        Me.Controls.Add(Me.Text5b)
        Me.Name = "Linear010"
        Me.Text = "Lineare Gleichunge mit einer Variablen Inhalt Seite 10"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe73 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe72 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe71 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe70 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe69 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe73a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe73b As System.Windows.Forms.Label
    Friend WithEvents Text5b As System.Windows.Forms.Label
    Friend WithEvents Text5a As System.Windows.Forms.Label
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
    Friend WithEvents Loesung5b As System.Windows.Forms.Button
End Class
