''' <summary>
''' Holds only an empty handler for Label3 clicks, so clicking it does nothing.
''' </summary>
Public Class about

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
