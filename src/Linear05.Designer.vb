<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linear05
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Linear05))
        Me.Text7 = New System.Windows.Forms.Label()
        Me.Text6 = New System.Windows.Forms.Label()
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text5 = New System.Windows.Forms.Label()
        Me.Aufgabe39 = New System.Windows.Forms.Label()
        Me.Aufgabe38 = New System.Windows.Forms.Label()
        Me.Aufgabe37 = New System.Windows.Forms.Label()
        Me.Aufgabe36 = New System.Windows.Forms.Label()
        Me.Aufgabe35 = New System.Windows.Forms.Label()
        Me.Aufgabe34 = New System.Windows.Forms.Label()
        Me.Aufgabe33 = New System.Windows.Forms.Label()
        Me.Eintrag14 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag12 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag10 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag5 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag1 = New System.Windows.Forms.RichTextBox()
        Me.Text9 = New System.Windows.Forms.Label()
        Me.Text8 = New System.Windows.Forms.Label()
        Me.Aufgabe41 = New System.Windows.Forms.Label()
        Me.Aufgabe40 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Loesung6 = New System.Windows.Forms.Button()
        Me.Loesung7 = New System.Windows.Forms.Button()
        Me.Loesung8 = New System.Windows.Forms.Button()
        Me.Loesung9 = New System.Windows.Forms.Button()
        Me.Loesung5 = New System.Windows.Forms.Button()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Text7
        '
        Me.Text7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text7.AutoSize = True
        Me.Text7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text7.Location = New System.Drawing.Point(416, 507)
        Me.Text7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text7.Name = "Text7"
        Me.Text7.Size = New System.Drawing.Size(185, 48)
        Me.Text7.TabIndex = 355
        Me.Text7.Text = "  5x + 3          4x + 9 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "------------ - ------------ = 2     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  7x - 9           9 - 7x"
        '
        'Text6
        '
        Me.Text6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text6.AutoSize = True
        Me.Text6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text6.Location = New System.Drawing.Point(418, 440)
        Me.Text6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text6.Name = "Text6"
        Me.Text6.Size = New System.Drawing.Size(277, 48)
        Me.Text6.TabIndex = 354
        Me.Text6.Text = " 5x - 1      5x + 2       4x - 1       7x - 2   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--------- - ---------- - ---------- + ---------- = 1  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 2x - 1      4x" &
    " - 2       6x - 3        8x - 4"
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(416, 308)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(152, 48)
        Me.Text4.TabIndex = 353
        Me.Text4.Text = "  x + 4         x + 6 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---------- = ----------       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 7x + 1       7x + 6"
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(419, 241)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(148, 48)
        Me.Text3.TabIndex = 352
        Me.Text3.Text = " 1 + x      a                  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-------- = ---          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    " 1 - x       b"
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(418, 109)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(236, 48)
        Me.Text1.TabIndex = 351
        Me.Text1.Text = " 7       8      9      1        31 - 7x " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---- - ---- + ---- - --- =  -----------         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2x     3x  " &
    "   4x     3          6x"
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(419, 176)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(384, 48)
        Me.Text2.TabIndex = 350
        Me.Text2.Text = resources.GetString("Text2.Text")
        '
        'Text5
        '
        Me.Text5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text5.AutoSize = True
        Me.Text5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text5.Location = New System.Drawing.Point(419, 375)
        Me.Text5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text5.Name = "Text5"
        Me.Text5.Size = New System.Drawing.Size(123, 48)
        Me.Text5.TabIndex = 349
        Me.Text5.Text = "  a - bx       a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "----------- = ----      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  ax + b   " &
    "    b"
        '
        'Aufgabe39
        '
        Me.Aufgabe39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe39.AutoSize = True
        Me.Aufgabe39.BackColor = System.Drawing.Color.White
        Me.Aufgabe39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe39.Location = New System.Drawing.Point(314, 507)
        Me.Aufgabe39.Name = "Aufgabe39"
        Me.Aufgabe39.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe39.TabIndex = 348
        Me.Aufgabe39.Text = "Aufgabe 45"
        '
        'Aufgabe38
        '
        Me.Aufgabe38.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe38.AutoSize = True
        Me.Aufgabe38.BackColor = System.Drawing.Color.White
        Me.Aufgabe38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe38.Location = New System.Drawing.Point(314, 440)
        Me.Aufgabe38.Name = "Aufgabe38"
        Me.Aufgabe38.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe38.TabIndex = 347
        Me.Aufgabe38.Text = "Aufgabe 44"
        '
        'Aufgabe37
        '
        Me.Aufgabe37.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe37.AutoSize = True
        Me.Aufgabe37.BackColor = System.Drawing.Color.White
        Me.Aufgabe37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe37.Location = New System.Drawing.Point(314, 375)
        Me.Aufgabe37.Name = "Aufgabe37"
        Me.Aufgabe37.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe37.TabIndex = 346
        Me.Aufgabe37.Text = "Aufgabe 43"
        '
        'Aufgabe36
        '
        Me.Aufgabe36.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe36.AutoSize = True
        Me.Aufgabe36.BackColor = System.Drawing.Color.White
        Me.Aufgabe36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe36.Location = New System.Drawing.Point(314, 308)
        Me.Aufgabe36.Name = "Aufgabe36"
        Me.Aufgabe36.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe36.TabIndex = 345
        Me.Aufgabe36.Text = "Aufgabe 42"
        '
        'Aufgabe35
        '
        Me.Aufgabe35.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe35.AutoSize = True
        Me.Aufgabe35.BackColor = System.Drawing.Color.White
        Me.Aufgabe35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe35.Location = New System.Drawing.Point(314, 241)
        Me.Aufgabe35.Name = "Aufgabe35"
        Me.Aufgabe35.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe35.TabIndex = 344
        Me.Aufgabe35.Text = "Aufgabe 41"
        '
        'Aufgabe34
        '
        Me.Aufgabe34.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe34.AutoSize = True
        Me.Aufgabe34.BackColor = System.Drawing.Color.White
        Me.Aufgabe34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe34.Location = New System.Drawing.Point(314, 176)
        Me.Aufgabe34.Name = "Aufgabe34"
        Me.Aufgabe34.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe34.TabIndex = 343
        Me.Aufgabe34.Text = "Aufgabe 40"
        '
        'Aufgabe33
        '
        Me.Aufgabe33.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe33.AutoSize = True
        Me.Aufgabe33.BackColor = System.Drawing.Color.White
        Me.Aufgabe33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe33.Location = New System.Drawing.Point(314, 109)
        Me.Aufgabe33.Name = "Aufgabe33"
        Me.Aufgabe33.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe33.TabIndex = 342
        Me.Aufgabe33.Text = "Aufgabe 39"
        '
        'Eintrag14
        '
        Me.Eintrag14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag14.Location = New System.Drawing.Point(754, 664)
        Me.Eintrag14.MaxLength = 1
        Me.Eintrag14.Multiline = False
        Me.Eintrag14.Name = "Eintrag14"
        Me.Eintrag14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag14.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag14.TabIndex = 1181
        Me.Eintrag14.Text = ""
        Me.Eintrag14.Visible = False
        Me.Eintrag14.WordWrap = False
        '
        'Eintrag12
        '
        Me.Eintrag12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag12.Location = New System.Drawing.Point(645, 522)
        Me.Eintrag12.MaxLength = 1
        Me.Eintrag12.Multiline = False
        Me.Eintrag12.Name = "Eintrag12"
        Me.Eintrag12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag12.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag12.TabIndex = 1179
        Me.Eintrag12.Text = ""
        Me.Eintrag12.Visible = False
        Me.Eintrag12.WordWrap = False
        '
        'Eintrag10
        '
        Me.Eintrag10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag10.Location = New System.Drawing.Point(577, 390)
        Me.Eintrag10.MaxLength = 1
        Me.Eintrag10.Multiline = False
        Me.Eintrag10.Name = "Eintrag10"
        Me.Eintrag10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag10.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag10.TabIndex = 1173
        Me.Eintrag10.Text = ""
        Me.Eintrag10.Visible = False
        Me.Eintrag10.WordWrap = False
        '
        'Eintrag5
        '
        Me.Eintrag5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag5.Location = New System.Drawing.Point(558, 241)
        Me.Eintrag5.MaxLength = 3
        Me.Eintrag5.Multiline = False
        Me.Eintrag5.Name = "Eintrag5"
        Me.Eintrag5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag5.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag5.TabIndex = 1167
        Me.Eintrag5.Text = ""
        Me.Eintrag5.Visible = False
        Me.Eintrag5.WordWrap = False
        '
        'Eintrag1
        '
        Me.Eintrag1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag1.Location = New System.Drawing.Point(680, 122)
        Me.Eintrag1.MaxLength = 3
        Me.Eintrag1.Multiline = False
        Me.Eintrag1.Name = "Eintrag1"
        Me.Eintrag1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag1.Size = New System.Drawing.Size(30, 20)
        Me.Eintrag1.TabIndex = 1160
        Me.Eintrag1.Text = ""
        Me.Eintrag1.Visible = False
        Me.Eintrag1.WordWrap = False
        '
        'Text9
        '
        Me.Text9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text9.AutoSize = True
        Me.Text9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text9.Location = New System.Drawing.Point(418, 649)
        Me.Text9.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text9.Name = "Text9"
        Me.Text9.Size = New System.Drawing.Size(293, 48)
        Me.Text9.TabIndex = 1187
        Me.Text9.Text = " x + 3     2x + 5        x - 5          4x - 3  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-------- - ---------- - ----------- + ---------- = 0      " & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & " x + 1       x + 2       3x + 3        3x + 6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Text8
        '
        Me.Text8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text8.AutoSize = True
        Me.Text8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text8.Location = New System.Drawing.Point(418, 582)
        Me.Text8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text8.Name = "Text8"
        Me.Text8.Size = New System.Drawing.Size(280, 48)
        Me.Text8.TabIndex = 1186
        Me.Text8.Text = "7x - 1      5x - 3       8x - 5       9x - 7 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "-------- - --------- + ----------- - ---------- = 0    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "  x - 2      3x - 6      5x - 10      7x - 14"
        '
        'Aufgabe41
        '
        Me.Aufgabe41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe41.AutoSize = True
        Me.Aufgabe41.BackColor = System.Drawing.Color.White
        Me.Aufgabe41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe41.Location = New System.Drawing.Point(314, 648)
        Me.Aufgabe41.Name = "Aufgabe41"
        Me.Aufgabe41.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe41.TabIndex = 1185
        Me.Aufgabe41.Text = "Aufgabe 47"
        '
        'Aufgabe40
        '
        Me.Aufgabe40.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe40.AutoSize = True
        Me.Aufgabe40.BackColor = System.Drawing.Color.White
        Me.Aufgabe40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe40.Location = New System.Drawing.Point(314, 581)
        Me.Aufgabe40.Name = "Aufgabe40"
        Me.Aufgabe40.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe40.TabIndex = 1184
        Me.Aufgabe40.Text = "Aufgabe 46"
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
        Me.Label2.TabIndex = 1189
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
        Me.Label22.TabIndex = 1188
        Me.Label22.Text = "mehr ..."
        '
        'Loesung6
        '
        Me.Loesung6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung6.AutoSize = True
        Me.Loesung6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung6.BackColor = System.Drawing.Color.White
        Me.Loesung6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung6.Location = New System.Drawing.Point(900, 453)
        Me.Loesung6.Name = "Loesung6"
        Me.Loesung6.Size = New System.Drawing.Size(68, 26)
        Me.Loesung6.TabIndex = 1239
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
        Me.Loesung7.Location = New System.Drawing.Point(900, 521)
        Me.Loesung7.Name = "Loesung7"
        Me.Loesung7.Size = New System.Drawing.Size(68, 26)
        Me.Loesung7.TabIndex = 1238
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
        Me.Loesung8.Location = New System.Drawing.Point(900, 595)
        Me.Loesung8.Name = "Loesung8"
        Me.Loesung8.Size = New System.Drawing.Size(68, 26)
        Me.Loesung8.TabIndex = 1237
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
        Me.Loesung9.Location = New System.Drawing.Point(900, 663)
        Me.Loesung9.Name = "Loesung9"
        Me.Loesung9.Size = New System.Drawing.Size(68, 26)
        Me.Loesung9.TabIndex = 1236
        Me.Loesung9.Text = "Lösung"
        Me.Loesung9.UseVisualStyleBackColor = False
        Me.Loesung9.Visible = False
        '
        'Loesung5
        '
        Me.Loesung5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung5.AutoSize = True
        Me.Loesung5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung5.BackColor = System.Drawing.Color.White
        Me.Loesung5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung5.Location = New System.Drawing.Point(900, 389)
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
        Me.Loesung4.Location = New System.Drawing.Point(900, 321)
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
        Me.Loesung3.Location = New System.Drawing.Point(900, 255)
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
        Me.Loesung2.Location = New System.Drawing.Point(900, 186)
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
        Me.Loesung1.Location = New System.Drawing.Point(900, 121)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1230
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(311, 76)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(233, 16)
        Me.Label4.TabIndex = 1252
        Me.Label4.Text = "Bestimmen Sie die Variable aus:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Linear05
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Loesung6)
        Me.Controls.Add(Me.Loesung7)
        Me.Controls.Add(Me.Loesung8)
        Me.Controls.Add(Me.Loesung9)
        Me.Controls.Add(Me.Loesung5)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Text8)
        Me.Controls.Add(Me.Aufgabe41)
        Me.Controls.Add(Me.Aufgabe40)
        Me.Controls.Add(Me.Eintrag14)
        Me.Controls.Add(Me.Eintrag12)
        Me.Controls.Add(Me.Eintrag10)
        Me.Controls.Add(Me.Eintrag5)
        Me.Controls.Add(Me.Eintrag1)
        Me.Controls.Add(Me.Text7)
        Me.Controls.Add(Me.Text6)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text5)
        Me.Controls.Add(Me.Aufgabe39)
        Me.Controls.Add(Me.Aufgabe38)
        Me.Controls.Add(Me.Aufgabe37)
        Me.Controls.Add(Me.Aufgabe36)
        Me.Controls.Add(Me.Aufgabe35)
        Me.Controls.Add(Me.Aufgabe34)
        Me.Controls.Add(Me.Aufgabe33)
        Me.Controls.Add(Me.Text9)
        Me.Name = "Linear05"
        Me.Text = "Lineare Gleichungen mit einer Unbekannten Inhalt Seite 5"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text7 As System.Windows.Forms.Label
    Friend WithEvents Text6 As System.Windows.Forms.Label
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text5 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe39 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe38 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe37 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe36 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe35 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe34 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe33 As System.Windows.Forms.Label
    Friend WithEvents Eintrag14 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag12 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag10 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag5 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Text9 As System.Windows.Forms.Label
    Friend WithEvents Text8 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe41 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe40 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Loesung6 As System.Windows.Forms.Button
    Friend WithEvents Loesung7 As System.Windows.Forms.Button
    Friend WithEvents Loesung8 As System.Windows.Forms.Button
    Friend WithEvents Loesung9 As System.Windows.Forms.Button
    Friend WithEvents Loesung5 As System.Windows.Forms.Button
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
