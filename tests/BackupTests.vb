''' <summary>
''' Backup and restore through the backup form, against the stand-in server's database Foaed.mdb
''' in the working directory. The folder stays between runs, since the file dialogs reopen the
''' last one they used.
''' </summary>
Public Class BackupTests
    Implements IDisposable

    ''' <summary>
    ''' Fixed folder under the temp path; the constructor empties it and makes it the working
    ''' directory before each test.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "UsefulnessTests")
    Private ReadOnly database As String = Path.Combine(folder, "Foaed.mdb")
    Private ReadOnly bak As String = Path.Combine(folder, "Foaed.bak")
    ''' <summary>
    ''' xUnit builds a new class instance for every test, so each test gets its own backup form.
    ''' </summary>
    Private ReadOnly form As New backup

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Clears files left by earlier tests, so a test that lists the folder sees only the
        ' database file.
        For Each f As String In Directory.GetFiles(folder)
            File.Delete(f)
        Next
        ' The connection's Data Source is ".", so the database path is resolved against the
        ' working directory when a command runs, and lands on Foaed.mdb here.
        Environment.CurrentDirectory = folder
        ' Known content lets the tests tell the live database ("first") apart from a backup
        ' ("earlier").
        File.WriteAllText(database, "first")
        ' PerformClick does nothing on a button that cannot be selected, and buttons of a hidden
        ' form cannot be, so the form is shown first.
        form.Show()
    End Sub

    Private Sub Click(ByVal button As String)
        ' The modal windows this click opens are answered by the Dialogs timer during the nested
        ' message loop, and the click returns only after they close.
        CType(form.Controls(button), Button).PerformClick()
        form.Close()
    End Sub

    <Fact()> _
    Public Sub BackupCopiesDatabaseToChosenFile()
        Using d As New Dialogs
            d.Answer("Save", bak)
            d.Answer("OK")
            Click("Button1")
            Assert.Equal("first", File.ReadAllText(bak))
            ' Shown(1) is the message after the save dialog, which must begin with the quoted
            ' backup path.
            Assert.StartsWith("'" & bak & "'", d.Shown(1))
        End Using
    End Sub

    <Fact()> _
    Public Sub BackupCancelledWritesNothing()
        Using d As New Dialogs
            d.Answer("Cancel")
            d.Answer("OK")
            Click("Button1")
            Assert.Equal("لم يتم حفظ قاعدة البيانات ", d.Shown(1))
            Assert.Equal(New String() {database}, Directory.GetFiles(folder))
        End Using
    End Sub

    <Fact()> _
    Public Sub RestoreYesReplacesDatabase()
        File.WriteAllText(bak, "earlier")
        Using d As New Dialogs
            d.Answer("Open", bak)
            ' Answers go to the open dialog, the confirmation and the closing message in that
            ' order, so Shown(2) is the third window.
            d.Answer("Yes")
            d.Answer("OK")
            Click("Button2")
            Assert.Equal("earlier", File.ReadAllText(database))
            Assert.Equal("Restore Complete to File  : " & bak, d.Shown(2))
        End Using
    End Sub

    <Fact()> _
    Public Sub RestoreNoLeavesDatabase()
        File.WriteAllText(bak, "earlier")
        Using d As New Dialogs
            d.Answer("Open", bak)
            d.Answer("No")
            d.Answer("OK")
            Click("Button2")
            Assert.Equal("first", File.ReadAllText(database))
            Assert.Equal("لقد تراجعت عن استرجاع قاعدة البيانات", d.Shown(2))
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls Dispose after every test, releasing that test's form.
        form.Dispose()
    End Sub
End Class
