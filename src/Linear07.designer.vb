<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linear07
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linear07))
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Aufgabe50 = New System.Windows.Forms.Label()
        Me.Aufgabe49 = New System.Windows.Forms.Label()
        Me.Aufgabe48 = New System.Windows.Forms.Label()
        Me.Aufgabe47 = New System.Windows.Forms.Label()
        Me.Aufgabe46 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Eintrag11 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag9 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag7 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Aufgabe46a = New System.Windows.Forms.Label()
        Me.Aufgabe46b = New System.Windows.Forms.Label()
        Me.Text1b = New System.Windows.Forms.Label()
        Me.Text1a = New System.Windows.Forms.Label()
        Me.Loesung1a = New System.Windows.Forms.Button()
        Me.Loesung1b = New System.Windows.Forms.Button()
        Me.Aufgabe47a = New System.Windows.Forms.Label()
        Me.Text2a = New System.Windows.Forms.Label()
        Me.Loesung2a = New System.Windows.Forms.Button()
        Me.Aufgabe48a = New System.Windows.Forms.Label()
        Me.Text3a = New System.Windows.Forms.Label()
        Me.Loesung3a = New System.Windows.Forms.Button()
        Me.Aufgabe49a = New System.Windows.Forms.Label()
        Me.Text4a = New System.Windows.Forms.Label()
        Me.Loesung4a = New System.Windows.Forms.Button()
        Me.Aufgabe50a = New System.Windows.Forms.Label()
        Me.Text5a = New System.Windows.Forms.Label()
        Me.Loesung5a = New System.Windows.Forms.Button()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(293, 248)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(650, 100)
        Me.Text2.TabIndex = 330
        Me.Text2.Text = resources.GetString("Text2.Text")
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(293, 131)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(650, 20)
        Me.Text1.TabIndex = 329
        Me.Text1.Text = "Welche Zahl muss man zu 87,3 addieren, damit man 102,4 erhält?            "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(293, 474)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(700, 35)
        Me.Text4.TabIndex = 317
        Me.Text4.Text = "Die Summe dreier Zahlen beträgt 40. Die zweite Zahl ist um 3 größer als die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "erste, die dritte ist um 8 kleiner als die erste. Bestimmen Sie die erste Zahl.       "
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(293, 382)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(700, 35)
        Me.Text3.TabIndex = 314
        Me.Text3.Text = "Vermehrt man das Dreifache einer Zahl um 4,2, so erhält man ebensoviel wie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bei der Verminderung des Vierfachen der Zahl um 0,2. Bestimmen Sie die Zahl.  "
        '
        'Aufgabe50
        '
        Me.Aufgabe50.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe50.AutoSize = True
        Me.Aufgabe50.BackColor = System.Drawing.Color.White
        Me.Aufgabe50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe50.Location = New System.Drawing.Point(193, 563)
        Me.Aufgabe50.Name = "Aufgabe50"
        Me.Aufgabe50.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe50.TabIndex = 300
        Me.Aufgabe50.Text = "Aufgabe 61"
        '
        'Aufgabe49
        '
        Me.Aufgabe49.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe49.AutoSize = True
        Me.Aufgabe49.BackColor = System.Drawing.Color.White
        Me.Aufgabe49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe49.Location = New System.Drawing.Point(194, 473)
        Me.Aufgabe49.Name = "Aufgabe49"
        Me.Aufgabe49.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe49.TabIndex = 299
        Me.Aufgabe49.Text = "Aufgabe 59"
        '
        'Aufgabe48
        '
        Me.Aufgabe48.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe48.AutoSize = True
        Me.Aufgabe48.BackColor = System.Drawing.Color.White
        Me.Aufgabe48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe48.Location = New System.Drawing.Point(193, 381)
        Me.Aufgabe48.Name = "Aufgabe48"
        Me.Aufgabe48.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe48.TabIndex = 298
        Me.Aufgabe48.Text = "Aufgabe 57"
        '
        'Aufgabe47
        '
        Me.Aufgabe47.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe47.AutoSize = True
        Me.Aufgabe47.BackColor = System.Drawing.Color.White
        Me.Aufgabe47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe47.Location = New System.Drawing.Point(193, 265)
        Me.Aufgabe47.Name = "Aufgabe47"
        Me.Aufgabe47.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe47.TabIndex = 297
        Me.Aufgabe47.Text = "Aufgabe 55"
        '
        'Aufgabe46
        '
        Me.Aufgabe46.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe46.AutoSize = True
        Me.Aufgabe46.BackColor = System.Drawing.Color.White
        Me.Aufgabe46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe46.Location = New System.Drawing.Point(193, 131)
        Me.Aufgabe46.Name = "Aufgabe46"
        Me.Aufgabe46.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe46.TabIndex = 295
        Me.Aufgabe46.Text = "Aufgabe 52"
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
        Me.Label2.TabIndex = 1191
        Me.Label2.Text = "zurück"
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
        Me.Label22.TabIndex = 1190
        Me.Label22.Text = "mehr ..."
        '
        'Eintrag11
        '
        Me.Eintrag11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag11.Location = New System.Drawing.Point(879, 626)
        Me.Eintrag11.MaxLength = 4
        Me.Eintrag11.Multiline = False
        Me.Eintrag11.Name = "Eintrag11"
        Me.Eintrag11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag11.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag11.TabIndex = 1211
        Me.Eintrag11.Text = ""
        Me.Eintrag11.Visible = False
        Me.Eintrag11.WordWrap = False
        '
        'Eintrag9
        '
        Me.Eintrag9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag9.Location = New System.Drawing.Point(968, 535)
        Me.Eintrag9.MaxLength = 2
        Me.Eintrag9.Multiline = False
        Me.Eintrag9.Name = "Eintrag9"
        Me.Eintrag9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag9.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag9.TabIndex = 1205
        Me.Eintrag9.Text = ""
        Me.Eintrag9.Visible = False
        Me.Eintrag9.WordWrap = False
        '
        'Eintrag7
        '
        Me.Eintrag7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag7.Location = New System.Drawing.Point(960, 441)
        Me.Eintrag7.MaxLength = 2
        Me.Eintrag7.Multiline = False
        Me.Eintrag7.Name = "Eintrag7"
        Me.Eintrag7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag7.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag7.TabIndex = 1203
        Me.Eintrag7.Text = ""
        Me.Eintrag7.Visible = False
        Me.Eintrag7.WordWrap = False
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(944, 347)
        Me.Eintrag5.MaxLength = 2
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(24, 20)
        Me.Eintrag5.TabIndex = 1200
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(928, 214)
        Me.Eintrag3.MaxLength = 5
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag3.TabIndex = 1196
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(928, 128)
        Me.Eintrag1.MaxLength = 4
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag1.TabIndex = 1193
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
        Me.Loesung5.Location = New System.Drawing.Point(1015, 574)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1234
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
        Me.Loesung4.Location = New System.Drawing.Point(1015, 485)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1233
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
        Me.Loesung3.Location = New System.Drawing.Point(1015, 393)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1232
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
        Me.Loesung2.Location = New System.Drawing.Point(1015, 307)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1231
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
        Me.Loesung1.Location = New System.Drawing.Point(1015, 126)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1230
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Aufgabe46a
        '
        Me.Aufgabe46a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe46a.AutoSize = True
        Me.Aufgabe46a.BackColor = System.Drawing.Color.White
        Me.Aufgabe46a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe46a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe46a.Location = New System.Drawing.Point(194, 174)
        Me.Aufgabe46a.Name = "Aufgabe46a"
        Me.Aufgabe46a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe46a.TabIndex = 1235
        Me.Aufgabe46a.Text = "Aufgabe 53"
        '
        'Aufgabe46b
        '
        Me.Aufgabe46b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe46b.AutoSize = True
        Me.Aufgabe46b.BackColor = System.Drawing.Color.White
        Me.Aufgabe46b.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe46b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe46b.Location = New System.Drawing.Point(193, 218)
        Me.Aufgabe46b.Name = "Aufgabe46b"
        Me.Aufgabe46b.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe46b.TabIndex = 1236
        Me.Aufgabe46b.Text = "Aufgabe 54"
        '
        'Text1b
        '
        Me.Text1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1b.Location = New System.Drawing.Point(293, 218)
        Me.Text1b.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1b.Name = "Text1b"
        Me.Text1b.Size = New System.Drawing.Size(650, 20)
        Me.Text1b.TabIndex = 1237
        Me.Text1b.Text = "Welche Zahl muss mit 9,7 multipliziert werden, damit man 652,325 erhält? "
        '
        'Text1a
        '
        Me.Text1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1a.Location = New System.Drawing.Point(293, 161)
        Me.Text1a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1a.Name = "Text1a"
        Me.Text1a.Size = New System.Drawing.Size(650, 50)
        Me.Text1a.TabIndex = 1238
        Me.Text1a.Text = resources.GetString("Text1a.Text")
        '
        'Loesung1a
        '
        Me.Loesung1a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1a.AutoSize = True
        Me.Loesung1a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1a.BackColor = System.Drawing.Color.White
        Me.Loesung1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1a.Location = New System.Drawing.Point(1015, 176)
        Me.Loesung1a.Name = "Loesung1a"
        Me.Loesung1a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1a.TabIndex = 1239
        Me.Loesung1a.Text = "Lösung"
        Me.Loesung1a.UseVisualStyleBackColor = False
        Me.Loesung1a.Visible = False
        '
        'Loesung1b
        '
        Me.Loesung1b.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung1b.AutoSize = True
        Me.Loesung1b.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung1b.BackColor = System.Drawing.Color.White
        Me.Loesung1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung1b.Location = New System.Drawing.Point(1015, 218)
        Me.Loesung1b.Name = "Loesung1b"
        Me.Loesung1b.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1b.TabIndex = 1240
        Me.Loesung1b.Text = "Lösung"
        Me.Loesung1b.UseVisualStyleBackColor = False
        Me.Loesung1b.Visible = False
        '
        'Aufgabe47a
        '
        Me.Aufgabe47a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe47a.AutoSize = True
        Me.Aufgabe47a.BackColor = System.Drawing.Color.White
        Me.Aufgabe47a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe47a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe47a.Location = New System.Drawing.Point(193, 348)
        Me.Aufgabe47a.Name = "Aufgabe47a"
        Me.Aufgabe47a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe47a.TabIndex = 1241
        Me.Aufgabe47a.Text = "Aufgabe 56"
        '
        'Text2a
        '
        Me.Text2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2a.Location = New System.Drawing.Point(293, 348)
        Me.Text2a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2a.Name = "Text2a"
        Me.Text2a.Size = New System.Drawing.Size(650, 20)
        Me.Text2a.TabIndex = 1242
        Me.Text2a.Text = "Der dritte Teil vom Zwanzigfachen einer Zahl ist 500. Bestimmen Sie die Zahl."
        '
        'Loesung2a
        '
        Me.Loesung2a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung2a.AutoSize = True
        Me.Loesung2a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung2a.BackColor = System.Drawing.Color.White
        Me.Loesung2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung2a.Location = New System.Drawing.Point(1015, 344)
        Me.Loesung2a.Name = "Loesung2a"
        Me.Loesung2a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2a.TabIndex = 1243
        Me.Loesung2a.Text = "Lösung"
        Me.Loesung2a.UseVisualStyleBackColor = False
        Me.Loesung2a.Visible = False
        '
        'Aufgabe48a
        '
        Me.Aufgabe48a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe48a.AutoSize = True
        Me.Aufgabe48a.BackColor = System.Drawing.Color.White
        Me.Aufgabe48a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe48a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe48a.Location = New System.Drawing.Point(194, 428)
        Me.Aufgabe48a.Name = "Aufgabe48a"
        Me.Aufgabe48a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe48a.TabIndex = 1244
        Me.Aufgabe48a.Text = "Aufgabe 58"
        '
        'Text3a
        '
        Me.Text3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3a.Location = New System.Drawing.Point(293, 428)
        Me.Text3a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3a.Name = "Text3a"
        Me.Text3a.Size = New System.Drawing.Size(700, 35)
        Me.Text3a.TabIndex = 1245
        Me.Text3a.Text = "Eine Zahl, die man verdoppelt und sie dann um 13 vermindert, ist genauso  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "groß, wie das Fünffache dieser Zahl, vermindert um 55. Bestimmen Sie die Zahl "
        '
        'Loesung3a
        '
        Me.Loesung3a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung3a.AutoSize = True
        Me.Loesung3a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung3a.BackColor = System.Drawing.Color.White
        Me.Loesung3a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung3a.Location = New System.Drawing.Point(1015, 438)
        Me.Loesung3a.Name = "Loesung3a"
        Me.Loesung3a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3a.TabIndex = 1246
        Me.Loesung3a.Text = "Lösung"
        Me.Loesung3a.UseVisualStyleBackColor = False
        Me.Loesung3a.Visible = False
        '
        'Aufgabe49a
        '
        Me.Aufgabe49a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe49a.AutoSize = True
        Me.Aufgabe49a.BackColor = System.Drawing.Color.White
        Me.Aufgabe49a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe49a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe49a.Location = New System.Drawing.Point(194, 521)
        Me.Aufgabe49a.Name = "Aufgabe49a"
        Me.Aufgabe49a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe49a.TabIndex = 1247
        Me.Aufgabe49a.Text = "Aufgabe 60"
        '
        'Text4a
        '
        Me.Text4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4a.Location = New System.Drawing.Point(293, 520)
        Me.Text4a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4a.Name = "Text4a"
        Me.Text4a.Size = New System.Drawing.Size(700, 35)
        Me.Text4a.TabIndex = 1248
        Me.Text4a.Text = "Die Summe dreier aufeinanderfolgender Zahlen beträgt 45. Bestimmen Sie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "die dritte Zahl.                                                                                                    "
        '
        'Loesung4a
        '
        Me.Loesung4a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4a.AutoSize = True
        Me.Loesung4a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4a.BackColor = System.Drawing.Color.White
        Me.Loesung4a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4a.Location = New System.Drawing.Point(1015, 532)
        Me.Loesung4a.Name = "Loesung4a"
        Me.Loesung4a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4a.TabIndex = 1249
        Me.Loesung4a.Text = "Lösung"
        Me.Loesung4a.UseVisualStyleBackColor = False
        Me.Loesung4a.Visible = False
        '
        'Aufgabe50a
        '
        Me.Aufgabe50a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe50a.AutoSize = True
        Me.Aufgabe50a.BackColor = System.Drawing.Color.White
        Me.Aufgabe50a.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe50a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe50a.Location = New System.Drawing.Point(193, 611)
        Me.Aufgabe50a.Name = "Aufgabe50a"
        Me.Aufgabe50a.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe50a.TabIndex = 1250
        Me.Aufgabe50a.Text = "Aufgabe 62"
        '
        'Text5a
        '
        Me.Text5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5a.Location = New System.Drawing.Point(293, 611)
        Me.Text5a.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5a.Name = "Text5a"
        Me.Text5a.Size = New System.Drawing.Size(700, 35)
        Me.Text5a.TabIndex = 1251
        Me.Text5a.Text = "Ein Rechteck hat einen Umfang von 36 cm, und die eine Seite ist 3 cm länger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "als die andere. Wie lang ist die längere Seite in cm?         "
        '
        'Loesung5a
        '
        Me.Loesung5a.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5a.AutoSize = True
        Me.Loesung5a.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5a.BackColor = System.Drawing.Color.White
        Me.Loesung5a.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5a.Location = New System.Drawing.Point(1015, 621)
        Me.Loesung5a.Name = "Loesung5a"
        Me.Loesung5a.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5a.TabIndex = 1252
        Me.Loesung5a.Text = "Lösung"
        Me.Loesung5a.UseVisualStyleBackColor = False
        Me.Loesung5a.Visible = False
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(293, 563)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(750, 35)
        Me.Text5.TabIndex = 318
        Me.Text5.Text = "Zwei Strecken sind zusammen 24 cm lang. Die eine ist doppelt so lang wie die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "andere. Wie lang ist die kürzere Strecke in cm?                                        "
        '
        'Linear07
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung5a)
        Me.Controls.Add(Me.Aufgabe50a)
        Me.Controls.Add(Me.Loesung4a)
        Me.Controls.Add(Me.Aufgabe49a)
        Me.Controls.Add(Me.Loesung3a)
        Me.Controls.Add(Me.Aufgabe48a)
        Me.Controls.Add(Me.Loesung2a)
        Me.Controls.Add(Me.Aufgabe47a)
        Me.Controls.Add(Me.Loesung1b)
        Me.Controls.Add(Me.Loesung1a)
        Me.Controls.Add(Me.Aufgabe46b)
        Me.Controls.Add(Me.Aufgabe46a)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Eintrag11)
        Me.Controls.Add(Me.Eintrag9)
        Me.Controls.Add(Me.Eintrag7)
        Me.Controls.Add(Me.Eintrag5)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Aufgabe50)
        Me.Controls.Add(Me.Aufgabe49)
        Me.Controls.Add(Me.Aufgabe48)
        Me.Controls.Add(Me.Aufgabe47)
        Me.Controls.Add(Me.Aufgabe46)
        Me.Controls.Add(Me.Text1a)
        Me.Controls.Add(Me.Text1b)
        Me.Controls.Add(Me.Text2a)
        Me.Controls.Add(Me.Text3a)
        Me.Controls.Add(Me.Text4a)
        Me.Controls.Add(Me.Text5a)
        Me.Name = "Linear07"
        Me.Text = "Lineare Gleichungen mit einer Variablen Inhalt Seite 7"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe50 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe49 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe48 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe47 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe46 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Eintrag11 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag9 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag7 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Aufgabe46a As System.Windows.Forms.Label
    Friend WithEvents Aufgabe46b As System.Windows.Forms.Label
    Friend WithEvents Text1b As System.Windows.Forms.Label
    Friend WithEvents Text1a As System.Windows.Forms.Label
    Friend WithEvents Loesung1a As System.Windows.Forms.Button
    Friend WithEvents Loesung1b As System.Windows.Forms.Button
    Friend WithEvents Aufgabe47a As System.Windows.Forms.Label
    Friend WithEvents Text2a As System.Windows.Forms.Label
    Friend WithEvents Loesung2a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe48a As System.Windows.Forms.Label
    Friend WithEvents Text3a As System.Windows.Forms.Label
    Friend WithEvents Loesung3a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe49a As System.Windows.Forms.Label
    Friend WithEvents Text4a As System.Windows.Forms.Label
    Friend WithEvents Loesung4a As System.Windows.Forms.Button
    Friend WithEvents Aufgabe50a As System.Windows.Forms.Label
    Friend WithEvents Text5a As System.Windows.Forms.Label
    Friend WithEvents Loesung5a As System.Windows.Forms.Button
    Friend WithEvents Text5 As System.Windows.Forms.Label
End Class
