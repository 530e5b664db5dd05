Namespace Integral
Public Class Integral0
    Private p As Process
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2

    Dim a As Integer
    Dim x As Integer
    Dim y As Integer
    Dim newpoint As New Point

    Private Sub Rechner_Click(sender As Object, e As EventArgs) Handles Rechner.Click

        p?.Dispose()
        p = Process.Start("calc.exe")
        ' Waiting until the calculator accepts input gives it time to create its main window, so
        ' MainWindowHandle is set before SetWindowPos uses it. A launcher that has handed the
        ' calculator to another process and exited has no window to wait for or to keep on top.
        Try
            p.WaitForInputIdle()
        Catch ex As InvalidOperationException
            Exit Sub
        End Try

        ' Passing -1 (HWND_TOPMOST) keeps the calculator above other windows. SWP_NOSIZE and
        ' SWP_NOMOVE make the zero position and size arguments ignored.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click
        Integral1.Visible = True
        Me.Hide()

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        Integral8.Visible = True
        Me.Hide()
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Integral12.Visible = True
        Me.Hide()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)
        Integral1.Visible = True
        Me.Hide()
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs)
        Integral1.Visible = True
        Me.Hide()
    End Sub


End Class
End Namespace
