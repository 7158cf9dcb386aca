' Runs a worksheet form of word problems on linear equations, mostly mixture tasks. Each exercise
' button writes its problem text into a label and disables itself so it runs once. It then reveals
' either an answer box or, for exercises with no box, the solution button directly. Pressing Enter
' in an answer box compares the text exactly with a fixed answer; a wrong, non-empty entry is
' replaced by the right one, the box is locked and the matching solution button appears. Solution
' buttons pass a document address to Process.Start, and a label leads back to the Linear0 form.
Imports System.Runtime.InteropServices

Public Class Linear010
    ''' <summary>
    ''' Handle to the started calculator, used only within Rechner_Click and disposed at its end.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Combined as NOSIZE Or NOMOVE = 3, these flags make SetWindowPos ignore X, Y, cx and cy, so
    ''' only the window's z-order changes.
    ''' </summary>
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2
    ''' <summary>
    ''' Win32 call used to pin the calculator window above other windows; SetLastError lets a
    ''' failure be read through Marshal.GetLastWin32Error.
    ''' </summary>
    <DllImport("user32.dll", SetLastError:=True)> _
    Private Shared Function SetWindowPos(ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Int32, ByVal Y As Int32, ByVal cx As Int32, ByVal cy As Int32, ByVal uFlags As UInt32) As Boolean
    End Function
    Dim a As Integer

    Private Sub Aufgabe69_Click(sender As Object, e As EventArgs) Handles Aufgabe69.Click
        ' Worked: (a+c)/2·80 = 2000 gives a+c = 50; with 3k+5k = 50, k = 6.25 and the shorter side
        ' 3k = 18.75, the value Eintrag1_KeyPress expects.
        Text1.Text = "Ein Trapez hat eine Fläche von 2000 cm² und eine Höhe von 80 cm. " + vbLf + "Die parallelen Seiten verhalten sich wie 3:5." + vbLf + "Wie lang ist die kürzere parallele Seite in cm?                                        Sie ist               cm lang."
        Aufgabe69.Enabled = False
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub

    Private Sub Aufgabe70_Click(sender As Object, e As EventArgs) Handles Aufgabe70.Click
        ' This exercise has no answer box, so the solution button is shown at once.
        Text2.Text = "a) Wie viel kg Wasser muss man aus 48 kg 12% igem Salzwasser verdunsten," + vbLf + "damit 20% iges Salzwasser entsteht?                                                                      " + vbLf + vbLf + "b) Wie viel Salz müsste man hinzufügen, um dasselbe Ergebnis zu erzielen?   "
        Aufgabe70.Enabled = False
        Loesung2.Visible = True
        Loesung2.Focus()
        a = 0

    End Sub

    Private Sub Aufgabe71_Click(sender As Object, e As EventArgs) Handles Aufgabe71.Click
        ' Worked: removing 20 l of 90% alcohol takes out 18 l of alcohol, so 0.9V − 18 = 0.75V and
        ' V = 120, the value Eintrag4 expects.
        Text3.Text = "Ein Gefäß enthält 90% igen Alkohol. Entnimmt man 20 Liter und ersetzt sie " + vbLf + "durch Wasser entsteht 75% iger Alkohol.           " + vbLf + "Wie viel Liter enthielt das Gefäß?                                                                     Das Gefäß enthielt           Liter."
        Aufgabe71.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
    End Sub

    Private Sub Aufgabe72_Click(sender As Object, e As EventArgs) Handles Aufgabe72.Click
        ' Like Aufgabe70, this one is answered only through its solution button, Loesung4.
        Text4.Text = "Aus 58% igem und 84% igem Alkohol sollen 195 l mit 74% igem Alkohol " + vbLf + "hergestellt werden.            " + vbLf + "Wie viel Liter 58 % igen braucht man?                                                        "
        Aufgabe72.Enabled = False
        Loesung4.Visible = True
        Loesung4.Focus()
    End Sub

    Private Sub Aufgabe73_Click(sender As Object, e As EventArgs) Handles Aufgabe73.Click
        Aufgabe73.Enabled = False
        ' Worked: 50 l at 87% hold 43.5 l alcohol, which at 80% makes 54.375 l in total, so 4.375
        ' l of water, matching Eintrag6.
        Text5.Text = "50 Liter Spiritus von 87 % sollen durch Wasserzusatz auf 80 % verdünnt " + vbLf + "werden. Wie viel l Wasser braucht man dazu?                                          Man braucht               l Wasser. "
        Eintrag6.Visible = True
        Eintrag6.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe73a_Click(sender As Object, e As EventArgs) Handles Aufgabe73a.Click
        Aufgabe73a.Enabled = False
        ' No answer box here either; Loesung5a is shown at once.
        Text5a.Text = "70 Liter Spiritus von 80 % sollen durch Wasserentzug auf 90% konzentriert" + vbLf + "werden. Wie viel l Wasser muss man entziehen?                                       "
        Loesung5a.Visible = True
        Loesung5a.Focus()
        a = 0
    End Sub

    Private Sub Aufgabe73b_Click(sender As Object, e As EventArgs) Handles Aufgabe73b.Click
        Aufgabe73b.Enabled = False
        ' Worked: (50·80 + 70·85)/120 = 9950/120 ≈ 82.92, which Eintrag8_KeyPress accepts only as
        ' the text "83".
        Text5b.Text = "50 Liter Spiritus zu 80 % werden mit 70 Liter zu 85 % gemischt. Wie viel " + vbLf + "prozentig ist die Mischung?                                                                        Die Mischung ist         % ig. "
        Eintrag8.Visible = True
        Eintrag8.Focus()
        a = 0
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        ' Shows the default instance of Linear0 before closing this form, so the user returns to
        ' it.
        My.Forms.Linear0.Visible = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Starts the calculator and makes its window topmost so it stays above this form; the Try
    ''' covers only the window calls, not the start itself.
    ''' </summary>
    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        p = Process.Start("calc.exe")
        Try
            p.WaitForInputIdle()
            ' New IntPtr(-1) is HWND_TOPMOST; the Boolean result is not checked, so a failed call
            ' leaves the window at its normal z-order.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            ' Releases this form's handle to the process only; the calculator keeps running.
            p.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Only Enter (character 13) triggers the check. The match is on exact text, so the decimal
    ''' comma is needed: "18.75" or " 18,75" count as wrong and are overwritten with "18,75".
    ''' </summary>
    Private Sub Eintrag1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        If (e.KeyChar = ChrW(13)) Then
            If (Eintrag1.Text = "18,75") Then
                MsgBox("Richtig")
                ' A correct answer locks the box but does not reveal Loesung1; only the
                ' wrong-answer branch does.
                Eintrag1.ReadOnly = True
            ElseIf (Eintrag1.Text = "") Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag1.Text = "18,75"
                Eintrag1.ReadOnly = True
                Loesung1.Visible = True
                Loesung1.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same check as Eintrag1_KeyPress with "120"; a wrong entry reveals Loesung3.
    ''' </summary>
    Private Sub Eintrag4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If (e.KeyChar = ChrW(13)) Then
            If (Eintrag4.Text = "120") Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf (Eintrag4.Text = "") Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "120"
                Eintrag4.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same pattern; expects "4,375" with comma and all three decimals, so a rounded "4,38" is
    ''' rejected.
    ''' </summary>
    Private Sub Eintrag6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress
        If (e.KeyChar = ChrW(13)) Then
            If (Eintrag6.Text = "4,375") Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            ElseIf (Eintrag6.Text = "") Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "4,375"
                Eintrag6.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same pattern for Aufgabe73b; a wrong entry reveals Loesung5b.
    ''' </summary>
    Private Sub Eintrag8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag8.KeyPress
        If (e.KeyChar = ChrW(13)) Then
            If (Eintrag8.Text = "83") Then
                MsgBox("Richtig")
                Eintrag8.ReadOnly = True
            ElseIf (Eintrag8.Text = "") Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag8.Text = "83"
                Eintrag8.ReadOnly = True
                Loesung5b.Visible = True
                Loesung5b.Focus()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Opens the worked solution for Aufgabe69 by passing its address to Process.Start; each
    ''' Loesung handler below does the same for its own exercise.
    ''' </summary>
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        Process.Start("https://www.loesungen.example/Linear/Linear_Aufgabe69.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.loesungen.example/Linear/Linear_Aufgabe70.pdf")
    End Sub

    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.loesungen.example/Linear/Linear_Aufgabe71.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.loesungen.example/Linear/Linear_Aufgabe72.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        ' Reached only after a wrong answer in Eintrag6.
        Process.Start("https://www.loesungen.example/Linear/Linear_Aufgabe73.pdf")
    End Sub
    Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        Process.Start("https://www.loesungen.example/Linear/Linear_Aufgabe73a.pdf")
    End Sub

    ''' <summary>
    ''' Reached only after a wrong answer in Eintrag8.
    ''' </summary>
    Private Sub Loesung5b_Click(sender As Object, e As EventArgs) Handles Loesung5b.Click
        Process.Start("https://www.loesungen.example/Linear/Linear_Aufgabe73b.pdf")
    End Sub
End Class
