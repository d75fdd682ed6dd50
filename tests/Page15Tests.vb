Imports Folgen_und_Reihen1

''' <summary>
''' Ui's constructor shows the overview before this one runs, and Ui.Dispose closes every open form,
''' so My.Forms builds a new page 15 for each test.
''' </summary>
Public Class Page15Tests
    Inherits Ui

    Private ReadOnly page As Folgen_und_Reihen15

    Public Sub New()
        ' Clicking Label15 on the overview opens the page the way a user does, and Open returns
        ' the single visible Folgen_und_Reihen15.
        page = Open(Of Folgen_und_Reihen15)(Forms.Folgen_und_Reihen0.Label15)
    End Sub

    ''' <summary>
    ''' "62.35" with a point counts as wrong and is replaced by "62,35". An empty entry leaves the
    ''' box editable, Loesung1 hidden and the picture shown.
    ''' </summary>
    <Theory>
    <InlineData("62,35", "62,35", "Richtig", True)>
    <InlineData("62.35", "62,35", "Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", True)>
    <InlineData("", "", "Bitte eíne Eingabe machen!", False)>
    Public Sub Aufgabe118ShowsItsTextAndPictureAndChecksTheAnswer(typed As String, shown As String, message As String, done As Boolean)
        Raise(page.Aufgabe1, "Click")
        Assert.False(page.Aufgabe1.Enabled)
        Assert.StartsWith("a) 1 l Alkohol", page.Text1.Text)
        Assert.True(page.Bild1.Visible)
        Assert.True(page.Eintrag1.Visible)
        ' Enter sets the text, raises KeyPress with Enter and returns the text of the message box
        ' the check shows.
        Assert.Equal(message, Enter(page.Eintrag1, typed))
        Assert.Equal(shown, page.Eintrag1.Text)
        Assert.Equal(done, page.Eintrag1.ReadOnly)
        Assert.Equal(done, page.Loesung1.Visible)
        ' The picture is hidden once the answer is settled and stays visible while input is still
        ' missing.
        Assert.Equal(Not done, page.Bild1.Visible)
    End Sub

    <Theory>
    <InlineData("Aufgabe2", "Loesung2")>
    <InlineData("Aufgabe4", "Loesung4")>
    Public Sub Aufgabe119And121ShowAPictureAndTheLoesungButton(title As String, loesung As String)
        ' Controls looks the title up by name, so one theory covers Aufgabe2 and Aufgabe4.
        Raise(page.Controls(title), "Click")
        Assert.False(page.Controls(title).Enabled)
        Assert.True(page.Bild1.Visible)
        Assert.NotNull(page.Bild1.Image)
        Assert.True(page.Controls(loesung).Visible)
    End Sub

    <Theory>
    <InlineData("Aufgabe3", "Text3", "Eintrag3", "Loesung3", "8", "9", "Der Eintrag ist falsch. Die richtige Lösung wird eingetragen.", "a) In einem Gefäß")>
    <InlineData("Aufgabe5", "Text5", "Eintrag5", "Loesung5", "537", "537", "Richtig", "a) Eine Uhr")>
    Public Sub Aufgabe120And122ShowTheirTextAndCheckTheAnswer(title As String, text As String, box As String, loesung As String, typed As String, shown As String, message As String, start As String)
        Raise(page.Controls(title), "Click")
        Assert.StartsWith(start, page.Controls(text).Text)
        Assert.True(page.Controls(box).Visible)
        Assert.Equal(message, Enter(page.Controls(box), typed))
        Assert.Equal(shown, page.Controls(box).Text)
        ' The cast is needed because Controls returns a plain Control, which has no ReadOnly
        ' property.
        Assert.True(DirectCast(page.Controls(box), RichTextBox).ReadOnly)
        Assert.True(page.Controls(loesung).Visible)
    End Sub

    <Fact>
    Public Sub RightClickHidesThePictureAndLeftDragMovesIt()
        Raise(page.Aufgabe2, "Click")
        Dim start = page.Bild1.Location
        ' The MouseEventArgs carry 0,0, so the expected shift comes from the cursor: 700,100 to
        ' 710,120 moves the picture by 10,20.
        Cursor.Position = New Point(700, 100)
        Mouse(page.Bild1, "MouseDown", MouseButtons.Left)
        Cursor.Position = New Point(710, 120)
        Mouse(page.Bild1, "MouseMove", MouseButtons.Left)
        Assert.Equal(New Point(start.X + 10, start.Y + 20), page.Bild1.Location)
        Mouse(page.Bild1, "MouseClick", MouseButtons.Right)
        Assert.False(page.Bild1.Visible)
    End Sub
End Class
