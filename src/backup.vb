' Backs up and restores the SQL Server database Foaed by sending T-SQL BACKUP and RESTORE commands
' through OleDb on the shared connection con. Each button follows the same path: pick a file in a
' dialog, bind its path to the command, call open_conn, execute, then report the result.
' close_conn sits in Finally, so it runs on every path, including a cancelled dialog where
' open_conn was never called. Any exception is shown to the user rather than rethrown.
Imports System.Data.OleDb
Public Class backup

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            If Me.SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' Called Backup Achieve
                Dim cmd As New OleDbCommand
                Dim Querystr_Backup As String
                Querystr_Backup = "backup database Foaed to disk = ? "
                cmd.Parameters.Clear()
                cmd.Parameters.Add("@Path", OleDbType.VarChar).Value = Me.SaveFileDialog1.FileName

                ' The command is attached to con only after open_conn, so the connection is set up
                ' before ExecuteNonQuery runs.
                open_conn()
                cmd.Connection = con
                cmd.CommandText = Querystr_Backup
                cmd.ExecuteNonQuery()
                MessageBox.Show("'" & Me.SaveFileDialog1.FileName & "'" & Space(3) & "لقد تم انشاء نسخة احتياطية من قاعدة البيانات الي المسار    : ", "حفظ النسخة الاحتياطية", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("لم يتم حفظ قاعدة البيانات ")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            close_conn()
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            If Me.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The restore runs only after the user confirms with Yes, because REPLACE
                ' overwrites the existing Foaed database.
                If MessageBox.Show("'" & Me.OpenFileDialog1.FileName & "'" & Space(3) & "هل حقا تريد استرجاع قاعدة البيانات الموجودة بالمسار ", "استرجاع قاعدة البيانات", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                    Dim cmd As New OleDbCommand
                    Dim Querystr As String

                    ' Switching to master first keeps this connection from using Foaed, which the
                    ' restore needs exclusive access to; FILE=1 takes the first backup set and
                    ' STATS=10 reports progress every 10 percent.
                    Querystr = "use master  restore database Foaed From disk = ?  with File=1 , nounload , replace , stats = 10"
                    cmd.Parameters.Clear()
                    cmd.Parameters.Add("@Path", OleDbType.VarWChar).Value = Me.OpenFileDialog1.FileName

                    open_conn()
                    cmd.Connection = con
                    cmd.CommandText = Querystr
                    cmd.ExecuteNonQuery()

                    MessageBox.Show("Restore Complete to File  : " & Me.OpenFileDialog1.FileName, "Complete", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("لقد تراجعت عن استرجاع قاعدة البيانات", "تراجع", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("لم تحدد مسار قاعدة البيانات قاعدة البيانات ")
            End If

        Catch ex As Exception

            ' Every failure is reported as the database being in use, and ex.Message is appended
            ' on a new line to show the actual cause.
            MessageBox.Show("لم يتم عملية استرجاع قاعدة البيانات لانها قيد الاستخدام حاول في وقت لاحق" & vbCrLf & ex.Message)
        Finally
            close_conn()
        End Try
    End Sub
End Class
