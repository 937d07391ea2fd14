''' <summary>
''' Opens the backup form or the about form modally from two menu items, creating a new instance on
''' each click.
''' </summary>
Public Class mainform

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim frm As New backup
        frm.ShowDialog()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim frm As New about
        frm.ShowDialog()
    End Sub
End Class
