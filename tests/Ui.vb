''' <summary>
''' Drives the program's forms as a user does: events are raised through the controls' own
''' OnClick and OnKeyPress, so the designer's Handles wiring runs.
''' </summary>
Module Ui
    Private Sub Raise(control As Control, method As String, args As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {args})
    End Sub

    Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Types the text into the box and presses Enter. Message boxes are closed as they appear,
    ''' and their texts returned.
    ''' </summary>
    Function Answer(box As Control, text As String) As List(Of String)
        box.Text = text
        Dim messages As New List(Of String)
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick,
                Sub()
                    For Each shown In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name.Contains("MessageBox")).ToList()
                        messages.Add(CStr(shown.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(shown)))
                        shown.Close()
                    Next
                End Sub
            timer.Start()
            Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        End Using
        Return messages
    End Function

    ''' <summary>The default instance of a page, as the program's own code reaches it.</summary>
    Function Page(name As String) As Form
        Return CType(CallByName(My.Forms, name, CallType.Get), Form)
    End Function

    ''' <summary>A new instance of a page, shown.</summary>
    Function Show(name As String) As Form
        Dim form = CType(Activator.CreateInstance(GetType(Linear0).Assembly.GetType("Lineare_Gleichungen_neu." & name)), Form)
        form.Show()
        Return form
    End Function

    Function Named(form As Form, prefix As String) As List(Of Control)
        Return form.Controls.Cast(Of Control)().Where(Function(c) c.Name.StartsWith(prefix)).ToList()
    End Function

    Function Labelled(form As Form, text As String) As Control
        Return form.Controls.Cast(Of Control)().SingleOrDefault(Function(c) c.Text = text)
    End Function

    ''' <summary>Writes a shell script that can be run as a program.</summary>
    Sub WriteProgram(path As String, script As String)
        Directory.CreateDirectory(IO.Path.GetDirectoryName(path))
        File.WriteAllText(path, "#!/bin/sh" & vbLf & script & vbLf)
        Process.Start("chmod", "+x """ & path & """").WaitForExit()
    End Sub
End Module
