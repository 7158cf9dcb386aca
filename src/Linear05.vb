''' <summary>
''' A German algebra exercise form for rational equations: each exercise button fills a read-only
''' style text area with a three-row equation, disables itself and moves focus to what the learner
''' acts on next. For exercises 33, 35, 37, 39 and 41 that is an answer box, checked on Enter
''' against one fixed string. A wrong, non-empty answer is overwritten with the expected one, the
''' box is locked and a solution label appears. Exercises 34, 36, 38 and 40 reveal their solution
''' label straight away. Each solution label opens a PDF through Process.Start, and two labels
''' switch to neighbouring forms.
''' </summary>
Public Class Linear05
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The three strings joined by vbLf are the numerator row, the fraction-bar row and the
    ''' denominator row, so their runs of spaces line the fractions up above one another; editing
    ''' one row without the others shears the layout. Disabling the button makes the exercise
    ''' one-shot, and focusing Eintrag1 puts the learner where the Enter check runs.
    ''' </summary>
    Private Sub Aufgabe33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe33.Click
        Text1.Text = " 7       8      9      1        31 - 7x " & vbLf &
                    "---- - ---- + ---- - --- =  -----------          x =  " & vbLf &
                    "2x     3x     4x     3          6x"
        Aufgabe33.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' This exercise has no answer box, so Loesung2 is shown at once; 36, 38 and 40 follow the same
    ''' pattern with Loesung4, 6 and 8.
    ''' </summary>
    Private Sub Aufgabe34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe34.Click
        Text2.Text = " 3a - 5b       a + 7x       5b + 4x        3       3       4                        " & vbLf &
                      "----------- + ----------- + ------------ + ----- + ---- - ---- = 0          " & vbLf &
                      "  15ab         12ax           20bx         4a     5b     3x                           "
        Aufgabe34.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
    End Sub
    ''' <summary>
    ''' Pairs with Eintrag5, whose wrong answer reveals Loesung3, so answer-box and solution-label
    ''' numbers do not match the text-box numbers.
    ''' </summary>
    Private Sub Aufgabe35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe35.Click
        Text3.Text = " 1 + x      a                         " & vbLf &
                     "-------- = ---          x = -------" & vbLf &
                     " 1 - x       b                 a+b"
        Aufgabe35.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub
    Private Sub Aufgabe36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe36.Click
        Text4.Text = "  x + 4         x + 6 " & vbLf &
                     "---------- = ----------          " & vbLf &
                     " 7x + 1       7x + 6"
        Aufgabe36.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub
    Private Sub Aufgabe37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe37.Click
        Text5.Text = "  a - bx       a " & vbLf &
                     "----------- = ---          x =   " & vbLf &
                     "  ax + b       b"
        Aufgabe37.Enabled = False
        Eintrag10.Visible = True
        Eintrag10.Focus()
    End Sub

    Private Sub Aufgabe38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe38.Click
        Text6.Text = " 5x - 1      5x + 2       4x - 1       7x - 2   " & vbLf &
                     "--------- - ---------- - ---------- + ---------- = 1           " & vbLf &
                     " 2x - 1      4x - 2       6x - 3        8x - 4"
        Aufgabe38.Enabled = False
        Loesung6.Visible = True
        Loesung6.Focus()
    End Sub

    Private Sub Aufgabe39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe39.Click
        Text7.Text = "  5x + 3          4x + 9 " & vbLf &
                     "------------ - ------------ = 2          x =  " & vbLf &
                     "  7x - 9           9 - 7x"
        Aufgabe39.Enabled = False
        Eintrag12.Visible = True
        Eintrag12.Focus()
    End Sub
    Private Sub Aufgabe40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe40.Click
        Text8.Text = "7x - 1      5x - 3       8x - 5       9x - 7 " & vbLf &
                        "-------- - --------- + ----------- - ---------- = 0           " & vbLf &
                        "  x - 2      3x - 6      5x - 10      7x - 14"
        Aufgabe40.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub
    Private Sub Aufgabe41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe41.Click
        Text9.Text = " x + 3     2x + 5        x - 5          4x - 3  " & vbLf &
                     "-------- - ---------- - ----------- + ---------- = 0           x = " & vbLf &
                     " x + 1       x + 2       3x + 3        3x + 6"
        Aufgabe41.Enabled = False
        Eintrag14.Visible = True
        Eintrag14.Focus()
    End Sub

    ''' <summary>
    ''' Linear0 and Linear06 are reached through Visual Basic's default form instances, so the shown
    ''' form is whichever single instance that property returns, not a new one.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Linear0.Visible = True
        Me.Close()
    End Sub
    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        Linear06.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Declared from user32 so the calculator window started below can be made topmost, which
    ''' WinForms cannot do for another process's window.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean

    ''' <summary>
    ''' These flags make SetWindowPos ignore its position and size arguments, so the zeros passed
    ''' for them do not move or shrink the window; combined with Or they give 3.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    ''' <summary>
    ''' Holds the most recently started calculator process; it is reassigned on every click and
    ''' disposed in the same handler.
    ''' </summary>
    Dim p As System.Diagnostics.Process

    ''' <summary>
    ''' Starts the calculator, then tries to pin its window above all others; any
    ''' InvalidOperationException from a process that has already gone is swallowed so the click
    ''' never fails.
    ''' </summary>
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        Try
            ' MainWindowHandle is only filled once the process has a window, so waiting for input
            ' idle comes first; the -1 handed on as hWndInsertAfter is the Win32 HWND_TOPMOST
            ' value.
            p.WaitForInputIdle()
            ' Rechner immer im Vordergrund halten
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            ' Disposing releases only this program's handle to the process; the calculator itself
            ' keeps running.
            p.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Only Enter (Chr(13)) triggers a check; other keys pass through to the box unchanged. The
    ''' match is an exact string comparison, so the expected "2,5" uses a decimal comma and "2.5",
    ''' "5/2" or "2,5 " all count as wrong.
    ''' </summary>
    Private Sub Eintrag1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag1.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag1.Text = "2,5" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            Else
                ' The empty test comes after the correct test, so an empty box only prompts and
                ' stays editable for another try; a box holding only spaces is not empty and is
                ' treated as a wrong answer.
                If Me.Eintrag1.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    ' On a wrong answer the box is overwritten, locked and the solution label
                    ' revealed, so the learner sees the result and cannot edit it afterwards.
                    Eintrag1.Text = ("2,5")
                    Eintrag1.ReadOnly = True
                    Loesung1.Visible = True
                    Loesung1.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same three-way check as Eintrag1, but the expected text is "a-b" with no spaces, so "a - b"
    ''' or "-b+a" is rejected; a wrong answer reveals Loesung3.
    ''' </summary>
    Private Sub Eintrag5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag5.Text = "a-b" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            Else
                If Me.Eintrag5.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag5.Text = ("a-b")
                    Eintrag5.ReadOnly = True
                    Loesung3.Visible = True
                    Loesung3.Focus()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Expects exactly "0" for exercise 37; "0,0" or "x=0" is rejected and Loesung5 is revealed.
    ''' </summary>
    Private Sub Eintrag10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag10.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag10.Text = "0" Then
                MsgBox("Richtig")
                Eintrag10.ReadOnly = True
            Else
                If Me.Eintrag10.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag10.Text = ("0")
                    Eintrag10.ReadOnly = True
                    Loesung5.Visible = True
                    Loesung5.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects exactly "6" for exercise 39; a wrong answer reveals Loesung7.
    ''' </summary>
    Private Sub Eintrag12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag12.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag12.Text = "6" Then
                MsgBox("Richtig")
                Eintrag12.ReadOnly = True
            Else
                If Me.Eintrag12.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag12.Text = ("6")
                    Eintrag12.ReadOnly = True
                    Loesung7.Visible = True
                    Loesung7.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Expects exactly "5" for exercise 41; a wrong answer reveals Loesung9.
    ''' </summary>
    Private Sub Eintrag14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag14.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag14.Text = "5" Then
                MsgBox("Richtig")
                Eintrag14.ReadOnly = True
            Else
                If Me.Eintrag14.Text = "" Then
                    MsgBox("Bitte eíne Eingabe machen!")
                Else
                    MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                    Eintrag14.Text = ("5")
                    Eintrag14.ReadOnly = True
                    Loesung9.Visible = True
                    Loesung9.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each LoesungN label opens the PDF for exercise 32+N, so Loesung1 opens exercise 33's PDF and
    ''' Loesung5 opens exercise 37's; keep that offset when adding exercises.
    ''' </summary>
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe33.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe34.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe35.pdf")
    End Sub

    ''' <summary>
    ''' Reached only through Aufgabe36's button, since exercise 36 has no answer box.
    ''' </summary>
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe36.pdf")
    End Sub

    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe37.pdf")
    End Sub

    ''' <summary>
    ''' Shown directly by Aufgabe38's button rather than after a wrong answer.
    ''' </summary>
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe38.pdf")
    End Sub

    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe39.pdf")
    End Sub
    ''' <summary>
    ''' Shown directly by Aufgabe40's button rather than after a wrong answer.
    ''' </summary>
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe40.pdf")
    End Sub
    ''' <summary>
    ''' Last exercise of this form; shown only after a wrong answer in Eintrag14.
    ''' </summary>
    Private Sub Loesung9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9.Click
        Process.Start("https://www.uebungsportal.example/Linear/Linear_Aufgabe41.pdf")
    End Sub
End Class
