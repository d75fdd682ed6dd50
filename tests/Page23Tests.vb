Imports Folgen_und_Reihen1

''' <summary>
''' The overview is shown by Ui before each test, and every form is closed after it.
''' </summary>
Public Class Page23Tests
    Inherits Ui

    Private ReadOnly page As Folgen_und_Reihen23

    Public Sub New()
        page = Open(Of Folgen_und_Reihen23)(Forms.Folgen_und_Reihen0.Label23)
    End Sub

    ''' <summary>
    ''' "22" counts as wrong and is replaced by "22,2". An empty entry leaves the box editable and
    ''' Loesung1 hidden.
    ''' </summary>
    <Theory>
    <InlineData("22,2", "22,2", "Richtig", True)>
    <InlineData("22", "22,2", "Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", True)>
    <InlineData("", "", "Bitte eíne Eingabe machen!", False)>
    Public Sub Aufgabe170ShowsItsTextAndChecksTheAnswer(typed As String, shown As String, message As String, done As Boolean)
        Raise(page.Aufgabe1, "Click")
        Assert.False(page.Aufgabe1.Enabled)
        Assert.StartsWith("a) Wie lange", page.Text1.Text)
        Assert.True(page.Eintrag1.Visible)
        Assert.Equal(message, Enter(page.Eintrag1, typed))
        Assert.Equal(shown, page.Eintrag1.Text)
        Assert.Equal(done, page.Eintrag1.ReadOnly)
        Assert.Equal(done, page.Loesung1.Visible)
    End Sub

    <Fact>
    Public Sub Aufgabe171ShowsTheLoesungButton()
        ' The Aufgabe2 test types no answer. After one click the title is disabled and Loesung2 is
        ' shown.
        Raise(page.Aufgabe2, "Click")
        Assert.False(page.Aufgabe2.Enabled)
        Assert.True(page.Loesung2.Visible)
    End Sub
End Class
