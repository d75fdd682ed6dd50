''' <summary>
''' Overview of the practice pages. A link shows its page and hides the overview; the page's
''' "zurück" label shows the overview again.
''' </summary>
Public Class Folgen_und_Reihen0

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click
        My.Forms.Folgen_und_Reihen15.Visible = True
        Me.Visible = False
    End Sub

    Private Sub Label23_Click(sender As Object, e As EventArgs) Handles Label23.Click
        My.Forms.Folgen_und_Reihen23.Visible = True
        Me.Visible = False
    End Sub
End Class
