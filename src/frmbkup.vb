Imports System
Imports System.IO
Imports System.Data.SqlClient

Imports Microsoft.VisualBasic
Public Class frmbkup
#Region "Fields"

    Private sqlstr As String
    ''' <summary>
    ''' Set once when the form is created, so every backup from this window targets the same file
    ''' name (Start Backup overwrites it WITH INIT, as RESTORE reads a file's first backup set);
    ''' the hour is two digits, month and day are unpadded.
    ''' </summary>
    Private fname As String = "posdbase" & "-" & Format(Date.Now, "yyyy-M-d HH.bak")
    Private fdname As String = ("bk") + Format(Date.Now, "yyyy-M-d")
    Private path As String = "D:\pellaBex.Software\dbbkup\"
    Private restorefilepath As String
    Private Property Response As Object

#End Region

#Region "Methods"

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Backup Database
        Dim filename1 As String = String.Empty
        Dim backupPath As String = String.Empty
        Try
            If Not Directory.Exists(path & fdname) Then
                Directory.CreateDirectory(path & fdname)
            End If
            Dim DBName As String
            DBName = "posdbase"


            If System.IO.File.Exists("D:\pellaBex.Software\Data\posdbase.mdf") Then
                backupPath = path & fdname & "\" & fname
                sqlstr = "BACKUP DATABASE [" & DBName & "] TO DISK='" & backupPath & "' WITH INIT"
                cmd = New SqlClient.SqlCommand(sqlstr, cn)
                Connection()
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                cn.Close()
                lblbkpath.Text = backupPath
                MsgBox("Database Backup has been Created Successfully!")
                ListBox1.Items.Add("\bk" + Format(Date.Now, "yyyy-M-d HH") + ".bak")
            Else
                MsgBox("No backup was taken: the database file D:\pellaBex.Software\Data\posdbase.mdf is not on this computer.")
            End If
        Catch myerror As Exception
            MsgBox(myerror.Message)
        End Try
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so any key pressed over any control closes the form.
    ''' </summary>
    Private Sub keyhandler(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Me.Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'restore Dtabase
        Try
            ' With nothing selected, SelectedIndex is -1 and this throws; the Catch below shows it.
            Dim resvalue As String = ListBox2.Items.Item(ListBox2.SelectedIndex)
            Dim backupPath As String = String.Empty
            Dim DBName As String = "posdbase"
            ' The pre-restore backup runs only while today's folder does not exist yet, and makes
            ' it first; once Button1 or an earlier restore has created it, no fresh backup is taken
            ' before restoring.
            If Not Directory.Exists(path & fdname) Then
                Directory.CreateDirectory(path & fdname)
                'backup database before restore
                If System.IO.File.Exists("D:\pellaBex.Software\Data\posdbase.mdf") Then
                    backupPath = path & fdname & "\" & fname
                    sqlstr = "BACKUP DATABASE [" & DBName & "] TO DISK='" & backupPath & "'"
                    cmd = New SqlClient.SqlCommand(sqlstr, cn)
                    Connection()
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                    cn.Close()
                    ListBox1.Items.Add("\bk" + Format(Date.Now, "yyyy-M-d HH") + ".Bak")
                End If
            End If


            ' Other sessions are dropped and their open transactions rolled back so RESTORE can
            ' take exclusive access.
            sqlstr = "ALTER DATABASE [" & DBName & "] SET SINGLE_USER WITH ROLLBACK IMMEDIATE"
            cmd = New SqlClient.SqlCommand(sqlstr, cn)
            Connection()
            cmd.ExecuteNonQuery()
            cmd.Dispose()

            'restore
            Dim SqlRestore As String = "USE MASTER RESTORE DATABASE [" & DBName & "] FROM DISK=@restorefile WITH REPLACE"
            Dim cmd1 As New System.Data.SqlClient.SqlCommand(SqlRestore, cn)
            cmd1.Parameters.AddWithValue("@restorefile", resvalue)
            cmd.Dispose()
            cmd1.ExecuteNonQuery()

            'execute the below sql to  back the ormal usage
            Dim SQLSingleUser As String = (String.Format("ALTER DATABASE [" & DBName & "] SET MULTI_USER"))
            ' Reached only when the restore succeeded.
            Dim cmd2 As New SqlClient.SqlCommand(SQLSingleUser, cn)
            cmd2.ExecuteNonQuery()
            MessageBox.Show("Database has been restored successefuly")
            cn.Close()

        Catch RestoreError As Exception
            ' A failed restore must not leave the database to one user, nor cn in master.
            Try
                cmd = New SqlClient.SqlCommand("ALTER DATABASE [posdbase] SET MULTI_USER", cn)
                Connection()
                cmd.ExecuteNonQuery()
            Catch
            End Try
            cn.Close()
            MsgBox(RestoreError.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            OpenFileDialog1.Filter = "DBbkup | *.Bak;*.bak"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The server opens the backup by its full path.
                restorefilepath = OpenFileDialog1.SafeFileName
                ListBox2.Items.Add(OpenFileDialog1.FileName)
                lblrestore.Text = OpenFileDialog1.FileName
            End If
        Catch myerr As Exception
        End Try


    End Sub

#End Region
End Class
