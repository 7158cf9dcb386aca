' Serves as a menu form: each label shows another form and hides this one, and the Rechner button
' starts the Windows calculator and pins its window above all non-topmost windows through the
' imported SetWindowPos and its two flag constants.
Imports System.Runtime.InteropServices
Public Class Linear0
    Private p As Process
    <DllImport("user32.dll", EntryPoint:="SetWindowPos", SetLastError:=True)> _
    Private Shared Function SetWindowPos( _
ByVal hWnd As IntPtr, _
ByVal hWndInsertAfter As IntPtr, _
ByVal X As Integer, _
ByVal Y As Integer, _
ByVal cx As Integer, _
ByVal cy As Integer, _
ByVal uFlags As UInteger) As Boolean
    End Function
    Public Const SWP_NOSIZE As Integer = 1
    Public Const SWP_NOMOVE As Integer = 2
    Private Sub Rechner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rechner.Click
        p = Process.Start("calc.exe")
        Try
            p.WaitForInputIdle()
            ' IntPtr(-1) as hWndInsertAfter puts the window in the topmost band; SWP_NOMOVE Or
            ' SWP_NOSIZE (1 Or 2 = 3) makes the zero position and size ignored, so only z-order
            ' changes.
            SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOMOVE Or SWP_NOSIZE)
        Catch ex As InvalidOperationException
            ' calc.exe can hand the calculator on to another process and exit at once (current
            ' Windows); this process then has no window to wait for or to keep on top.
        Finally
            p.Dispose()
        End Try
    End Sub
    Private a As Integer

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Linear01.Visible = True
        ' Hide keeps this form's instance alive rather than closing it.
        Me.Hide()
    End Sub

    Private Sub Label2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label2.Click
        Linear07.Visible = True
        Me.Hide()

    End Sub

    Private Sub Label3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label3.Click
        Linear04.Visible = True
        Me.Hide()

    End Sub
End Class
