''' <summary>
''' Page 1 of the first topic: simple equations, shown as "Aufgabe 1" to "Aufgabe 12". Each
''' AufgabeN has an answer box, each AufgabeNa only a solution button, and the solution files follow
''' the control names (Linear_Aufgabe1a.pdf for Aufgabe1a, shown as "Aufgabe 2").
''' </summary>
Public Class Linear01
    ''' <summary>
    ''' The trailing spaces and "x = " push the text up to the input box placed to its right. Disabling
    ''' the label stops the exercise from being revealed twice.
    ''' </summary>
    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        Text1.Text = "7x - 12 = 3x + 8          x = "
        Aufgabe1.Enabled = False
        ' Showing the answer box only here means it can take no typing or Enter until its exercise
        ' text is on screen. The focus call lets the learner type straight away.
        Eintrag1.Visible = True
        Eintrag1.Focus()
    End Sub
    ''' <summary>
    ''' Rows ending in "a" have no answer box and no check. Clicking reveals the equation and the
    ''' solution button at once, so the text ends in spaces without "x = ".
    ''' </summary>
    Private Sub Aufgabe1a_Click(sender As Object, e As EventArgs) Handles Aufgabe1a.Click
        Text1a.Text = "5x + 17 = 2x - 4          "
        Aufgabe1a.Enabled = False
        Loesung1a.Visible = True
        Loesung1a.Focus()
    End Sub
    ''' <summary>
    ''' Box numbers run odd while row numbers run on, so row n uses Eintrag(2n − 1). Here row 2 uses
    ''' Eintrag3; row 6 uses Eintrag11.
    ''' </summary>
    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Text2.Text = "12 - 3y = 5y - 20          y = "
        Aufgabe2.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
    End Sub
    Private Sub Aufgabe2a_Click(sender As Object, e As EventArgs) Handles Aufgabe2a.Click
        ' The decimal comma shown here matches the comma that the checked rows, such as Eintrag9,
        ' demand in answers.
        Text2a.Text = "4,5x - 2,1 = 1,5x + 3,9          "
        Aufgabe2a.Enabled = False
        Loesung2a.Visible = True
        Loesung2a.Focus()
    End Sub
    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Text3.Text = "9z + 14 - 4z = 2z - 16          z = "
        Aufgabe3.Enabled = False
        Eintrag5.Visible = True
        Eintrag5.Focus()
    End Sub
    Private Sub Aufgabe3a_Click(sender As Object, e As EventArgs) Handles Aufgabe3a.Click
        Text3a.Text = "0,8x + 1,2 = 0,3x - 0,8          "
        Aufgabe3a.Enabled = False
        Loesung3a.Visible = True
        Loesung3a.Focus()
    End Sub
    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        ' The expected answer contains the letter a, so the check in Eintrag7_KeyPress compares
        ' text, not numbers.
        Text4.Text = "6x - 5a = 2x + 7a          x = "
        Aufgabe4.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe4a_Click(sender As Object, e As EventArgs) Handles Aufgabe4a.Click
        Text4a.Text = "3t - 11 + 5t = 2t + 19          "
        Aufgabe4a.Enabled = False
        Loesung4a.Visible = True
        Loesung4a.Focus()
    End Sub
    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        Text5.Text = "1,5x - 2 = 0,5x + 0,5          x = "
        Aufgabe5.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
    End Sub
    Private Sub Aufgabe5a_Click(sender As Object, e As EventArgs) Handles Aufgabe5a.Click
        ' Like the other "a" rows, this equation has no expected answer anywhere in this class;
        ' only its solution file gives one.
        Text5a.Text = "7ax - 3a = 4ax + 9a          "
        Aufgabe5a.Enabled = False
        Loesung5a.Visible = True
        Loesung5a.Focus()
    End Sub
    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        ' The left side collects to 18 − 3x and the right to 5x − 10. The comment in
        ' Eintrag11_KeyPress starts from that reduced form.
        Text6.Text = "18 - 5x + 2x = 4x - 10 + x          x = "
        Aufgabe6.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
    End Sub
    Private Sub Aufgabe6a_Click(sender As Object, e As EventArgs) Handles Aufgabe6a.Click
        Text6a.Text = "11x - 4b - 3x = 5x + 2b          "
        Aufgabe6a.Enabled = False
        Loesung6a.Visible = True
        Loesung6a.Focus()
    End Sub
    Private Sub Label22_Click(sender As Object, e As EventArgs) Handles Label22.Click
        ' The bare form name reaches that page's default instance. Closing this form afterwards
        ' disposes it, so if this page is later reached through its default instance, a fresh one
        ' appears with all rows hidden and unlocked again.
        Linear0.Visible = True
        Me.Close()
    End Sub
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        ' This goes forward to the next page in the same way that Label22 goes back to Linear0.
        Linear02.Visible = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Checking happens only on Enter (Chr(13)). The comparison is exact, with no trimming. A wrong
    ''' answer is overwritten with the correct one and locked, and only then does the solution button
    ''' of its row appear; after a right answer it stays hidden.
    ''' </summary>
    Private Sub Eintrag1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag1.KeyPress
        ' Any key other than Enter passes through untouched, so typing into the box works normally
        ' and nothing is checked until Enter.
        If e.KeyChar = Chr(13) Then
            ' 7x - 12 = 3x + 8 gives 4x = 20, so x = 5.
            If Eintrag1.Text = "5" Then
                MsgBox("Richtig")
                Eintrag1.ReadOnly = True
            ElseIf Eintrag1.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' Once the box is locked, a further Enter runs this check again. The text now
                ' equals "5", so the learner gets "Richtig".
                Eintrag1.Text = "5"
                Eintrag1.ReadOnly = True
                ' Unlike the "a" rows, the solution button for this row is revealed only here,
                ' after a wrong answer.
                Loesung1.Visible = True
                Loesung1.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag3.KeyPress
        If e.KeyChar = Chr(13) Then
            ' 12 - 3y = 5y - 20 gives 32 = 8y, so y = 4.
            If Eintrag3.Text = "4" Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "4"
                Eintrag3.ReadOnly = True
                ' Loesung2 belongs to row 2, whose answer box is Eintrag3, not Eintrag2.
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag5.KeyPress
        If e.KeyChar = Chr(13) Then
            ' 5z + 14 = 2z - 16 gives 3z = -30, so z = -10; MaxLength 3 just fits "-10".
            If Eintrag5.Text = "-10" Then
                MsgBox("Richtig")
                Eintrag5.ReadOnly = True
            ElseIf Eintrag5.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' Writing the answer back also fills the box to its three characters, so nothing
                ' more could be typed even before the lock.
                Eintrag5.Text = "-10"
                Eintrag5.ReadOnly = True
                Loesung3.Visible = True
                Loesung3.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Chr(13) Then
            ' 6x - 5a = 2x + 7a gives 4x = 12a, so x = 3a. The check is case-sensitive, so "3A" is wrong.
            If Eintrag7.Text = "3a" Then
                MsgBox("Richtig")
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' Overwriting "3A" with "3a" means a repeated Enter now reports "Richtig" for the
                ' same row.
                Eintrag7.Text = "3a"
                Eintrag7.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Chr(13) Then
            ' 1,5x - 2 = 0,5x + 0,5 gives x = 2,5. The decimal comma is required, so "2.5" is wrong.
            If Eintrag9.Text = "2,5" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                ' The comma form is written back, so the learner sees the notation the check
                ' expects.
                Eintrag9.Text = "2,5"
                Eintrag9.ReadOnly = True
                Loesung5.Visible = True
                Loesung5.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = Chr(13) Then
            ' 18 - 3x = 5x - 10 gives 28 = 8x, so x = 3,5.
            If Eintrag11.Text = "3,5" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "3,5"
                Eintrag11.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub
    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Process.Start receives the address of the solution PDF and leaves it to the system to
        ' open. No exception is caught here, so a failure to start propagates out of the click
        ' handler.
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe1.pdf")
    End Sub
    Private Sub Loesung1a_Click(sender As Object, e As EventArgs) Handles Loesung1a.Click
        ' Row "a" files reuse the control name, so this button opens the file for the exercise
        ' shown as "Aufgabe 2".
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe1a.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        ' This button appears only after a wrong answer in Eintrag3.
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe2.pdf")
    End Sub
    Private Sub Loesung2a_Click(sender As Object, e As EventArgs) Handles Loesung2a.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe2a.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe3.pdf")
    End Sub
    Private Sub Loesung3a_Click(sender As Object, e As EventArgs) Handles Loesung3a.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe3a.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe4.pdf")
    End Sub
    Private Sub Loesung4a_Click(sender As Object, e As EventArgs) Handles Loesung4a.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe4a.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        ' This file is reached only after Eintrag9 rejected an answer.
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe5.pdf")
    End Sub
    Private Sub Loesung5a_Click(sender As Object, e As EventArgs) Handles Loesung5a.Click
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe5a.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        ' The solution for row 6 shows the reduction from 18 − 5x + 2x = 4x − 10 + x to x = 3,5.
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe6.pdf")
    End Sub
    Private Sub Loesung6a_Click(sender As Object, e As EventArgs) Handles Loesung6a.Click
        ' Like every "a" row, this button is visible as soon as its exercise text is revealed.
        System.Diagnostics.Process.Start("https://www.solutions-site.example/Linear/Linear_Aufgabe6a.pdf")
    End Sub
End Class
