''' <summary>
''' Tests page navigation by raising click events through the Ui helpers, then checking which forms
''' end up visible, hidden or disposed. The tests share the project's default form instances, so a
''' test that opens a page closes it again. The back-link test hides the start page first, so that
''' seeing it visible afterwards proves the click showed it. A nested subclass of the generated
''' application class reaches the protected startup routine to read the main form.
''' </summary>
Public Class NavigationTests
    Private Class Start
        Inherits My.MyApplication

        Function MainFormOnStart() As Form
            ' The protected routine assigns MainForm, which is then returned for comparison.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub TheStartPageIsTheMainForm()
        Assert.Same(My.MyProject.Forms.Integral0, New Start().MainFormOnStart())
    End Sub

    <Theory>
    <InlineData("Label1", GetType(Integral1))>
    <InlineData("Label2", GetType(Integral8))>
    <InlineData("Label3", GetType(Integral12))>
    Sub ATopicOpensItsPageAndHidesTheStartPage(label As String, page As Type)
        Dim start = My.MyProject.Forms.Integral0
        start.Show()
        Click(start.Controls(label))
        Assert.False(start.Visible)
        ' Single throws if no form, or more than one form, of this type is open, so each test must
        ' close what it opened.
        Dim opened = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.GetType() Is page)
        Assert.True(opened.Visible)
        opened.Close()
    End Sub

    <Theory>
    <InlineData(GetType(Integral1))>
    <InlineData(GetType(Integral8))>
    <InlineData(GetType(Integral12))>
    <InlineData(GetType(Integral21))>
    Sub BackShowsTheStartPageAndClosesThePage(page As Type)
        My.MyProject.Forms.Integral0.Hide()
        Dim shown = CType(Activator.CreateInstance(page), Form)
        shown.Show()
        Click(shown.Controls("Label4"))
        Assert.True(My.MyProject.Forms.Integral0.Visible)
        Assert.True(shown.IsDisposed)
    End Sub

    <Fact>
    Sub NextOnPage13OpensPage22()
        Dim page13 As New Integral12()
        page13.Show()
        Click(page13.Label5)
        Assert.True(My.MyProject.Forms.Integral21.Visible)
        Assert.True(page13.IsDisposed)
        My.MyProject.Forms.Integral21.Close()
    End Sub

    <Fact>
    Sub TheCalculatorButtonStartsTheCalculatorOnPath()
        Dim start As New Integral0()
        Click(start.Rechner)
        ' Reads the start page's private field p, expected to hold the process the click started.
        Dim calculator = CType(GetType(Integral0).GetField("p", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(start), Process)
        Try
            Assert.False(calculator.HasExited)
        Finally
            ' Runs in Finally so the process is killed even when the assertion fails.
            calculator.Kill()
            start.Dispose()
        End Try
    End Sub
End Class
