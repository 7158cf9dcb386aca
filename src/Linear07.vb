' Shows one worksheet page of word problems on linear equations. Each start button writes its
' problem into a label and then reveals either an answer box or a button that leads to a worked
' solution. Answer boxes are checked on Enter against a fixed string. A wrong answer is replaced
' by the right one, the box is locked, and the matching solution button appears. Solution buttons
' open a PDF through the shell, the two navigation labels switch to neighbouring forms, and a
' calculator can be launched and kept above other windows through the Win32 SetWindowPos call.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Public Class Linear07
    ''' <summary>
    ''' Holds the calculator process only for the span of Rechner_Click, where it is disposed again.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Win32 SetWindowPos flags that keep the window's current size and position, so the zero
    ''' coordinates and extents passed with them are ignored.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    Dim a As Integer

    ''' <summary>
    ''' Platform call into user32; SetLastError lets Marshal.GetLastWin32Error read the error code
    ''' after a call.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)>
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal _
      hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer,
      ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) _
      As Boolean
    End Function

    ''' <summary>
    ''' Poses the problem, then disables the button so the task cannot be posed again, and moves
    ''' focus to the answer box. The expected answer is 102,4 − 87,3 = 15,1.
    ''' </summary>
    Private Sub Aufgabe46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe46.Click
        Text1.Text = "Welche Zahl muss man zu 87,3 addieren, damit man 102,4 erhält?                        Die Zahl ist"
        Aufgabe46.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe46a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe46a.Click
        ' Chr(10) splits the text into three rows: the numerators, the sentence with --- as
        ' fraction bars, and the denominators. Runs of spaces line each digit up over its bar.
        ' This task has no answer box; its solution button is shown at once.
        Text1a.Text = "                                                     2                                                  1            " & Chr(10) & "Welche Zahl muss man von 53 --- subtrahieren, damit man 17 --- erhält?              " & Chr(10) & "                                                     3                                                  6            "
        Aufgabe46a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe46b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe46b.Click
        ' Expected answer for Eintrag3: 652,325 / 9,7 = 67,25.
        Text1b.Text = "Welche Zahl muss mit 9,7 multipliziert werden, damit man 652,325 erhält?            Die Zahl ist"
        Aufgabe46b.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe47.Click
        ' Same stacked-fraction layout as Aufgabe46a, but with six rows, because the two fractions
        ' sit on different text lines.
        Text2.Text = "                                5" & Chr(10) & "Addiert man zu 33 --- eine Zahl, so erhält man dasselbe wie bei der Subtraktion" & Chr(10) & "                                8" & Chr(10) & "                                            7" & Chr(10) & "der gleichen Zahl von 55 ---. Um welche Zahl handelt es sich?                                  " & Chr(10) & "                                            8"
        Aufgabe47.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe47a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe47a.Click
        ' 20x / 3 = 500 gives 20x = 1500, so Eintrag5 expects 75.
        Text2a.Text = "Der dritte Teil vom Zwanzigfachen einer Zahl ist 500. Bestimmen Sie die Zahl.        Die Zahl ist"
        Aufgabe47a.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe48.Click
        Text3.Text = "Vermehrt man das Dreifache einer Zahl um 4,2, so erhält man ebensoviel wie" & Chr(10) & "bei der Verminderung des Vierfachen der Zahl um 0,2. Bestimmen Sie die Zahl.        "
        Aufgabe48.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe48a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe48a.Click
        ' 2x − 13 = 5x − 55 gives 3x = 42, so Eintrag7 expects 14.
        Text3a.Text = "Eine Zahl, die man verdoppelt und sie dann um 13 vermindert, ist genauso  " & Chr(10) & "groß, wie das Fünffache dieser Zahl, vermindert um 55. Bestimmen Sie die Zahl        Die Zahl ist"
        Aufgabe48a.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe49.Click
        Text4.Text = "Die Summe dreier Zahlen beträgt 40. Die zweite Zahl ist um 3 größer als die" & Chr(10) & "erste, die dritte ist um 8 kleiner als die erste. Bestimmen Sie die erste Zahl.         "
        Aufgabe49.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe49a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe49a.Click
        ' With n, n+1 and n+2, 3n + 3 = 45 gives n = 14, so the third number and Eintrag9's answer
        ' is 16.
        Text4a.Text = "Die Summe dreier aufeinanderfolgender Zahlen beträgt 45. Bestimmen Sie" & Chr(10) & "die dritte Zahl.                                                                                                                Die dritte Zahl ist"
        Aufgabe49a.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe50.Click
        Text5.Text = "Zwei Strecken sind zusammen 24 cm lang. Die eine ist doppelt so lang wie die" & Chr(10) & "andere. Wie lang ist die kürzere Strecke in cm?                            "
        Aufgabe50.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe50a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe50a.Click
        ' Sides x and x+3 give 2(2x + 3) = 36, so x = 7,5 and the longer side is 10,5. The spaces
        ' leave a gap before "cm lang.".
        Text5a.Text = "Ein Rechteck hat einen Umfang von 36 cm, und die eine Seite ist 3 cm länger" & Chr(10) & "als die andere. Wie lang ist die längere Seite in cm?                   Die längere Seite ist             cm lang."
        Aufgabe50a.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
        a = 0
    End Sub

    ''' <summary>
    ''' Shows the next page through its default form instance before this form closes itself.
    ''' </summary>
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Linear08.Visible = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same switch, but to the overview form Linear0.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Linear0.Visible = True
        Me.Close()
    End Sub

    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Starts the calculator. The window handle is only useful once the process has created its
        ' window.
        p = Process.Start("calc.exe")
        Try
            ' Blocks until the calculator's message loop is idle, so MainWindowHandle refers to a
            ' real window rather than a zero handle.
            p.WaitForInputIdle()
            ' IntPtr(-1) is HWND_TOPMOST, which places the calculator above all non-topmost
            ' windows while its size and position stay unchanged.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            ' Releases only the Process object's handle; the calculator keeps running.
            p.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Acts only on Enter; other keys pass through to the text box. There are three outcomes:
    ''' right, empty or wrong.
    ''' </summary>
    Private Sub Eintrag1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Plain string equality with a comma as decimal separator, so "15.1", "15,10" or
            ' surrounding spaces all count as wrong.
            If Eintrag1.Text = "15,1" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
                ' Empty input only shows a hint and returns early, leaving the box editable for
                ' another attempt.
                Exit Sub
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' A wrong answer is overwritten by the correct one and locked, so only one real
                ' attempt is possible.
                Eintrag1.Text = "15,1"
                Eintrag1.ReadOnly = True
                ' The worked solution is offered only after a wrong answer; a right answer just
                ' locks the box.
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Same check pattern as Eintrag1; the expected text must match exactly, comma
            ' included.
            If Eintrag3.Text = "67,25" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
                Exit Sub
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "67,25"
                Eintrag3.ReadOnly = True
                ' Eintrag3 belongs to Aufgabe46b, so its solution button is Loesung1b.
                Loesung1b.Visible = True
                Loesung1b.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Expected "75"; a form such as "75,0" is rejected as wrong.
            If Eintrag5.Text = "75" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
                Exit Sub
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "75"
                Eintrag5.ReadOnly = True
                ' Eintrag5 pairs with Aufgabe47a and so reveals Loesung2a.
                Loesung2a.Visible = True
                Loesung2a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Expected "14", from the derivation at Aufgabe48a.
            If Eintrag7.Text = "14" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
                Exit Sub
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "14"
                Eintrag7.ReadOnly = True
                ' Eintrag7 pairs with Aufgabe48a and so reveals Loesung3a.
                Loesung3a.Visible = True
                Loesung3a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Expected "16", the third of 14, 15, 16.
            If Eintrag9.Text = "16" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
                Exit Sub
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "16"
                Eintrag9.ReadOnly = True
                ' Eintrag9 pairs with Aufgabe49a and so reveals Loesung4a.
                Loesung4a.Visible = True
                Loesung4a.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Expected "10,5"; an entry with a unit such as "10,5 cm" is treated as wrong.
            If Eintrag11.Text = "10,5" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
                Exit Sub
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "10,5"
                Eintrag11.ReadOnly = True
                ' Eintrag11 pairs with Aufgabe50a and so reveals Loesung5a.
                Loesung5a.Visible = True
                Loesung5a.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each solution button hands a web address to Process.Start, which on the .NET Framework goes
    ''' through the shell, so the PDF opens in the default handler. The buttons are numbered 1 to 5
    ''' while the files are numbered 46 to 50.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe46.pdf")
    End Sub

    ''' <summary>
    ''' Loesung1a is visible from the start of Aufgabe46a, because that task has no answer box.
    ''' </summary>
    Private Sub Loesung1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1a.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe46a.pdf")
    End Sub

    Private Sub Loesung1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1b.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe46b.pdf")
    End Sub

    ''' <summary>
    ''' Loesung2 serves Aufgabe47, which is shown with its solution button instead of an answer box.
    ''' </summary>
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe47.pdf")
    End Sub

    Private Sub Loesung2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe47a.pdf")
    End Sub

    ''' <summary>
    ''' Loesung3 serves Aufgabe48, another task posed without an answer box.
    ''' </summary>
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe48.pdf")
    End Sub

    Private Sub Loesung3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe48a.pdf")
    End Sub

    ''' <summary>
    ''' Loesung4 serves Aufgabe49, posed without an answer box.
    ''' </summary>
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe49.pdf")
    End Sub

    Private Sub Loesung4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe49a.pdf")
    End Sub

    ''' <summary>
    ''' Loesung5 serves Aufgabe50, posed without an answer box.
    ''' </summary>
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe50.pdf")
    End Sub

    Private Sub Loesung5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.pdfablage.example/Linear/Linear_Aufgabe50a.pdf")
    End Sub
End Class
