Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Public Class StartTests
    Inherits Ui

    <Fact>
    Public Sub MainFormIsTheOverview()
        Dim app = Folgen_und_Reihen1.My.MyProject.Application
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' OnCreateMainForm is protected, so the test calls it through reflection and then reads
        ' the MainForm that it set.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Assert.Same(Forms.Folgen_und_Reihen0, GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app))
    End Sub

    <Theory>
    <InlineData("Label15", "Folgen_und_Reihen15")>
    <InlineData("Label23", "Folgen_und_Reihen23")>
    Public Sub LinkShowsItsPageAndZurueckShowsTheOverviewAgain(link As String, name As String)
        ' Open(Of Form) accepts whichever form the link shows, and the name check then tells which
        ' page it was.
        Dim page = Open(Of Form)(Forms.Folgen_und_Reihen0.Controls(link))
        Assert.Equal(name, page.Name)
        Assert.False(Forms.Folgen_und_Reihen0.Visible)
        Raise(page.Controls("Label4"), "Click")
        Assert.True(Forms.Folgen_und_Reihen0.Visible)
        ' Label4 closes the page rather than hiding it, so the page is disposed while the overview
        ' becomes visible again.
        Assert.True(page.IsDisposed)
    End Sub

    <Fact>
    Public Sub MehrOnPage15ShowsPage16WhoseZurueckShowsTheOverview()
        Dim page15 = Open(Of Folgen_und_Reihen1.Folgen_und_Reihen15)(Forms.Folgen_und_Reihen0.Label15)
        ' Label22 on page 15 opens page 16 and closes page 15.
        Raise(page15.Label22, "Click")
        Assert.True(page15.IsDisposed)
        ' Page 16 has no link on the overview for Open to click, so it is found among the open
        ' forms. Single also fails if more than one exists.
        Dim page16 = Application.OpenForms.OfType(Of Folgen_und_Reihen1.Folgen_und_Reihen16)().Single()
        Assert.True(page16.Visible)
        Raise(page16.Label4, "Click")
        Assert.True(page16.IsDisposed)
        Assert.True(Forms.Folgen_und_Reihen0.Visible)
    End Sub
End Class
