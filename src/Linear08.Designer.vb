<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linear08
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linear08))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Aufgabe58 = New System.Windows.Forms.Label()
        Me.Aufgabe57 = New System.Windows.Forms.Label()
        Me.Aufgabe56 = New System.Windows.Forms.Label()
        Me.Aufgabe55 = New System.Windows.Forms.Label()
        Me.Aufgabe54 = New System.Windows.Forms.Label()
        Me.Aufgabe53 = New System.Windows.Forms.Label()
        Me.Aufgabe52 = New System.Windows.Forms.Label()
        Me.Aufgabe51 = New System.Windows.Forms.Label()
        Me.Eintrag13 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag11 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag8 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag4 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag2 = New System.Windows.Forms.RichTextBox()
        Me.Text9 = New System.Windows.Forms.Label()
        Me.Aufgabe59 = New System.Windows.Forms.Label()
        Me.Text10 = New System.Windows.Forms.Label()
        Me.Aufgabe60 = New System.Windows.Forms.Label()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Loesung10 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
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
        Me.Label2.TabIndex = 1195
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
        Me.Label22.TabIndex = 1194
        Me.Label22.Text = "mehr ..."
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(241, 545)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(551, 48)
        Me.Text8.TabIndex = 1211
        Me.Text8.Text = resources.GetString("Text8.Text")
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(242, 381)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(567, 80)
        Me.Text6.TabIndex = 1210
        Me.Text6.Text = resources.GetString("Text6.Text")
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(242, 309)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(577, 64)
        Me.Text5.TabIndex = 1209
        Me.Text5.Text = resources.GetString("Text5.Text")
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(241, 154)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(543, 48)
        Me.Text3.TabIndex = 1208
        Me.Text3.Text = resources.GetString("Text3.Text")
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(241, 116)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(519, 32)
        Me.Text2.TabIndex = 1207
        Me.Text2.Text = "A hat 447 €. B hat 521 €. Wie viel € muss A an B abgeben, damit der 10 mal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "soviel wie A hat?                                                                                                "
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(241, 71)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(531, 32)
        Me.Text1.TabIndex = 1206
        Me.Text1.Text = "In einem Betrieb sind 14 Auszubildende. Es sind 2,5 mal soviel Mädchen wie" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Jungen. Wie viel Jungen sind es?                                                                      "
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(242, 211)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(503, 80)
        Me.Text4.TabIndex = 1205
        Me.Text4.Text = resources.GetString("Text4.Text")
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(242, 471)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(615, 64)
        Me.Text7.TabIndex = 1204
        Me.Text7.Text = resources.GetString("Text7.Text")
        '
        'Aufgabe58
        '
        Me.Aufgabe58.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe58.AutoSize = True
        Me.Aufgabe58.BackColor = System.Drawing.Color.White
        Me.Aufgabe58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe58.Location = New System.Drawing.Point(137, 545)
        Me.Aufgabe58.Name = "Aufgabe58"
        Me.Aufgabe58.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe58.TabIndex = 1203
        Me.Aufgabe58.Text = "Aufgabe 70"
        '
        'Aufgabe57
        '
        Me.Aufgabe57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe57.AutoSize = True
        Me.Aufgabe57.BackColor = System.Drawing.Color.White
        Me.Aufgabe57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe57.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe57.Location = New System.Drawing.Point(137, 471)
        Me.Aufgabe57.Name = "Aufgabe57"
        Me.Aufgabe57.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe57.TabIndex = 1202
        Me.Aufgabe57.Text = "Aufgabe 69"
        '
        'Aufgabe56
        '
        Me.Aufgabe56.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe56.AutoSize = True
        Me.Aufgabe56.BackColor = System.Drawing.Color.White
        Me.Aufgabe56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe56.Location = New System.Drawing.Point(137, 380)
        Me.Aufgabe56.Name = "Aufgabe56"
        Me.Aufgabe56.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe56.TabIndex = 1201
        Me.Aufgabe56.Text = "Aufgabe 68"
        '
        'Aufgabe55
        '
        Me.Aufgabe55.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe55.AutoSize = True
        Me.Aufgabe55.BackColor = System.Drawing.Color.White
        Me.Aufgabe55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe55.Location = New System.Drawing.Point(137, 309)
        Me.Aufgabe55.Name = "Aufgabe55"
        Me.Aufgabe55.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe55.TabIndex = 1200
        Me.Aufgabe55.Text = "Aufgabe 67"
        '
        'Aufgabe54
        '
        Me.Aufgabe54.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe54.AutoSize = True
        Me.Aufgabe54.BackColor = System.Drawing.Color.White
        Me.Aufgabe54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe54.Location = New System.Drawing.Point(137, 211)
        Me.Aufgabe54.Name = "Aufgabe54"
        Me.Aufgabe54.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe54.TabIndex = 1199
        Me.Aufgabe54.Text = "Aufgabe 66"
        '
        'Aufgabe53
        '
        Me.Aufgabe53.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe53.AutoSize = True
        Me.Aufgabe53.BackColor = System.Drawing.Color.White
        Me.Aufgabe53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe53.Location = New System.Drawing.Point(137, 154)
        Me.Aufgabe53.Name = "Aufgabe53"
        Me.Aufgabe53.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe53.TabIndex = 1198
        Me.Aufgabe53.Text = "Aufgabe 65"
        '
        'Aufgabe52
        '
        Me.Aufgabe52.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe52.AutoSize = True
        Me.Aufgabe52.BackColor = System.Drawing.Color.White
        Me.Aufgabe52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe52.Location = New System.Drawing.Point(137, 116)
        Me.Aufgabe52.Name = "Aufgabe52"
        Me.Aufgabe52.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe52.TabIndex = 1197
        Me.Aufgabe52.Text = "Aufgabe 64"
        '
        'Aufgabe51
        '
        Me.Aufgabe51.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe51.AutoSize = True
        Me.Aufgabe51.BackColor = System.Drawing.Color.White
        Me.Aufgabe51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe51.Location = New System.Drawing.Point(137, 71)
        Me.Aufgabe51.Name = "Aufgabe51"
        Me.Aufgabe51.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe51.TabIndex = 1196
        Me.Aufgabe51.Text = "Aufgabe 63"
        '
        'Eintrag13
        '
        Me.Eintrag13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag13.Location = New System.Drawing.Point(888, 676)
        Me.Eintrag13.MaxLength = 1
        Me.Eintrag13.Multiline = False
        Me.Eintrag13.Name = "Eintrag13"
        Me.Eintrag13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag13.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag13.TabIndex = 1233
        Me.Eintrag13.Text = ""
        Me.Eintrag13.Visible = False
        Me.Eintrag13.WordWrap = False
        '
        'Eintrag11
        '
        Me.Eintrag11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag11.Location = New System.Drawing.Point(903, 575)
        Me.Eintrag11.MaxLength = 4
        Me.Eintrag11.Multiline = False
        Me.Eintrag11.Name = "Eintrag11"
        Me.Eintrag11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag11.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag11.TabIndex = 1231
        Me.Eintrag11.Text = ""
        Me.Eintrag11.Visible = False
        Me.Eintrag11.WordWrap = False
        '
        'Eintrag8
        '
        Me.Eintrag8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag8.Location = New System.Drawing.Point(974, 443)
        Me.Eintrag8.MaxLength = 4
        Me.Eintrag8.Multiline = False
        Me.Eintrag8.Name = "Eintrag8"
        Me.Eintrag8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag8.Size = New System.Drawing.Size(40, 20)
        Me.Eintrag8.TabIndex = 1224
        Me.Eintrag8.Text = ""
        Me.Eintrag8.Visible = False
        Me.Eintrag8.WordWrap = False
        '
        'Eintrag4
        '
        Me.Eintrag4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag4.Location = New System.Drawing.Point(889, 241)
        Me.Eintrag4.MaxLength = 5
        Me.Eintrag4.Multiline = False
        Me.Eintrag4.Name = "Eintrag4"
        Me.Eintrag4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag4.Size = New System.Drawing.Size(50, 20)
        Me.Eintrag4.TabIndex = 1218
        Me.Eintrag4.Text = ""
        Me.Eintrag4.Visible = False
        Me.Eintrag4.WordWrap = False
        '
        'Eintrag2
        '
        Me.Eintrag2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag2.Location = New System.Drawing.Point(821, 131)
        Me.Eintrag2.MaxLength = 3
        Me.Eintrag2.Multiline = False
        Me.Eintrag2.Name = "Eintrag2"
        Me.Eintrag2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag2.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag2.TabIndex = 1214
        Me.Eintrag2.Text = ""
        Me.Eintrag2.Visible = False
        Me.Eintrag2.WordWrap = False
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.AutoSize = True
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(239, 612)
        Me.Text9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(530, 32)
        Me.Text9.TabIndex = 1236
        Me.Text9.Text = "Zwei Röhren füllen zusammen einen Behälter in 2 Stunden. Die erste braucht" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "alleine 5 Stunden. Wie viel Stunden braucht die zweite alleine?                       "
        '
        'Aufgabe59
        '
        Me.Aufgabe59.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe59.AutoSize = True
        Me.Aufgabe59.BackColor = System.Drawing.Color.White
        Me.Aufgabe59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe59.Location = New System.Drawing.Point(137, 612)
        Me.Aufgabe59.Name = "Aufgabe59"
        Me.Aufgabe59.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe59.TabIndex = 1235
        Me.Aufgabe59.Text = "Aufgabe 71"
        '
        'Text10
        '
        Me.Text10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text10.AutoSize = True
        Me.Text10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text10.Location = New System.Drawing.Point(241, 664)
        Me.Text10.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text10.Name = "Text10"
        Me.Text10.Size = New System.Drawing.Size(603, 32)
        Me.Text10.TabIndex = 1238
        Me.Text10.Text = "Ein Auto fährt von A nach B in 10 Stunden. Ein anderes von B nach A in   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "15 Stunden. Nach wie viel Stunden begegnen sie sich, wenn sie gleichzeitig abfahren? "
        '
        'Aufgabe60
        '
        Me.Aufgabe60.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe60.AutoSize = True
        Me.Aufgabe60.BackColor = System.Drawing.Color.White
        Me.Aufgabe60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe60.Location = New System.Drawing.Point(137, 664)
        Me.Aufgabe60.Name = "Aufgabe60"
        Me.Aufgabe60.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe60.TabIndex = 1237
        Me.Aufgabe60.Text = "Aufgabe 72"
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(1069, 440)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1248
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
        Me.Loesung7.Location = New System.Drawing.Point(1069, 516)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 1247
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
        Me.Loesung8.Location = New System.Drawing.Point(1069, 575)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 1246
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
        Me.Loesung9.Location = New System.Drawing.Point(1069, 626)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 1245
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Loesung10
        '
        Me.Loesung10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung10.AutoSize = True
        Me.Loesung10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung10.BackColor = System.Drawing.Color.White
        Me.Loesung10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung10.Location = New System.Drawing.Point(1069, 675)
        Me.Loesung10.Name = "Loesung10"
        Me.Loesung10.Size = New System.Drawing.Size(68, 26)
        Me.Loesung10.TabIndex = 1244
        Me.Loesung10.Text = "Lösung"
        Me.Loesung10.UseVisualStyleBackColor = False
        Me.Loesung10.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(1069, 355)
        Me.Loesung5.Name = "Loesung5"
        Me.Loesung5.Size = New System.Drawing.Size(68, 26)
        Me.Loesung5.TabIndex = 1243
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
        Me.Loesung4.Location = New System.Drawing.Point(1072, 273)
        Me.Loesung4.Name = "Loesung4"
        Me.Loesung4.Size = New System.Drawing.Size(68, 26)
        Me.Loesung4.TabIndex = 1242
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
        Me.Loesung3.Location = New System.Drawing.Point(1069, 185)
        Me.Loesung3.Name = "Loesung3"
        Me.Loesung3.Size = New System.Drawing.Size(68, 26)
        Me.Loesung3.TabIndex = 1241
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
        Me.Loesung2.Location = New System.Drawing.Point(1069, 131)
        Me.Loesung2.Name = "Loesung2"
        Me.Loesung2.Size = New System.Drawing.Size(68, 26)
        Me.Loesung2.TabIndex = 1240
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
        Me.Loesung1.Location = New System.Drawing.Point(1069, 84)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1239
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Linear08
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Loesung10)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Aufgabe60)
        Me.Controls.Add(Me.Aufgabe59)
        Me.Controls.Add(Me.Eintrag13)
        Me.Controls.Add(Me.Eintrag11)
        Me.Controls.Add(Me.Eintrag8)
        Me.Controls.Add(Me.Eintrag4)
        Me.Controls.Add(Me.Eintrag2)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Aufgabe58)
        Me.Controls.Add(Me.Aufgabe57)
        Me.Controls.Add(Me.Aufgabe56)
        Me.Controls.Add(Me.Aufgabe55)
        Me.Controls.Add(Me.Aufgabe54)
        Me.Controls.Add(Me.Aufgabe53)
        Me.Controls.Add(Me.Aufgabe52)
        Me.Controls.Add(Me.Aufgabe51)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text9)
        Me.Controls.Add(Me.Text10)
        Me.Name = "Linear08"
        Me.Text = "Lineare Gleichungen mit einer Variablen Inhalt Seite 8"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe58 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe57 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe56 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe55 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe54 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe53 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe52 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe51 As System.Windows.Forms.Label
    Friend WithEvents Eintrag13 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag11 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag8 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag4 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag2 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text9 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe59 As System.Windows.Forms.Label
    Friend WithEvents Text10 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe60 As System.Windows.Forms.Label
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Loesung10 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
End Class
