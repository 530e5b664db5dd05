' Runs a sheet of six applied integral tasks in a Windows Forms window. Each task button shows its
' task picture in the shared PictureBox Bild1. Tasks 1, 3 and 5 then reveal a solution link; tasks
' 2, 4 and 6 write the task text and reveal an answer box. Pressing Enter in an answer box
' compares its text with a fixed answer, writes that answer in if the text differs, and hides the
' picture. The picture can be dragged with the left button and hidden with the right; the
' mouse-down handler stores the grab offset that the move handler reads.
Namespace Integral
Public Class Integral21
    ''' <summary>
    ''' Holds the calculator process started by Rechner_Click, so its main window handle can be
    ''' passed to SetWindowPos.
    ''' </summary>
    Dim p As Process

    ''' <summary>
    ''' With SWP_NOSIZE Or SWP_NOMOVE the X, Y, cx and cy arguments are ignored, so only the
    ''' window's z-order changes.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal hWndInsertAfter As IntPtr, ByVal X As Integer, ByVal Y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal uFlags As UInteger) As Boolean
    Public Const SWP_NOSIZE As Integer = &H1
    Public Const SWP_NOMOVE As Integer = &H2
    Dim a As Integer
    ''' <summary>
    ''' x and y hold the offset between the cursor and Bild1's top-left corner, set on MouseDown and
    ''' read on every MouseMove.
    ''' </summary>
    Dim x As Integer
    Dim y As Integer
    Dim newpoint As New Point

    Private Sub Aufgabe1_Click(sender As Object, e As EventArgs) Handles Aufgabe1.Click
        ' Disabling the button lets each task be opened only once per form instance.
        Aufgabe1.Enabled = False
        Loesung1.Visible = True
        Loesung1.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Resources.Aufgabe281
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe2_Click(sender As Object, e As EventArgs) Handles Aufgabe2.Click
        Aufgabe2.Enabled = False
        Text2.Text = "Berechnen Sie die Höhe h, die ein Flugzeug" & vbLf & "erreicht, das 20 s lang mit einer Geschwindig-" & vbLf & "keit von v(t) = - t²/10 + 2,5t steigt.     " & vbLf & "h =                m "
        Eintrag2.Visible = True
        Eintrag2.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Resources.Aufgabe282
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe3_Click(sender As Object, e As EventArgs) Handles Aufgabe3.Click
        Aufgabe3.Enabled = False
        Loesung3.Visible = True
        Loesung3.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Resources.Aufgabe283
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe4_Click(sender As Object, e As EventArgs) Handles Aufgabe4.Click
        ' The vbLf breaks split the task text into lines inside Text4.
        Text4.Text = "Der wasserführende Stollen hat eine Kontur, die " & vbLf &
                     "durch f(x) = - 0,8x² + 3,2 beschrieben wird." & vbLf &
                     "Berechnen Sie die Wassermenge W, die in einer " & vbLf &
                     "Minute durch den Stollen fließt, wenn das Wasser " & vbLf &
                     "bis auf halbe Höhe steht und die Fließgeschwin-" & vbLf &
                     "digkeit 2,5 m/s beträgt.      " & "W =          " & "m³/min"
        Aufgabe4.Enabled = False
        Eintrag4.Visible = True
        Eintrag4.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Resources.Aufgabe284
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe5_Click(sender As Object, e As EventArgs) Handles Aufgabe5.Click
        Aufgabe5.Enabled = False
        Loesung5.Visible = True
        Loesung5.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Resources.Aufgabe285
        Bild1.BringToFront()
    End Sub

    Private Sub Aufgabe6_Click(sender As Object, e As EventArgs) Handles Aufgabe6.Click
        Aufgabe6.Enabled = False
        Text6.Text = "Der Abwasserkanal hat bis zu einer Höhe von" & vbLf &
                     "100 cm eine Außenkontur, die durch " & vbLf &
                     "f(x) = 2x²/50 beschrieben wird. Er wird oben" & vbLf &
                     "durch einen Halbkreis abgeschlossen. Wie" & vbLf &
                     "groß ist das Fassungsvermögen W des Kanals " & vbLf &
                     "pro m?   " & "  W =             m³"
        Eintrag6.Visible = True
        Eintrag6.Focus()
        a = 0
        Bild1.Visible = True
        Bild1.Image = My.Resources.Resources.Aufgabe286
        Bild1.BringToFront()
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        ' Shows the Integral0 form before closing this one, so the user is returned to that form.
        Integral0.Visible = True
        Me.Close()
    End Sub

    Private Sub Rechner_Click(sender As Object, e As EventArgs)
        ' WaitForInputIdle makes sure the calculator has created its main window before
        ' MainWindowHandle is read.
        p = Process.Start("calc.exe")
        p.WaitForInputIdle()
        ' An insert-after handle of -1 is HWND_TOPMOST, which keeps the calculator above this
        ' form.
        SetWindowPos(p.MainWindowHandle, New IntPtr(-1), 0, 0, 0, 0, SWP_NOSIZE Or SWP_NOMOVE)
    End Sub

    Private Sub Eintrag2_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag2.KeyPress
        If e.KeyChar = System.Convert.ToChar(System.Windows.Forms.Keys.Return) Then
            ' The check is an exact string match with a decimal comma, so "233.3" or "233,33" go
            ' to the wrong-answer branch. For example, integrating v(t) = -t²/10 + 2,5t from 0 to
            ' 20 gives -20³/30 + 1,25·20², that is -266,67 + 500, or about 233,3.
            If Eintrag2.Text = "233,3" Then
                MsgBox("Richtig")
                Eintrag2.ReadOnly = True
            ElseIf Eintrag2.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                ' A wrong entry is replaced by the correct value, locked, and the solution link is
                ' revealed.
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag2.Text = "233,3"
                Eintrag2.ReadOnly = True
                Loesung2.Visible = True
                Loesung2.Focus()
            End If
            ' The text is empty here only after the empty-entry branch, so the picture is hidden
            ' whenever an answer was accepted or filled in.
            If Eintrag2.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Eintrag4_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag4.KeyPress
        If e.KeyChar = System.Convert.ToChar(System.Windows.Forms.Keys.Return) Then
            ' Same exact-match rule as Eintrag2, here with the whole number "829".
            If Eintrag4.Text = "829" Then
                MsgBox("Richtig")
                Eintrag4.ReadOnly = True
            ElseIf Eintrag4.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag4.Text = "829"
                Eintrag4.ReadOnly = True
                Loesung4.Visible = True
                Loesung4.Focus()
            End If
            If Eintrag4.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Eintrag6_Keypress(sender As Object, e As KeyPressEventArgs) Handles Eintrag6.KeyPress
        If e.KeyChar = System.Convert.ToChar(System.Windows.Forms.Keys.Return) Then
            ' Same exact-match rule, with the decimal comma in "1,06".
            If Eintrag6.Text = "1,06" Then
                MsgBox("Richtig")
                Eintrag6.ReadOnly = True
            ElseIf Eintrag6.Text = "" Then
                MsgBox("Bitte eíne Eingabe machen!")
            Else
                MsgBox("Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.")
                Eintrag6.Text = "1,06"
                Eintrag6.ReadOnly = True
                Loesung6.Visible = True
                Loesung6.Focus()
            End If
            If Eintrag6.Text <> "" Then
                Bild1.Visible = False
            End If
        End If
    End Sub

    Private Sub Loesung1_Click(sender As Object, e As EventArgs) Handles Loesung1.Click
        ' Process.Start with an address hands it to the shell, which opens the task's solution
        ' document in the default handler.
        Process.Start("https://www.pdf-archiv.example/Integral/Integral_Aufgabe281.pdf")
    End Sub

    Private Sub Loesung2_Click(sender As Object, e As EventArgs) Handles Loesung2.Click
        Process.Start("https://www.pdf-archiv.example/Integral/Integral_Aufgabe282.pdf")
    End Sub
    Private Sub Loesung3_Click(sender As Object, e As EventArgs) Handles Loesung3.Click
        Process.Start("https://www.pdf-archiv.example/Integral/Integral_Aufgabe283.pdf")
    End Sub

    Private Sub Loesung4_Click(sender As Object, e As EventArgs) Handles Loesung4.Click
        Process.Start("https://www.pdf-archiv.example/Integral/Integral_Aufgabe284.pdf")
    End Sub

    Private Sub Loesung5_Click(sender As Object, e As EventArgs) Handles Loesung5.Click
        Process.Start("https://www.pdf-archiv.example/Integral/Integral_Aufgabe285.pdf")
    End Sub

    Private Sub Loesung6_Click(sender As Object, e As EventArgs) Handles Loesung6.Click
        Process.Start("https://www.pdf-archiv.example/Integral/Integral_Aufgabe286.pdf")
    End Sub

    Private Sub Bild1_MouseClick(sender As Object, e As MouseEventArgs) Handles Bild1.MouseClick
        ' A right click hides the picture; the task's button stays disabled.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Bild1.Visible = False
            Exit Sub
        End If
    End Sub
    Private Sub Bild1_MouseDown(sender As Object, e As MouseEventArgs) Handles Bild1.MouseDown
        ' MousePosition is in screen coordinates. For example, with the cursor at (500, 300) and
        ' the picture at (120, 80), the offset is (380, 220).
        x = MousePosition.X - Bild1.Location.X
        y = MousePosition.Y - Bild1.Location.Y
        Bild1.BringToFront()

    End Sub

    Private Sub Bild1_MouseMove(sender As Object, e As MouseEventArgs) Handles Bild1.MouseMove

        If e.Button = Windows.Forms.MouseButtons.Left Then


            ' The same offset is subtracted from the current cursor position, so moving the cursor
            ' to (510, 305) puts the picture at (130, 85) and the grab point stays under the
            ' cursor.
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Bild1.Location = newpoint
            ' DoEvents lets the form repaint while the picture is being dragged.
            Application.DoEvents()

        End If
    End Sub

    Private Sub Integral21_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
