''' <summary>
''' Presents word problems on linear equations, one per exercise button: a click writes the problem
''' text into its label, disables the button and reveals either a solution link or an answer box.
''' Answer boxes are checked on Enter against a fixed string. A wrong answer is overwritten with the
''' correct value, locked and paired with its solution link, while a right one is only locked. The
''' field a is reset to 0 by some exercise buttons and read by the check for exercise 62, which
''' reveals its solution link on a right answer only when a is 1. Two labels switch to other forms,
''' and a further handler opens the calculator kept above other windows.
''' </summary>
Public Class Linear09
    ''' <summary>
    ''' Holds the calculator process only during Rechner_Click, which disposes it before returning.
    ''' </summary>
    Private p As Process
    ''' <summary>
    ''' Flags for SetWindowPos; combined they make the call ignore the position and size arguments
    ''' so only the Z order changes.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1
    Public Const SWP_NOMOVE = &H2
    ''' <summary>
    ''' Set to 0 by the handlers for exercises 62, 63, 66 and 66a; read only by Eintrag3_KeyPress to
    ''' decide whether a correct answer also reveals Loesung2.
    ''' </summary>
    Private a As Integer
    ''' <summary>
    ''' Win32 SetWindowPos; its Boolean result is not checked by the caller.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    Private Sub Aufgabe61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe61.Click
        ' Worked: the slow train covers 0.75 km/min, the fast one 1.2 km/min; each runs d/2, and
        ' d/2 ÷ 0.75 = d/2 ÷ 1.2 + 7 gives d/4 = 7, so d = 28 km.
        Text1.Text = "Von Station A nach Station B fährt ein Personenzug ab, der 3 km in 4 Minuten " & vbLf & _
            "zurücklegt. Von Station B geht 7 Minuten später ein Schnellzug, der für 6 km " & vbLf & _
            "5 Minuten braucht. Die beiden Züge treffen sich in der Mitte der Strecke. " & vbLf & _
            "Wie viel km sind es von A nach B?                                    "
        ' Disabling the button makes each exercise a one-time reveal for the life of the form.
        Aufgabe61.Enabled = False
        ' Exercise 61 has no answer box; its solution link is shown and focused at once.
        Loesung1.Visible = True
        Loesung1.Focus()
    End Sub
    Private Sub Aufgabe62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe62.Click
        ' Part a states the speed; the box checks part b: the slow train runs from 7.20 to 12.00,
        ' 14/3 hours, at 45 km/h, which gives the expected 210.
        Text2.Text = "Um 7.20 Uhr fährt ein Personenzug vom Bahnhof ab. Um 8.40 Uhr folgt ihm vom " & vbLf & _
            "selben Bahnhof ein Schnellzug mit einer um 18 km/h höheren Geschwindigkeit." & vbLf & _
            "Er holt den Personenzug um 12.00 Uhr ein.            " & vbLf & _
            "a) Welche Geschwindigkeit hat der Personenzug?      Die Geschwindigkeit ist 45 km/h." & vbLf & _
            vbLf & _
            "b) Wie weit ist der Einholpunkt vom Ausgangsbahnhof entfernt?      "
        Aufgabe62.Enabled = False
        Eintrag3.Visible = True
        Eintrag3.Focus()
        ' With a at 0, a correct entry in Eintrag3 only locks the box, and Loesung2 then appears
        ' only after a wrong entry.
        a = 0
    End Sub
    Private Sub Aufgabe63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe63.Click
        ' Worked: the goods train runs 25 km/h, the passenger train 45 km/h; 25t = 45(t − 4) gives
        ' t = 9, so they meet at 15 Uhr, and 300 ÷ 45 hours after 10 Uhr is 16.40 Uhr.
        Text3.Text = "Die Entfernung von A nach B beträgt 300 km. Von A fährt um 6 Uhr ein Güterzug" & vbLf & _
            "ab, der in B um 18 Uhr ankommt. Um 10 Uhr verlässt A ein Personenzug in            " & vbLf & _
            "Richtung B, der 1,8 mal schneller als der Güterzug ist.            " & vbLf & _
            "a) Um wie viel Uhr holt der Personenzug den Güterzug ein?   " & vbLf & _
            vbLf & _
            "b) Um wie viel Uhr kommt der Personenzug in B an?   "
        Aufgabe63.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe64.Click
        ' Worked: with distance d, the cyclist is 30 km back from B after d/15 + 1 + 2 hours, the
        ' walker reaches d − 30 after (d − 30)/5 hours; equating gives d + 45 = 3d − 90, so d =
        ' 67.5.
        Text4.Text = "Ein Radfahrer und ein Fußgänger bewegen sich gleichzeitig von A nach B, der" & vbLf & _
            "eine legt in der Stunde 5 km, der andere 15 km zurück. Der Radfahrer hält sich" & vbLf & _
            "eine Stunde in B auf und trifft auf dem Rückweg den Fußgänger 30 km            " & vbLf & _
            "von B entfernt. Wie viel Kilometer ist A von B entfernt?                                           A ist von B             km entfernt."
        Aufgabe64.Enabled = False
        Eintrag7.Visible = True
        Eintrag7.Focus()
    End Sub
    Private Sub Aufgabe65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe65.Click
        ' Worked: 22.5t = 60(t − 5) gives t = 8 hours, so A to B is 180 km.
        Text5.Text = "Ein Güterzug, der um 7 Uhr von A abfährt und in der Stunde 22,5 km zurücklegt, " & vbLf & _
            "kommt gleichzeitig mit einem Eilzug, der um 12 Uhr mit einer Geschwindigkeit  " & vbLf & _
            "von 60 km/h in A abgefahren ist, in B an. Wie viel Kilometer ist A von B entfernt?   "
        Aufgabe65.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
    End Sub
    Private Sub Aufgabe66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Aufgabe66.Click
        ' Worked: base b and legs b + 4 give 3b + 8 = 41, so b = 11 and each leg is 15, the value
        ' Eintrag9 expects.
        Text6.Text = "Ein gleichschenkliges Dreieck hat einen Umfang von 41 cm. Wie lang ist ein" & vbLf & _
            "Schenkel in cm, wenn er 4 cm länger als die Grundlinie ist?                   Der Schenkel ist         cm lang. "
        Aufgabe66.Enabled = False
        Eintrag9.Visible = True
        Eintrag9.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe66a_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe66a.Click
        ' Worked: width b and length 2b give 6b = 66, so the length is 22 cm.
        Text6a.Text = "Ein Rechteck, das einen Umfang von 66 cm hat, ist doppelt so lang wie breit. " & vbLf & _
            "Berechnen Sie die Länge des Rechtecks in cm.                                   "
        Aufgabe66a.Enabled = False
        Loesung6a.Visible = True
        Loesung6a.Focus()
        a = 0
    End Sub
    Private Sub Aufgabe67_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe67.Click
        ' Worked: sides 6x and 7x; (7x + 2)(6x − 2) = 42x² − 2x − 4 must equal 42x² − 10, so x = 3
        ' and the smaller side is 18.
        Text7.Text = "Die Seiten eines Rechtecks verhalten sich wie 6:7. Verlängert man die größere " & vbLf & _
            "um 2 cm und verkürzt die kleinere um 2 cm, so nimmt die Fläche um 10 cm² ab" & vbLf & _
            "Wie groß ist die kleinere Seite in cm?                                                                       Sie ist         cm groß."
        Aufgabe67.Enabled = False
        Eintrag11.Visible = True
        Eintrag11.Focus()
    End Sub
    Private Sub Aufgabe68_Click(sender As System.Object, e As System.EventArgs) Handles Aufgabe68.Click
        ' Worked: the area 9b grows to (b + 15)·22/2 = 11b + 165, a rise of 2b + 165 = 194, so the
        ' base is 14.5 cm.
        Text8.Text = "Ein Dreieck hat eine Höhe von 18 cm. Verlängert man die dazugehörige " & vbLf & _
            "Grundlinie um 15 cm und die Höhe um 4 cm, so nimmt die Dreiecksfläche um " & vbLf & _
            "194 cm² zu. Wie lang ist die Grundseite in cm?                                                       "
        Aufgabe68.Enabled = False
        Loesung8.Visible = True
        Loesung8.Focus()
    End Sub
    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        ' Shows the form Linear010 and then closes this one.
        My.Forms.Linear010.Visible = True
        Me.Close()
    End Sub
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        My.Forms.Linear0.Visible = True
        Me.Close()
    End Sub
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        p = Process.Start("calc.exe")
        Try
            p.WaitForInputIdle()
            ' IntPtr(-1) is HWND_TOPMOST, so the calculator stays above other windows; the zero
            ' position and size are ignored because of the two flags.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, (SWP_NOMOVE Or SWP_NOSIZE))
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            ' Dispose releases only this object's handle to the process; the calculator itself
            ' keeps running.
            p.Dispose()
        End Try
    End Sub
    Private Sub Eintrag3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag3.KeyPress
        ' ChrW(13) is Enter; any other key is left to the text box, so the answer is checked only
        ' when Enter is pressed.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            ' The comparison is exact text, so an entry such as "210 " or "0210" falls through to
            ' the wrong-answer branch.
            If Eintrag3.Text = "210" And a <> 1 Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
            ElseIf Eintrag3.Text = "210" And a = 1 Then
                MsgBox("Richtig")
                Eintrag3.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            ElseIf Eintrag3.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong answer is replaced with the correct one and locked, so there is no
                ' retry, but the solution link appears instead.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag3.Text = "210"
                Eintrag3.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag7.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            ' The expected value uses a decimal comma, so "67.5" is treated as wrong and replaced.
            If Eintrag7.Text = "67,5" Then
                MsgBox("Richtig")
                ' A correct answer locks the box without showing Loesung4; that link appears only
                ' after a wrong entry.
                Eintrag7.ReadOnly = True
            ElseIf Eintrag7.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag7.Text = "67,5"
                Eintrag7.ReadOnly = True
                ' Eintrag7 belongs to exercise 64, whose solution link is Loesung4.
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag9.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            If Eintrag9.Text = "15" Then
                MsgBox("Richtig")
                Eintrag9.ReadOnly = True
            ElseIf Eintrag9.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag9.Text = "15"
                Eintrag9.ReadOnly = True
                ' Eintrag9 belongs to exercise 66, whose solution link is Loesung6.
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
        End If
    End Sub
    Private Sub Eintrag11_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Eintrag11.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            If Eintrag11.Text = "18" Then
                MsgBox("Richtig")
                Eintrag11.ReadOnly = True
            ElseIf Eintrag11.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag11.Text = "18"
                Eintrag11.ReadOnly = True
                ' Eintrag11 belongs to exercise 67, whose solution link is Loesung7.
                Loesung7.Visible = True
                Loesung7.Focus()
            End If
        End If
    End Sub
    Private Sub Loesung1_Click(sender As System.Object, e As System.EventArgs) Handles Loesung1.Click
        ' Hands the address of the worked solution for exercise 61 to Process.Start, leaving the
        ' system's default handler to open it; the Loesung handlers below do the same for their
        ' exercises.
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Linear/Linear_Aufgabe61.pdf")
    End Sub
    Private Sub Loesung2_Click(sender As System.Object, e As System.EventArgs) Handles Loesung2.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Linear/Linear_Aufgabe62.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As System.Object, e As System.EventArgs) Handles Loesung3.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Linear/Linear_Aufgabe63.pdf")
    End Sub
    Private Sub Loesung4_Click(sender As System.Object, e As System.EventArgs) Handles Loesung4.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Linear/Linear_Aufgabe64.pdf")
    End Sub
    Private Sub Loesung5_Click(sender As System.Object, e As System.EventArgs) Handles Loesung5.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Linear/Linear_Aufgabe65.pdf")
    End Sub
    Private Sub Loesung6_Click(sender As System.Object, e As System.EventArgs) Handles Loesung6.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Linear/Linear_Aufgabe66.pdf")
    End Sub
    Private Sub Loesung6a_Click(sender As System.Object, e As System.EventArgs) Handles Loesung6a.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Linear/Linear_Aufgabe66a.pdf")
    End Sub
    Private Sub Loesung7_Click(sender As System.Object, e As System.EventArgs) Handles Loesung7.Click
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Linear/Linear_Aufgabe67.pdf")
    End Sub
    Private Sub Loesung8_Click(sender As System.Object, e As System.EventArgs) Handles Loesung8.Click
        ' Exercise 68 has no answer box, so this link is its only solution path.
        System.Diagnostics.Process.Start("https://www.uebungsserver.example/Linear/Linear_Aufgabe68.pdf")
    End Sub
End Class
