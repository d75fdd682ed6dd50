''' <summary>
''' Practice page that follows page 15. Its exercises are not part of this program yet; it holds
''' only the way back to the overview.
''' </summary>
Public Class Folgen_und_Reihen16

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        Folgen_und_Reihen0.Visible = True
        Me.Close()
    End Sub
End Class
