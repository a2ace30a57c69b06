Imports System.IO

Public Class LoginTests
    <Fact>
    Public Sub ProgramStartsAtItsLogin()
        Dim exe = GetType(Global.pellaBex.Net.frmlogin).Assembly.Location
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False, .WorkingDirectory = RunFolder})
            Try
                Dim windows = ""
                For i = 1 To 60
                    Threading.Thread.Sleep(500)
                    Using tree = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                        windows = tree.StandardOutput.ReadToEnd()
                    End Using
                    If windows.Contains("""Login""") Then Exit For
                Next
                Assert.Contains("""Login""", windows)
                Assert.False(program.HasExited)
            Finally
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
               Assert.Equal(CStr(Sql("Select Counter from [User] where User_Name=@u", "@u", AdminUser)), F.Frmmain.ToolStripStatusLabel2.Text)
               Assert.Equal("Administrator", F.Frmmain.ToolStripStatusLabel6.Text)
               F.Frmmain.Hide()
           End Sub)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrEmptyNameKeepsTheLoginOpen()
        For Each attempt In {({AdminUser, "wrong"}), ({"", ""})}
            Messages.Clear()
            Ui(Sub() If F.Frmmain.Visible Then F.Frmmain.Hide())
            LogIn(attempt(0), attempt(1))
            Ui(Sub()
                   Assert.True(F.frmlogin.Visible)
                   Assert.False(F.Frmmain.Visible)
               End Sub)
            Assert.Contains("User name or password is not correct", Messages)
        Next
    End Sub
End Class
