Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports PumpingPowerCalc.My

''' <summary>
''' Checks how the program starts: which form the application framework makes its main form, that
''' Loader hides behind each calculator it opens, and that link labels on the calculators never
''' raise a message box or close their form.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartMakesLoaderTheMainForm()
        Dim app = MyProject.Application
        Dim hidden = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are not public on WindowsFormsApplicationBase, so
        ' reflection runs the same step the framework runs at startup and then reads what it set.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.Same(Forms.Loader, GetType(WindowsFormsApplicationBase).GetProperty("MainForm", hidden).GetValue(app))
    End Sub

    <Fact>
    Public Sub LoaderOpensEachCalculatorWhichHidesIt()
        Forms.Loader.Show()
        Forms.Loader.MainButton.PerformClick()
        Assert.True(Forms.main.Visible)
        Assert.False(Forms.Loader.Visible)

        Forms.Loader.Show()
        Forms.Loader.MainForm1Button.PerformClick()
        Assert.True(Forms.MainForm1.Visible)
        Assert.False(Forms.Loader.Visible)
    End Sub

    <Fact>
    Public Sub WebsiteLinksIgnoreAMissingBrowser()
        Dim shown As Form() = {Forms.main, Forms.Equation3, Forms.equation2, Forms.results, Forms.MainForm1}
        Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each f In shown
            f.Show()
            ' Link labels are gathered from the form's own controls and their direct children
            ' only, one level deep.
            For Each link In f.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)().Concat({c})).OfType(Of LinkLabel)()
                ' The protected OnLinkClicked raises LinkClicked as a real click would, and Answer
                ' returning Nothing means no message box opened.
                Assert.Null(Answer("OK", Sub() onLinkClicked.Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})))
            Next
            Assert.True(f.Visible)
        Next
    End Sub
End Class
