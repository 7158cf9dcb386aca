' Shows a set of linear-equation exercises on one form. Each Aufgabe button writes its equation as
' three lines of text art into a text box, disables itself, and reveals either a solution button
' or an answer box. An answer box checks the entry on Enter against one fixed string and then
' locks itself. On a wrong answer it fills in the expected value and reveals the solution button
' for that equation. Solution buttons pass a fixed document address to Process.Start, and two
' labels switch to other forms.
Imports System.Runtime.InteropServices


Public Class Linear04


    Private Sub Aufgabe26_Click(sender As Object, e As EventArgs) Handles Aufgabe26.Click
        ' The equation is drawn with vbLf breaks: numerators on the first line, dashes as fraction
        ' bars on the second, and denominators on the third. Alignment rests entirely on counted
        ' spaces, so editing one line shifts the bars against the others.
        Text1.Text = "x + 1     2x - 10           3x - 16" & vbLf & "------ + ---------- = 3 - -----------           " & vbLf & " 15            5                   3"
        ' Disabling the button makes each reveal one-shot, so the equation and the revealed
        ' control cannot be shown twice.
        Aufgabe26.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub

    Private Sub Aufgabe27_Click(sender As Object, e As EventArgs) Handles Aufgabe27.Click
        ' The trailing "x = " on the middle line labels the answer box Eintrag2, which this
        ' handler reveals instead of a solution button.
        Text2.Text = "      3                      4x - 3      1" & vbLf & "1 - --- (2x + 11) = ---------- - ---- (4x - 5)          x = " & vbLf & "      5                        20        12"
        Aufgabe27.Enabled = False
        Eintrag2.Visible = True
        Eintrag2.Focus()
    End Sub

    Private Sub Aufgabe28_Click(sender As Object, e As EventArgs) Handles Aufgabe28.Click
        Text3.Text = " 5x - 6      9 - 10x      3x - 4       3 - 4x" & vbLf & "--------- - ----------- = --------- - -----------          " & vbLf & "    10           14              5             7                        "
        Aufgabe28.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub

    Private Sub Aufgabe29_Click(sender As Object, e As EventArgs) Handles Aufgabe29.Click
        Text4.Text = " 7x - 2       4                       3(x + 2) " & vbLf & "---------- - --- (x + 3) + 6 = ------------          x =  " & vbLf & "     3          5                            2"
        Aufgabe29.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub

    Private Sub Aufgabe30_Click(sender As Object, e As EventArgs) Handles Aufgabe30.Click
        Text5.Text = " ax - b²      bx - a²     a - ab     b - ab" & vbLf & "--------- + ---------- = ---------- + ---------          " & vbLf & "     b             a              b             a"
        Aufgabe30.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub

    Private Sub Aufgabe31_Click(sender As Object, e As EventArgs) Handles Aufgabe31.Click
        Text6.Text = " a            b   " & vbLf & "--- + b = --- + a          x = " & vbLf & " x            x"
        Aufgabe31.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub

    Private Sub Aufgabe32_Click(sender As Object, e As EventArgs) Handles Aufgabe32.Click
        Text7.Text = " 10 + x       x + 4            x + 3             " & vbLf & "---------- - -------- = 1 - ---------          " & vbLf & "   24x         12x               8x"
        Aufgabe32.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
    End Sub

    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        Linear05.Visible = True
        ' The target form's default instance is shown before this form closes, so a visible window
        ' remains during the switch.
        Close()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Linear0.Visible = True
        Close()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        Try
            p.WaitForInputIdle()
            ' Passing -1 as hWndInsertAfter is HWND_TOPMOST. With SWP_NOSIZE Or SWP_NOMOVE the
            ' zero position and size arguments are ignored, so only the Z-order changes.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            ' Dispose frees only this Process object; it does not end the calculator.
            p.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Holds the calculator process only during Rechner_Click, because Finally disposes it each
    ''' time.
    ''' </summary>
    Dim p As Process

    Declare Function SetWindowPos Lib "user32.dll" _
    (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, _
    ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, _
    ByVal cy As Int32, ByVal uFlags As UInt32) As Boolean

    ''' <summary>
    ''' Flag bits for uFlags of SetWindowPos; combined with Or, they keep the window's current size
    ''' and position.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    Private Sub Eintrag2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter triggers the check; other keys reach the text box as usual.
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' The comparison is an exact string match. The answer needs a decimal comma and no
            ' spaces, so "-5.5" or " -5,5" counts as wrong.
            If Eintrag2.Text = "-5,5" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong entry is replaced by the expected value and locked. Only at this point
                ' is the worked-solution button for this equation revealed.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "-5,5"
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Only the exact text "2" matches, so "2,0" or "02" falls through to the wrong-answer
            ' branch.
            If Eintrag5.Text = "2" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag5.Text = "2"
                Eintrag5.ReadOnly = True
                ' Loesung4 opens Linear_Aufgabe29, the document for the equation shown in Text4
                ' beside this box.
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub

    Private Sub Eintrag7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            If Eintrag7.Text = "1" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "1"
                Eintrag7.ReadOnly = True
                ' Loesung6 opens Linear_Aufgabe31, which matches the equation shown in Text6.
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' The worked solution is opened by handing its address to Process.Start. The other Loesung
        ' handlers differ only in the Aufgabe number in the address.
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe26.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe27.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe28.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe29.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe30.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe31.pdf")
    End Sub

    Private Sub Loesung7_Click(sender As Object, e As EventArgs) Handles Loesung7.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe32.pdf")
    End Sub
End Class
