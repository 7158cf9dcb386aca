' Presents four fraction-equation exercises, 42 to 45. Each exercise button writes its equation as
' three lines of text, disables itself, and reveals either a solution link or an answer box. An
' answer box checks its text when Enter is pressed. A wrong answer is replaced by the correct
' value, the box is locked, and a solution link appears. Solution links hand a web address to the
' system to open.
Imports System.Runtime.InteropServices

Public Class Linear06
    ''' <summary>
    ''' Holds the calculator process between Process.Start and Dispose in Rechner_Click.
    ''' </summary>
    Dim p As Process

    ''' <summary>
    ''' Combined with SWP_NOMOVE, this makes SetWindowPos ignore X, Y, cx and cy so that only the
    ''' window's Z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInteger) As Boolean
    End Function

    Private Sub Aufgabe42_Click(sender As Object, e As EventArgs) Handles Aufgabe42.Click
        ' Chr(10) splits the text into numerator, fraction-bar and denominator lines, and the
        ' spaces line them up, so editing one line means re-padding the others.
        Text1.Text = "    ax           bx   " & Chr(10) & "--------- + --------- = a² + b²           " & Chr(10) & " a + b       a - b "
        ' Disabling the button lets each exercise be shown once per opening of this form.
        Aufgabe42.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub

    Private Sub Aufgabe43_Click(sender As Object, e As EventArgs) Handles Aufgabe43.Click
        ' Exercises 43 and 45 end in an "x =" prompt answered in Eintrag3 or Eintrag6, while 42
        ' and 44 lead straight to a solution link.
        Text2.Text = " 2x + 1       2x + 4       2x - 9       4 - 8x" & Chr(10) & "---------- + ---------- + ---------- = ---------           x = - ----- " & Chr(10) & "   x - 1        1 - x          x² - 1        1 - x²                       9"
        Aufgabe43.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub

    Private Sub Aufgabe44_Click(sender As Object, e As EventArgs) Handles Aufgabe44.Click
        Text3.Text = "     1          1         x + 5              x   " & Chr(10) & "---------- - ---- - ------------ + ------------ = 0           " & Chr(10) & "  8 - 4x      8      16 - 4x²       16 + 8x "
        Aufgabe44.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub

    Private Sub Aufgabe45_Click(sender As Object, e As EventArgs) Handles Aufgabe45.Click
        Text4.Text = "  3x - 5       7x - 10            x + 99 " & Chr(10) & "---------- + ----------- + ----------------- = 10           x = " & Chr(10) & "  x + 2          x + 1         x² + 3x + 2 "
        Aufgabe45.Enabled = False
        Eintrag6.Visible = True
        Eintrag6.Focus()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' Shows Linear0 again before this form closes.
        Linear0.Visible = True
        Me.Close()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        Try
            ' Waits until the calculator accepts input so that MainWindowHandle refers to its
            ' window.
            p.WaitForInputIdle()

            ' An hWndInsertAfter of -1 is HWND_TOPMOST, which keeps the calculator above other
            ' windows.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            ' Releases only this Process object; the calculator itself keeps running.
            p.Dispose()
        End Try
    End Sub

    Private Sub Eintrag3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        ' Chr(13) is Enter, and every other key passes through into the box.
        If e.KeyChar = Chr(13) Then
            ' The comparison is on exact text, so "8 " or "+8" counts as wrong and is overwritten
            ' with "8".
            If Eintrag3.Text = "8" Then
                ' Eingabe OK.
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                ' Einträge leer.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' Eintrag falsch.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "8"
                Eintrag3.ReadOnly = True

                ' The solution link appears only after a wrong answer; a right answer leaves it
                ' hidden.
                Loesung2.Visible = True
                Loesung2.Focus()

            End If
        End If
    End Sub

    Private Sub Eintrag6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Follows the same check as Eintrag3, with "2" as the expected text.
            If Eintrag6.Text = "2" Then
                ' Eingabe OK.
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            ElseIf Eintrag6.Text = "" Then
                ' Einträge leer.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' Eintrag falsch.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "2"
                Eintrag6.ReadOnly = True

                Loesung4.Visible = True
                Loesung4.Focus()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Passes the web address to the system, which opens it in the default handler.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Startet die Webseiten-Lösung.
        Process.Start("https://www.uebungsblatt.example/Linear/Linear_Aufgabe42.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        ' Startet die Webseiten-Lösung.
        Process.Start("https://www.uebungsblatt.example/Linear/Linear_Aufgabe43.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        ' Startet die Webseiten-Lösung.
        Process.Start("https://www.uebungsblatt.example/Linear/Linear_Aufgabe44.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        ' Startet die Webseiten-Lösung.
        Process.Start("https://www.uebungsblatt.example/Linear/Linear_Aufgabe45.pdf")
    End Sub
End Class
