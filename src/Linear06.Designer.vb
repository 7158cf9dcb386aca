<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Linear06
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
        Me.Text4 = New System.Windows.Forms.Label()
        Me.Text3 = New System.Windows.Forms.Label()
        Me.Text2 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.Label()
        Me.Aufgabe45 = New System.Windows.Forms.Label()
        Me.Aufgabe44 = New System.Windows.Forms.Label()
        Me.Aufgabe43 = New System.Windows.Forms.Label()
        Me.Aufgabe42 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Eintrag6 = New System.Windows.Forms.RichTextBox()
        Me.Eintrag3 = New System.Windows.Forms.RichTextBox()
        Me.Loesung4 = New System.Windows.Forms.Button()
        Me.Loesung3 = New System.Windows.Forms.Button()
        Me.Loesung2 = New System.Windows.Forms.Button()
        Me.Loesung1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Text4
        '
        Me.Text4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text4.AutoSize = True
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text4.Location = New System.Drawing.Point(464, 479)
        Me.Text4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(266, 48)
        Me.Text4.TabIndex = 357
        Me.Text4.Text = "  3x - 5       7x - 10            x + 99 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---------- + ----------- + --" & _
    "--------------- = 10 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  x + 2          x + 1         x² " & _
    "+ 3x + 2 "
        '
        'Text3
        '
        Me.Text3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text3.AutoSize = True
        Me.Text3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text3.Location = New System.Drawing.Point(463, 405)
        Me.Text3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text3.Name = "Text3"
        Me.Text3.Size = New System.Drawing.Size(280, 48)
        Me.Text3.TabIndex = 356
        Me.Text3.Text = "     1          1         x + 5              x   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---------- - ---- - ------------ + -------" & _
    "----- = 0    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  8 - 4x      8      16 - 4x²       16 + 8x "
        '
        'Text2
        '
        Me.Text2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text2.AutoSize = True
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text2.Location = New System.Drawing.Point(464, 328)
        Me.Text2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(287, 48)
        Me.Text2.TabIndex = 355
        Me.Text2.Text = " 2x + 1       2x + 4       2x - 9       4 - 8x" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "---------- + ---------- + ---------" & _
    "- = ---------         " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   x - 1        " & _
    "1 - x          x² - 1        1 - x²"
        '
        'Text1
        '
        Me.Text1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Text1.AutoSize = True
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.Location = New System.Drawing.Point(463, 247)
        Me.Text1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(198, 48)
        Me.Text1.TabIndex = 352
        Me.Text1.Text = "    ax           bx   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "--------- + --------- = a² + b²      " & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " a + b       a - b "
        '
        'Aufgabe45
        '
        Me.Aufgabe45.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe45.AutoSize = True
        Me.Aufgabe45.BackColor = System.Drawing.Color.White
        Me.Aufgabe45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe45.Location = New System.Drawing.Point(360, 479)
        Me.Aufgabe45.Name = "Aufgabe45"
        Me.Aufgabe45.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe45.TabIndex = 342
        Me.Aufgabe45.Text = "Aufgabe 51"
        '
        'Aufgabe44
        '
        Me.Aufgabe44.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe44.AutoSize = True
        Me.Aufgabe44.BackColor = System.Drawing.Color.White
        Me.Aufgabe44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe44.Location = New System.Drawing.Point(360, 405)
        Me.Aufgabe44.Name = "Aufgabe44"
        Me.Aufgabe44.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe44.TabIndex = 341
        Me.Aufgabe44.Text = "Aufgabe 50"
        '
        'Aufgabe43
        '
        Me.Aufgabe43.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe43.AutoSize = True
        Me.Aufgabe43.BackColor = System.Drawing.Color.White
        Me.Aufgabe43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe43.Location = New System.Drawing.Point(360, 328)
        Me.Aufgabe43.Name = "Aufgabe43"
        Me.Aufgabe43.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe43.TabIndex = 340
        Me.Aufgabe43.Text = "Aufgabe 49"
        '
        'Aufgabe42
        '
        Me.Aufgabe42.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Aufgabe42.AutoSize = True
        Me.Aufgabe42.BackColor = System.Drawing.Color.White
        Me.Aufgabe42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Aufgabe42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Aufgabe42.Location = New System.Drawing.Point(360, 246)
        Me.Aufgabe42.Name = "Aufgabe42"
        Me.Aufgabe42.Size = New System.Drawing.Size(88, 18)
        Me.Aufgabe42.TabIndex = 339
        Me.Aufgabe42.Text = "Aufgabe 48"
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
        Me.Label2.TabIndex = 1192
        Me.Label2.Text = "zurück"
        '
        'Eintrag6
        '
        Me.Eintrag6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag6.Location = New System.Drawing.Point(793, 492)
        Me.Eintrag6.MaxLength = 1
        Me.Eintrag6.Multiline = False
        Me.Eintrag6.Name = "Eintrag6"
        Me.Eintrag6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag6.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag6.TabIndex = 1202
        Me.Eintrag6.Text = ""
        Me.Eintrag6.Visible = False
        Me.Eintrag6.WordWrap = False
        '
        'Eintrag3
        '
        Me.Eintrag3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Eintrag3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Eintrag3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eintrag3.Location = New System.Drawing.Point(789, 328)
        Me.Eintrag3.MaxLength = 1
        Me.Eintrag3.Multiline = False
        Me.Eintrag3.Name = "Eintrag3"
        Me.Eintrag3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.Eintrag3.Size = New System.Drawing.Size(20, 20)
        Me.Eintrag3.TabIndex = 1197
        Me.Eintrag3.Text = ""
        Me.Eintrag3.Visible = False
        Me.Eintrag3.WordWrap = False
        '
        'Loesung4
        '
        Me.Loesung4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Loesung4.AutoSize = True
        Me.Loesung4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Loesung4.BackColor = System.Drawing.Color.White
        Me.Loesung4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loesung4.Location = New System.Drawing.Point(849, 491)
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
        Me.Loesung3.Location = New System.Drawing.Point(849, 418)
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
        Me.Loesung2.Location = New System.Drawing.Point(849, 340)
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
        Me.Loesung1.Location = New System.Drawing.Point(849, 261)
        Me.Loesung1.Name = "Loesung1"
        Me.Loesung1.Size = New System.Drawing.Size(68, 26)
        Me.Loesung1.TabIndex = 1230
        Me.Loesung1.Text = "Lösung"
        Me.Loesung1.UseVisualStyleBackColor = False
        Me.Loesung1.Visible = False
        '
        'Linear06
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ClientSize = New System.Drawing.Size(1276, 773)
        Me.Controls.Add(Me.Loesung4)
        Me.Controls.Add(Me.Loesung3)
        Me.Controls.Add(Me.Loesung2)
        Me.Controls.Add(Me.Loesung1)
        Me.Controls.Add(Me.Eintrag6)
        Me.Controls.Add(Me.Eintrag3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Aufgabe45)
        Me.Controls.Add(Me.Aufgabe44)
        Me.Controls.Add(Me.Aufgabe43)
        Me.Controls.Add(Me.Aufgabe42)
        Me.Name = "Linear06"
        Me.Text = "Lineare Gleichungen mit einer Variablen Inhalt Seite 6"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Text4 As System.Windows.Forms.Label
    Friend WithEvents Text3 As System.Windows.Forms.Label
    Friend WithEvents Text2 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe45 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe44 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe43 As System.Windows.Forms.Label
    Friend WithEvents Aufgabe42 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Eintrag6 As System.Windows.Forms.RichTextBox
    Friend WithEvents Eintrag3 As System.Windows.Forms.RichTextBox
    Friend WithEvents Loesung4 As System.Windows.Forms.Button
    Friend WithEvents Loesung3 As System.Windows.Forms.Button
    Friend WithEvents Loesung2 As System.Windows.Forms.Button
    Friend WithEvents Loesung1 As System.Windows.Forms.Button
End Class
