''' <summary>
''' Runs a worksheet of twelve linear-equation exercises, numbered 7 to 18. Each exercise button
''' writes its equation into a text field, disables itself and then shows either an answer box (7,
''' 9, 11, 13, 15, 17) or, for the others, the solution control directly. Pressing Enter in an
''' answer box compares the text with one fixed string; a wrong answer is replaced by the correct
''' one, the box is locked and the matching solution control appears. Clicking a solution control
''' opens a worked-solution document for that exercise. Two labels switch to the neighbouring forms
''' Linear0 and Linear03, and Rechner_Click starts the Windows calculator and keeps it on top.
''' </summary>
Public Class Linear02

    ''' <summary>
    ''' Set only by Rechner_Click and disposed at the end of that call, so it must not be used
    ''' afterwards.
    ''' </summary>
    Dim p As Process
    'Für den Rechner sind diese Angaben nötig:
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    ''' <summary>
    ''' Together with SWP_NOMOVE, these flags make SetWindowPos ignore its position and size
    ''' arguments, so only the window's z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    ''' <summary>
    ''' Exercise 7 has the answer x = 25a: the left side expands to 8x - 203a, and 8x - 203a = 72a -
    ''' 3x gives 11x = 275a. Disabling the button keeps a second click from rewriting the text once
    ''' the answer box is in use.
    ''' </summary>
    Private Sub Aufgabe7_Click(sender As Object, e As EventArgs) Handles Aufgabe7.Click
        Text1.Text = "51a - 2{3x + 5[2a - 3(2x - 7a) + 4x] - 3[(5x - 2a) - 2(3x + a)]} = 72a - 3x          x = "
        Aufgabe7.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' Even-numbered exercises have no answer box, so the solution control is shown and focused at
    ''' once.
    ''' </summary>
    Private Sub Aufgabe8_Click(sender As Object, e As EventArgs) Handles Aufgabe8.Click
        Text2.Text = "0,3(4 - 5x) - 0,5(6 - 7x) + 0,7(8 - 9x) = 1,1 - 4x          "
        Aufgabe8.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    Private Sub Aufgabe9_Click(sender As Object, e As EventArgs) Handles Aufgabe9.Click
        ' Expanding gives -20y - 21a + 15b = 35b - 21a, so -20y = 20b and y = -b, the string
        ' Eintrag3 expects.
        Text3.Text = "3(5y - 7a) + 5(3b - 7y) = 7(5b - 3a)          y = "
        Aufgabe9.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub
    Private Sub Aufgabe10_Click(sender As Object, e As EventArgs) Handles Aufgabe10.Click
        Text4.Text = "a - (a + b)x = (b - a)x - (c + bx)                  "
        Aufgabe10.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    Private Sub Aufgabe11_Click(sender As Object, e As EventArgs) Handles Aufgabe11.Click
        ' The text draws x = -(box)/3 across two lines, and Eintrag7 supplies the numerator: the
        ' equation reduces to -43x - 83 = 15 - 22x, so x = -98/21 = -14/3 and the box expects 14.
        Text5.Text = vbLf & "9[3x - 2(4x + 3) + 7] - 2[5(x + 9) - 6x + 1] = (5 - 8x)3 + 2x          x = - ------    " & vbLf & "                                                                                                               3"
        Aufgabe11.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe12_Click(sender As Object, e As EventArgs) Handles Aufgabe12.Click
        Text6.Text = "17(2 - 3t) - 8(1 - 7t) = 5(t + 12)          "
        Aufgabe12.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub
    Private Sub Aufgabe13_Click(sender As Object, e As EventArgs) Handles Aufgabe13.Click
        ' 20x - 73 = 3x + 12 gives 17x = 85, so Eintrag10 expects 5.
        Text7.Text = "7(2x - 1) - 6(11 - x) = 3(x + 4)          x = "
        Aufgabe13.Enabled = False
        Eintrag10.Visible = True
        Eintrag10.Focus()
    End Sub
    Private Sub Aufgabe14_Click(sender As Object, e As EventArgs) Handles Aufgabe14.Click
        Text8.Text = "(x - 5)(x - 7) = (x + 4)(x - 9) - 13          "
        Aufgabe14.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub
    Private Sub Aufgabe15_Click(sender As Object, e As EventArgs) Handles Aufgabe15.Click
        ' Here the entry is the denominator under the 1: the equation reduces to -x² + 16x - 13 =
        ' -x² + 7x - 10, so 9x = 3 and x = 1/3, and Eintrag13 expects 3.
        Text9.Text = "                                                                                       1" & vbLf & "(3x - 2)(x + 7) - (4x - 1)(1 + x) = (x - 2)(5 - x)          x = -----"
        Aufgabe15.Enabled = False
        Eintrag13.Visible = True
        Eintrag13.Focus()

    End Sub
    Private Sub Aufgabe16_Click(sender As Object, e As EventArgs) Handles Aufgabe16.Click
        Text10.Text = "(x + 4b)(x + 3a + 6b) - 3b(x + 10b) = (x + 6b)(3a + x - 5b) + 4b(a + x + 3b)          "
        Aufgabe16.Enabled = False
        Loesung10.Visible = True
        Loesung10.Focus()
    End Sub
    Private Sub Aufgabe17_Click(sender As Object, e As EventArgs) Handles Aufgabe17.Click
        ' Eintrag18 supplies the denominator of x = -ab/(a + b): the left side becomes x² - (a +
        ' b)x + a² + b² - ab, so -(a + b)x = ab.
        Text11.Text = "                                                                                          ab" & vbLf & "(x - a)² + (x - b)² - (x - a)(x - b) = x² + a² + b²         x = - -------" & vbLf
        Aufgabe17.Enabled = False
        Eintrag18.Visible = True
        Eintrag18.Focus()
    End Sub
    Private Sub Aufgabe18_Click(sender As Object, e As EventArgs) Handles Aufgabe18.Click
        Text12.Text = "(4t + 3)² + (7t - 3)² = (8t - 7)² + (t + 7)²          "
        Aufgabe18.Enabled = False
        Loesung12.Visible = True
        Loesung12.Focus()
    End Sub
    ''' <summary>
    ''' Shows the default instance of Linear0 before this form is closed.
    ''' </summary>
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Linear0.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shows the default instance of Linear03 before this form is closed.
    ''' </summary>
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Linear03.Visible = True
        Me.Close()
    End Sub
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        'Aufruf des Rechners für Berechnungen (immer im Vordergrund)
        p = Process.Start("calc.exe")
        Try
            ' The process has no main window handle until its window exists, so this waits for the
            ' window before its handle is read.
            p.WaitForInputIdle()
            ' An hWndInsertAfter of -1 is the Win32 topmost marker, so the calculator stays above
            ' this form.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            ' Disposing releases only this Process object; the calculator keeps running.
            p.Dispose()
        End Try
    End Sub
    Private Sub Eintrag1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Chr(13) is the Enter key, so other keystrokes are typed into the box as usual.
        If e.KeyChar = Chr(13) Then
            ' The comparison is exact and case-sensitive: " 25a", "25A" or "x=25a" all count as
            ' wrong. A correct answer only locks the box, and the solution control stays hidden.
            If Eintrag1.Text = ("25a") Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "25a"
                Eintrag1.ReadOnly = True
                ' This is the only place where Loesung1 is made visible.
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The spelling must match exactly, so "- b" with a space is counted as wrong and
            ' overwritten.
            If Eintrag3.Text = ("-b") Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "-b"
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Eintrag7 belongs to exercise 11, whose solution control is Loesung5; the box numbers
            ' and solution numbers do not line up.
            If Eintrag7.Text = ("14") Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "14"
                Eintrag7.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(13) Then
            ' A mathematically equal form such as "5,0" is rejected, because the comparison is
            ' between strings.
            If Eintrag10.Text = ("5") Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            ElseIf Eintrag10.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag10.Text = "5"
                Eintrag10.ReadOnly = True
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Only the denominator is checked, because the numerator 1 is already printed in the
            ' exercise text.
            If Eintrag13.Text = ("3") Then
                MsgBox("Richtig")
                Eintrag13.ReadOnly = True
            ElseIf Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag13.Text = "3"
                Eintrag13.ReadOnly = True
                Loesung9.Visible = True
                Loesung9.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag18_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag18.KeyPress
        If e.KeyChar = Chr(13) Then
            ' "a+b" must be typed without spaces; "a + b" and "b+a" are treated as wrong.
            If Eintrag18.Text = ("a+b") Then
                MsgBox("Richtig")
                Eintrag18.ReadOnly = True
            ElseIf Eintrag18.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag18.Text = "a+b"
                Eintrag18.ReadOnly = True
                Loesung11.Visible = True
                Loesung11.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Loesung controls map to exercises with an offset of six, so Loesung1 opens the solution to
    ''' exercise 7. Process.Start is given a web address instead of an executable, so the system's
    ''' default handler opens the document.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe7.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe8.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe9.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe10.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe11.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe12.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe13.pdf")
    End Sub
    Private Sub Loesung8_Click(sender As Object, e As EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe14.pdf")
    End Sub
    Private Sub Loesung9_Click(sender As Object, e As EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe15.pdf")
    End Sub
    Private Sub Loesung10_Click(sender As Object, e As EventArgs) Handles Loesung10.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe16.pdf")
    End Sub
    Private Sub Loesung11_Click(sender As Object, e As EventArgs) Handles Loesung11.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe17.pdf")
    End Sub
    Private Sub Loesung12_Click(sender As Object, e As EventArgs) Handles Loesung12.Click
        ' Loesung12 is the last control and opens the solution to exercise 18; like the other
        ' even-numbered exercises, it is shown straight from its exercise button.
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe18.pdf")
    End Sub
End Class
