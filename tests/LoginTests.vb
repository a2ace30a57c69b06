Imports System.IO

Public Class LoginTests
    <Fact>
    Public Sub ProgramStartsAtItsLogin()
        ' Location is the path of the program's own assembly.
        Dim exe = GetType(Global.pellaBex.Net.frmlogin).Assembly.Location
        ' The path is quoted so that mono takes a path with spaces as one argument. The program
        ' runs in RunFolder like the other tests.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .WorkingDirectory = RunFolder})
            Try
                Dim windows = ""
                ' Polls for up to 60 × 500 ms, or 30 seconds, listing every X window; xwininfo
                ' prints each window title in double quotes.
                For i = 1 To 60
                    Threading.Thread.Sleep(500)
                    Using tree = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                        windows = tree.StandardOutput.ReadToEnd()
                    End Using
                    If windows.Contains("""Login""") Then Exit For
                Next
                Assert.Contains("""Login""", windows)
                ' A program that showed the window and then stopped fails here.
                Assert.False(program.HasExited)
            Finally
                ' Stops the program only if it is still running.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub RightLogInOpensMainWindowWithUserCounterAndLevel()
        LogIn()
        Ui(Sub()
               Assert.True(F.Frmmain.Visible)
               Assert.False(F.frmlogin.Visible)
               Assert.Equal(AdminUser, F.Frmmain.ToolStripStatusLabel4.Text)
               ' The counter shown is the one stored for the admin in the User table.
               Assert.Equal(CStr(Sql("Select Counter from [User] where User_Name=@u", "@u", AdminUser)), F.Frmmain.ToolStripStatusLabel2.Text)
               Assert.Equal("Administrator", F.Frmmain.ToolStripStatusLabel6.Text)
               ' The main window is hidden again so later tests begin without it on screen.
               F.Frmmain.Hide()
           End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyNameKeepsTheLoginOpen()
        ' Two attempts: the admin with a wrong password, then an empty name and password.
        For Each attempt In {({AdminUser, "wrong"}), ({"", ""})}
            Messages.Clear()
            ' The main window is hidden first, so its staying hidden proves the failed attempt did
            ' not open it.
            Ui(Sub() If F.Frmmain.Visible Then F.Frmmain.Hide())
            LogIn(attempt(0), attempt(1))
            Ui(Sub()
                   Assert.True(F.frmlogin.Visible)
                   Assert.False(F.Frmmain.Visible)
               End Sub)
            Assert.Contains("User name or password is not correct", Messages)
        Next
    End Sub

    <Fact>
    Public Sub UserWithUnsetRightsGetsNoneOfThePreviousUsers()
        Sql("Delete from [User] where User_Name in('m31full','m31new')")
        Sql("Insert into [User]([User],[User_Name],[Password],[Level],[Counter],[Name],[Branch],[POS],[Control],[Set_Rate],[Bill_Edit],[Refund],[Discount],[Add_Pro],[Del_Pro],[Edit_Pro],[List_View],[Client],[Supplier],[Account],[User_Settings],[Barcode],[Stock],[Options],[Reports]) Values('m31full','m31full','m31','Salesman','C31','Mends Full','Main',1,1,1,1,1,1,1,1,1,1,1,1,1,1,1,1,1,1)")
        ' A user whose right columns were left unset (NULL) has none of those rights.
        Sql("Insert into [User]([User],[User_Name],[Password],[Level],[Counter],[Name],[Branch]) Values('m31new','m31new','m31','Salesman','C31','Mends New','Main')")
        Try
            ' The fully entitled user logs in first. If rights carried over, the next user would
            ' still have Reports.
            LogIn("m31full", "m31")
            Ui(Sub() Assert.True(F.Frmmain.Report.Enabled))
            LogIn("m31new", "m31")
            Ui(Sub()
                   Assert.False(F.Frmmain.Report.Enabled)
                   ' None of these three rights may be left on from the previous user.
                   Assert.False(condb.ucontrol Or condb.urefund Or condb.Edit_bill)
                   F.Frmmain.Hide()
               End Sub)
        Finally
            Sql("Delete from [User] where User_Name in('m31full','m31new')")
        End Try
    End Sub
End Class
