' Runs as a hidden agent that takes an hourly SQL Server backup of the posdbase database. Load
' exits unless the host name is one of two server names and no other process with this name is
' running; otherwise it starts a five-second timer. Each tick derives a folder name stamped with
' the hour. When that folder is absent, Backup_db creates it and writes the backup into it, so the
' folder also marks that hour as done, and a balloon tip follows.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Timers

Public Class Frm_Agent
    Dim sqlstr As String
    Private ctime As DateTime
    Dim bktime1 As DateTime
    Dim bktime2 As DateTime
    Dim sysname As String = Dns.GetHostName
    Dim WithEvents timer As System.Timers.Timer
    Private Sub Frm_Agent_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Read_dbpath()
        Dim data As String = System.Net.Dns.GetHostName.ToString

        cn.InitializeLifetimeService()

        'prevent from open more than once 
        Dim appName As String = Process.GetCurrentProcess().ProcessName
        Dim runningProcs As Process() = Process.GetProcessesByName(appName)


        If data = "VPN-SERVER" Then
            Server_Status = "Cloud"
        End If

        ' GetProcessesByName includes this process, so a count above one means another copy is
        ' already running.
        If runningProcs.Length > 1 Then
            MessageBox.Show("The pellaBex.Net Agent is already running.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            System.Windows.Forms.Application.Exit()

            Exit Sub
        End If


        If data = "POS-SERVER" Or data = "VPN-SERVER" Then
            Dbs()
            Me.Visible = False
            Me.ShowInTaskbar = False
            Me.ShowIcon = True
            If "POS-SERVER" = sysname Or "VPN-SERVER" = sysname Then

                Start()
                ' VB converts these strings to DateTime values of midnight and noon on the default
                ' date, so they compare with ctime by time of day alone.
                bktime1 = "12:0:0 AM"
                bktime2 = "12:0:0 PM"
                Dim workingArea As Rectangle = Screen.PrimaryScreen.WorkingArea
                ' Places the form in the bottom-right corner of the primary screen's working area.
                Me.Location = New Point(workingArea.Right - Me.Width, workingArea.Bottom - Me.Height)

            End If

        Else
            Application.Exit()
            Exit Sub
        End If


    End Sub

    Sub Start()

        ' Elapsed fires every 5000 ms, repeating because AutoReset keeps its default of True.
        timer = New System.Timers.Timer(5000)
        timer.Start()

    End Sub
    Private Sub ShowTaskbarNotification()
        NotifyIcon1.Visible = True
        NotifyIcon1.BalloonTipTitle = "pellaBex.Net Database backup has been taken on " & DateTime.Now.ToString()
        NotifyIcon1.BalloonTipText = "This is a pop-up notification from pellaBex.Net Agent."
        NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
        NotifyIcon1.ShowBalloonTip(3000)
    End Sub
    Private Sub TimerElapsed(sender As Object, e As ElapsedEventArgs) Handles timer.Elapsed
        ' One name per clock hour: a tick at 14:05 gives a name ending in " 14", so every tick in
        ' that hour checks the same folder.
        Dim db_name As String = "bkup" & Format(Date.Now, "yyyy-M-d HH")

        Dim bkpath As String = "D:\pellaBex.Software\dbbkup\"

        ctime = TimeOfDay.ToShortTimeString

        ' At 09:30 this test passes (midnight < 09:30) and the backup runs. The noon test below
        ' then also passes but finds the folder and skips. From noon on, only this test fires, so
        ' together they cover the whole day.
        If bktime1 < ctime Then
            If Not Directory.Exists(bkpath & db_name) Then
                Backup_db()
                If Directory.Exists(bkpath & db_name) Then ShowTaskbarNotification()
            End If
        End If

        If bktime2 > ctime Then
            If Not Directory.Exists(bkpath & db_name) Then
                Backup_db()
                If Directory.Exists(bkpath & db_name) Then ShowTaskbarNotification()
            End If
        End If
    End Sub

    Sub Backup_db()
        Dim bkup_name As String = "posdbase-" & Format(Date.Now, "yyyy-M-d HH.Bak")

        Dim db_name As String = "bkup" & Format(Date.Now, "yyyy-M-d HH")

        Dim bkpath As String = "D:\pellaBex.Software\dbbkup\"
        Dim fullpath As String

        Try
            If "POS-SERVER" = sysname Or "VPN-SERVER" = sysname Then
                If Not Directory.Exists(bkpath & db_name) Then
                    cn.Close()
                    ' The folder is removed again if the backup then fails, so a later tick
                    ' retries.
                    Directory.CreateDirectory(bkpath & db_name)

                    Dim dbname As String = "posdbase"

                    fullpath = bkpath & db_name & "\" & bkup_name
                    ' The backup file goes inside the hour folder just created, which is the
                    ' folder TimerElapsed checks.
                    sqlstr = "BACKUP DATABASE [" + dbname + "] TO DISK='" & fullpath & "'"
                    cmd = New SqlClient.SqlCommand(sqlstr, cn)
                    Call Connection()
                    cmd.ExecuteNonQuery()
                    cmd.Dispose()
                    cn.Close()

                End If

            ElseIf ("POS-SERVER" = sysname Or "VPN-SERVER" = sysname And IsNetworkAvailable()) Then
                Exit Sub

            End If
        Catch ex As Exception
            cn.Close()
            MsgBox(ex.Message, vbExclamation)
            ' The recursive delete also removes any partial .Bak file left inside.
            If Directory.Exists(bkpath & db_name) Then Directory.Delete(bkpath & db_name, True)
            Exit Sub
        End Try

    End Sub
End Class
