''' <summary>
''' Checks how the tasks on page Integral21 react to clicks, typed answers and mouse actions on the
''' figure. A task button disables itself and reveals its figure, entry box or solution button.
''' Pressing Return in an entry box grades the answer with one message box, locks a graded answer
''' and closes the figure. xUnit builds a new instance of this class for each test, so the
''' constructor shows a fresh page and Dispose frees it, keeping the tests independent.
''' </summary>
Public Class Page22Tests
    Implements IDisposable

    Private ReadOnly page As New Integral21()

    Sub New()
        page.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        page.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the answer, then raises OnKeyPress with character 13, the carriage return that Enter
    ''' produces, as a user would.
    ''' </summary>
    Private Sub Answer(box As RichTextBox, text As String)
        box.Text = text
        Raise(box, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
    End Sub

    <Fact>
    Sub ATaskWithASolutionShowsItsFigureAndSolutionButton()
        Click(page.Aufgabe1)
        Assert.False(page.Aufgabe1.Enabled)
        Assert.True(page.Loesung1.Visible)
        Assert.True(page.Bild1.Visible)
        Assert.NotNull(page.Bild1.Image)
    End Sub

    <Fact>
    Sub ATaskWithAnEntryBoxAddsItsAnswerLine()
        Click(page.Aufgabe2)
        Assert.EndsWith(vbLf & "h =                m ", page.Text2.Text)
        Assert.True(page.Eintrag2.Visible)
        Assert.True(page.Bild1.Visible)
    End Sub

    <Fact>
    Sub TheRightAnswerIsLockedAndClosesTheFigure()
        Click(page.Aufgabe4)
        ' MessageBoxes closes and counts modal forms while the action runs, so exactly one box
        ' must appear.
        Assert.Equal(1, MessageBoxes(Sub() Answer(page.Eintrag4, "829")))
        Assert.True(page.Eintrag4.ReadOnly)
        Assert.False(page.Bild1.Visible)
        Assert.False(page.Loesung4.Visible)
    End Sub

    <Fact>
    Sub AWrongAnswerIsReplacedByTheRightOneAndShowsTheSolution()
        Click(page.Aufgabe6)
        Assert.Equal(1, MessageBoxes(Sub() Answer(page.Eintrag6, "1,5")))
        ' The wrong "1,5" is overwritten with the expected "1,06", written with a decimal comma.
        Assert.Equal("1,06", page.Eintrag6.Text)
        Assert.True(page.Eintrag6.ReadOnly)
        Assert.True(page.Loesung6.Visible)
        Assert.False(page.Bild1.Visible)
    End Sub

    <Fact>
    Sub AnEmptyAnswerOnlyAsksForOne()
        Click(page.Aufgabe2)
        Assert.Equal(1, MessageBoxes(Sub() Answer(page.Eintrag2, "")))
        Assert.False(page.Eintrag2.ReadOnly)
        Assert.False(page.Loesung2.Visible)
        Assert.True(page.Bild1.Visible)
    End Sub

    <Fact>
    Sub OnlyReturnChecksTheAnswer()
        Click(page.Aufgabe2)
        page.Eintrag2.Text = "1"
        ' A key other than Return must open no box and leave the entry editable.
        Assert.Equal(0, MessageBoxes(Sub() Raise(page.Eintrag2, "OnKeyPress", New KeyPressEventArgs("1"c))))
        Assert.False(page.Eintrag2.ReadOnly)
        Assert.True(page.Bild1.Visible)
    End Sub

    <Fact>
    Sub ARightClickClosesTheFigure()
        Click(page.Aufgabe3)
        Raise(page.Bild1, "OnMouseClick", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
        Assert.False(page.Bild1.Visible)
    End Sub

    <Fact>
    Sub ALeftDragMovesTheFigureWithTheCursor()
        Click(page.Aufgabe5)
        Dim before = page.Bild1.Location
        Cursor.Position = New Point(900, 200)
        Raise(page.Bild1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        ' Between press and move the cursor goes from (900,200) to (950,230), an offset of
        ' (50,30), and the figure must shift by the same amount.
        Cursor.Position = New Point(950, 230)
        Raise(page.Bild1, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, 55, 35, 0))
        Assert.Equal(New Point(before.X + 50, before.Y + 30), page.Bild1.Location)
    End Sub
End Class
