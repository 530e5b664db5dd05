Namespace Integral
Public Class Integral12

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Back link: reveals the default start page, then closes this page.
        Integral0.Visible = True
        Me.Close()
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        ' Forward link: shows the default Integral21 instance before this page closes.
        Integral21.Visible = True
        Me.Close()
    End Sub
End Class
End Namespace
