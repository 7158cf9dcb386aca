''' <summary>
''' Runs a worksheet of seven linear-equation exercises, numbered 19 to 25. Clicking an exercise
''' button writes its equation into one of Text1 to Text7, disables the button, and reveals either
''' an answer box or a solution link. On Return, an answer box compares the typed string with the
''' expected result. A wrong answer is replaced by the expected text and locked, and the matching
''' solution link is shown. Each solution link opens a PDF with the system's default handler, a
''' separate handler starts the Windows calculator and pins it on top, and Label22 returns to
''' Linear0.
''' </summary>
Public Class Linear03
    Dim p As Process
    ''' <summary>
    ''' Win32 SetWindowPos flags, combined with Or to give 3, so the call keeps the window's current
    ''' size and position and changes only its z-order.
    ''' </summary>
    Public Const SWP_NOSIZE = 1
    Public Const SWP_NOMOVE = 2
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    Private Sub Aufgabe19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe19.Click
        ' Exercises whose text ends in "x =", "y =" or "z =" get an answer box; exercises 20, 22
        ' and 24 get only a solution link.
        Text1.Text = "(x + 2)² = (x + 6)(x - 6)          x = "
        ' Disabling the button makes each exercise one-shot, because nothing on this form enables
        ' it again.
        Aufgabe19.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    Private Sub Aufgabe20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe20.Click
        ' This exercise has no answer box, so the solution link is shown and focused straight
        ' away.
        Text2.Text = "(x + 2)² = (x - 3)²          "
        Aufgabe20.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    Private Sub Aufgabe21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe21.Click
        Text3.Text = "(a + x)(b - x) = (a - x)(b + x)           x = "
        Aufgabe21.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub
    Private Sub Aufgabe22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe22.Click
        Text4.Text = "5u(x + 2v) - 4v(2x - 3u) - 3u(2x - u) + 4v(3x - 10u - 10v) = - 64v²          "
        Aufgabe22.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    Private Sub Aufgabe23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe23.Click
        Text5.Text = "(3y - 10)(10 + 3y) - (2y + 3)² = 5y² - 157          y = "
        Aufgabe23.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe24.Click
        Text6.Text = "(1,2x + 0,56)(0,6x - 0,22) = (0,9x + 0,92)(0,8x - 0,46)         "
        Aufgabe24.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub
    Private Sub Aufgabe25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe25.Click
        Text7.Text = "(3z - 5a)(8z - a) - (4z - 3a)(5z - 7a) - (2z - 5a)(2z + a) = 5a²          z = "
        Aufgabe25.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Linear0.Visible = True
        Me.Close()
    End Sub
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The Process object is held in p only for the length of this handler.
        p = System.Diagnostics.Process.Start("calc.exe")
        Try
            ' Waits until the calculator's message loop is idle, since MainWindowHandle is only
            ' set once its main window exists.
            p.WaitForInputIdle()
            ' New IntPtr(-1) is HWND_TOPMOST, so the calculator stays above all non-topmost
            ' windows even when this form has focus; the zero coordinates are ignored because of
            ' the flags.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            ' Disposing releases only this handle to the process, and the calculator keeps
            ' running.
            p.Dispose()
        End Try
    End Sub
    Private Sub Eintrag1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Only Return triggers a check, and every other key is typed normally.
        If e.KeyChar = ChrW(Keys.Return) Then
            ' The comparison is on exact text. x² + 4x + 4 = x² - 36 gives 4x = -40, so only "-10"
            ' passes, and "-10,0" or " -10" count as wrong.
            If Eintrag1.Text = "-10" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong answer is overwritten with the solution and locked, and the link to the
                ' worked solution for exercise 19 is revealed.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "-10"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' Expanding gives ab - ax + bx - x² = ab + ax - bx - x², so 2x(b - a) = 0 and the
            ' expected answer is "0".
            If Eintrag3.Text = "0" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "0"
                Eintrag3.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag7_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' 9y² - 100 - (4y² + 12y + 9) = 5y² - 12y - 109 = 5y² - 157 gives 12y = 48, so "4" is
            ' expected; Eintrag7 pairs with Loesung5.
            If Eintrag7.Text = "4" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "4"
                Eintrag7.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If

    End Sub
    Private Sub Eintrag9_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = ChrW(Keys.Return) Then
            ' The left side simplifies to 8az - 11a², so 8az = 16a² and z = 2a. The check is
            ' literal, so "2*a" or "2 a" is rejected.
            If Eintrag9.Text = "2a" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "2a"
                Eintrag9.ReadOnly = True
                ' Eintrag9 reveals Loesung7, the link for exercise 25.
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If

    End Sub
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Each LoesungN link opens the PDF for exercise 18 + N through the shell's default
        ' handler.
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe19.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe20.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe21.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe22.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe23.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe24.pdf")
    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe25.pdf")
    End Sub
End Class
