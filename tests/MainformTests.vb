<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainformTests

    <Fact()> _
    Public Sub MenuOpensBackupAndAbout()
        Using d As New Dialogs, main As New mainform
            ' Each click opens a modal form that Dialogs records by Name and dismisses, so the
            ' next click can run.
            main.Menu.MenuItems(0).PerformClick()
            main.Menu.MenuItems(1).PerformClick()
            Assert.Equal(New String() {"backup", "about"}, d.Shown.ToArray())
        End Using
    End Sub
End Class
