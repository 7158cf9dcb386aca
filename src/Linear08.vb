' Runs one exercise page of ten word problems, tasks 51 to 60, each solved with a linear equation.
' Each task button writes its problem into its label, disables itself, and reveals either a
' solution button or an answer box that takes focus. When Enter is pressed, an answer box compares
' its text with one fixed string. A match locks the box, and an empty box only prompts. Any other
' text is replaced by the right answer, the box is locked and the task's solution button appears.
' Solution buttons open a PDF for each task, two labels switch to other pages, and a calculator
' routine pins the system calculator above other windows.
Imports System.Runtime.InteropServices

Public Class Linear08
    ''' <summary>
    ''' Holds the calculator process only while Rechner_Click waits for it and raises its window; it
    ''' is disposed at the end of that routine.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Win32 SetWindowPos, used here only to change the calculator window's Z-order.
    ''' </summary>
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    End Function
    ''' <summary>
    ''' Win32 flag values; OR-ed together they give 3, so SetWindowPos ignores its position and size
    ''' arguments.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2
    ''' <summary>
    ''' Set to 1 only when the task-54 answer box is filled in by the program; the buttons for tasks
    ''' 54, 56 and 57 reset it to 0.
    ''' </summary>
    Private a As Integer
    ''' <summary>
    ''' Tasks 51, 53, 55, 57 and 59 have no answer box, so their buttons reveal the solution button
    ''' directly; vbLf breaks the label text into lines.
    ''' </summary>
    Private Sub Aufgabe51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe51.Click
        Text1.Text = "In einem Betrieb sind 14 Auszubildende. Es sind 2,5 mal soviel Mädchen wie" & vbLf & "Jungen. Wie viel Jungen sind es?                                                                            "
        ' Disabling the button stops a second click from rewriting the text and moving focus
        ' again.
        Aufgabe51.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()

    End Sub
    Private Sub Aufgabe52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe52.Click
        ' Expects 359: B + x = 10(A − x) gives 521 + x = 4470 − 10x, so 11x = 3949 and x = 359.
        Text2.Text = "A hat 447 €. B hat 521 €. Wie viel € muss A an B abgeben, damit der 10 mal" & vbLf & "soviel wie A hat?                                                                                                   Er muss            € abgeben."
        Aufgabe52.Enabled = False
        Eintrag2.Visible = True
        Eintrag2.Focus()
    End Sub
    Private Sub Aufgabe53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe53.Click
        Text3.Text = "Ein Unternehmen produziert im 4. Quartal monatlich 17 Maschinen mehr, als im" & vbLf & "3. Quartal. Im 2 Halbjahr stellte der Betrieb 291 Maschinen her.            " & vbLf & "Wie viel Maschinen produzierte das Unternehmen monatlich im 3. Quartal?     "
        Aufgabe53.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
    End Sub
    Private Sub Aufgabe54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe54.Click
        ' Expects the total, 18000: G = G/3 + 1200 + G/4 + 1300 + G/5 + 1400 gives 13G/60 = 3900.
        ' Part b's 5800 (4500 + 1300) is already printed in the text.
        Text4.Text = "Der Gewinn einer Lotterie wird nach Vereinbarung unter 3 Spieler verteilt" & vbLf & "A erhält ein Drittel + 1200 €, B ein Viertel + 1300 €, C ein Fünftel + 1400 €." & vbLf & "a) Wie hoch ist der Gewinn in €?                                                                        Der Gewinn beträgt               €.     " & vbLf & vbLf & "b) Wie viel € erhält B?     B erhält 5 800 €."
        Aufgabe54.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
        ' Starts task 54 with the marker cleared, so a 1 can only come from this task's
        ' wrong-answer branch.
        a = 0
    End Sub
    Private Sub Aufgabe55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe55.Click
        Text5.Text = "Die Kosten eines Straßenbaus in Höhe von 178 360 €, sollen auf 2 Gemeinden im" & vbLf & "Verhältnis ihrer Einwohnerzahlen aufgeteilt werden. Die erste Gemeinde hat             " & vbLf & "2450 Einwohner, die zweite 3920.            " & vbLf & "Wie viel € muss die erste Gemeinde insgesamt bezahlen?   "
        Aufgabe55.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub
    Private Sub Aufgabe56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe56.Click
        ' Part a's answer is given in the text. Part b expects 3,24: 1/12 + 1/10 + 1/8 = 37/120 of
        ' the wall per day, so 120/37 ≈ 3.243 days.
        Text6.Text = "a) An einer Mauer arbeiten 3 Maurer. Der erste allein schafft die Mauer in " & vbLf & "    12 Tagen, der zweite in 10 Tagen. Zu dritt brauchen sie 4 Tage. Wie viel Tage" & vbLf & "     braucht der dritte allein?                                                                                             Der dritte braucht 15 Tage.     " & vbLf & "b) Wie viel Tage brauchen sie für die Mauer zusammen, wenn der dritte 8 Tage" & vbLf & "    alleine braucht?                                                                                                           Sie brauchen zusammen             Tage."

        Aufgabe56.Enabled = False
        Eintrag8.Visible = True
        Eintrag8.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe57.Click
        Text7.Text = "a) Wie viel Stunden brauchen 3 Pumpen, um einen Behälter von 1152 l zu füllen,                " & vbLf & "    wenn die erste Pumpe 12 l/min, die zweite 17 l/min und die dritte 19 l/min liefert?    " & vbLf & "b) Wie viel Minuten brauchen sie, wenn die zweite 17 Minuten und die dritte 9                " & vbLf & "    Minuten früher als die erste anfängt?                                 "
        Aufgabe57.Enabled = False
        Loesung7.Visible = True
        Loesung7.Focus()
        a = 0

    End Sub
    Private Sub Aufgabe58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe58.Click
        ' Expects 6000: the third pipe fills 1/4 − 1/15 − 1/20 = 2/15 per hour. That is 1/12 more
        ' than the second pipe's 1/20, and this difference equals 0.5 m³, so the vessel holds 6
        ' m³.
        Text8.Text = "3 Röhren füllen ein Gefäß in 4 Stunden. Die erste füllt es allein in 15 Stunden," & vbLf & "die zweite allein in 20 Stunden. Aus der dritten fließen stündlich 0,5 m³ mehr als " & vbLf & "aus der zweiten. Wie viel Liter fasst das Gefäß?                                                      Das Gefäß fasst             l."
        Aufgabe58.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
    End Sub
    Private Sub Aufgabe59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe59.Click
        Text9.Text = "Zwei Röhren füllen zusammen einen Behälter in 2 Stunden. Die erste braucht" & vbLf & "alleine 5 Stunden. Wie viel Stunden braucht die zweite alleine?                          "
        Aufgabe59.Enabled = False
        Loesung9.Visible = True
        Loesung9.Focus()
    End Sub
    Private Sub Aufgabe60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe60.Click
        ' Expects 6: together they cover 1/10 + 1/15 = 1/6 of the distance per hour.
        Text10.Text = "Ein Auto fährt von A nach B in 10 Stunden. Ein anderes von B nach A in   " & vbLf & "15 Stunden. Nach wie viel Stunden begegnen sie sich, wenn sie gleichzeitig abfahren?   Nach        Stunden."
        Aufgabe60.Enabled = False
        Eintrag13.Visible = True
        Eintrag13.Focus()
    End Sub

    Private Sub Label22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label22.Click
        ' The next page is made visible before this form closes; Label2 below does the same for
        ' the first page.
        Linear09.Visible = True
        Me.Close()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        Linear0.Visible = True
        Me.Close()
    End Sub
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Starts the calculator; its window is then raised above all others.
        p = System.Diagnostics.Process.Start("calc.exe")
        Try
            ' Warten, bis die Anwendung betriebsbereit ist.
            p.WaitForInputIdle()
            ' IntPtr(-1) is HWND_TOPMOST, which keeps the calculator in front of this form.
            ' WaitForInputIdle must return first, or MainWindowHandle may still be zero.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), _
            0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            ' Releases only this program's handle to the process; the calculator keeps running.
            p.Dispose()
        End Try
    End Sub
    Private Sub Eintrag2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag2.KeyPress
        ' Only Enter triggers the check; every other key is typed into the box as usual.
        If e.KeyChar = Chr(13) Then
            ' Plain string equality, so leading or trailing spaces or another number format count
            ' as wrong.
            If Eintrag2.Text = "359" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True


            ElseIf Eintrag2.Text = "" Then
                ' An empty box stays editable and reveals nothing, so the learner can still try.
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' Overwriting the text shows the right value in place of the wrong one before the
                ' box is locked.
                Eintrag2.Text = "359"
                Eintrag2.ReadOnly = True
                ' The solution button appears only after a wrong answer; a correct answer locks
                ' the box without it.
                Loesung2.Visible = True
                Loesung2.Focus()
            End If

        End If
    End Sub
    Private Sub Eintrag4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = Chr(13) Then
            ' Same three-way check as task 52, with 18000 as the expected total.
            If Eintrag4.Text = "18000" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True


            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "18000"
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
                ' The only place the marker is set; it records that the program supplied the
                ' answer.
                a = 1
            End If
        End If
    End Sub
    Private Sub Eintrag8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag8.KeyPress
        If e.KeyChar = Chr(13) Then
            ' The decimal separator must be a comma, so "3.24" falls into the wrong-answer branch.
            If Eintrag8.Text = "3,24" Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True


            ElseIf Eintrag8.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "3,24"
                Eintrag8.ReadOnly = True
                ' The solution button for task 56 is Loesung6, not a control numbered like the
                ' box.
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If

    End Sub
    Private Sub Eintrag11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag11.Text = "6000" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True


            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "6000"
                Eintrag11.ReadOnly = True
                ' Box 11 belongs to task 58, whose solution button is Loesung8.
                Loesung8.Visible = True
                Loesung8.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag13.KeyPress
        If e.KeyChar = Chr(13) Then
            If Eintrag13.Text = "6" Then
                MsgBox("Richtig")
                Eintrag13.ReadOnly = True


            ElseIf Eintrag13.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag13.Text = "6"
                Eintrag13.ReadOnly = True
                ' Box 13 belongs to task 60, whose solution button is Loesung10.
                Loesung10.Visible = True
                Loesung10.Focus()
            End If
        End If
    End Sub
    Private Sub Loesung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung1.Click
        ' Each solution button opens the PDF whose file name carries the same task number, here
        ' 51.
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe51.pdf")
    End Sub
    Private Sub Loesung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe52.pdf")
    End Sub
    Private Sub Loesung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe53.pdf")
    End Sub
    Private Sub Loesung4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe54.pdf")
    End Sub
    Private Sub Loesung5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe55.pdf")
    End Sub
    Private Sub Loesung6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung6.Click
        ' Loesung6 is revealed by the task-56 answer box after a wrong entry.
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe56.pdf")

    End Sub
    Private Sub Loesung7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe57.pdf")
    End Sub
    Private Sub Loesung8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung8.Click
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe58.pdf")
    End Sub
    Private Sub Loesung9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung9.Click
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe59.pdf")
    End Sub
    Private Sub Loesung10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Loesung10.Click
        System.Diagnostics.Process.Start("https://www.beispielseite.example/Linear/Linear_Aufgabe60.pdf")
    End Sub
End Class
