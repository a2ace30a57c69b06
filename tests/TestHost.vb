Imports System.Data.SqlClient
Imports System.Threading

''' <summary>
''' Shared by the tests: one UI thread on which every form of the program lives (the program's
''' default form instances belong to the thread that made them), message and input boxes answered
''' while a test runs, and direct access to the database the program uses.
''' </summary>
Public Module TestHost
    ''' <summary>Texts of the message boxes answered so far.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Next answers: a DialogResult for a message box, a String for an input box.</summary>
    Public ReadOnly Replies As New Queue(Of Object)
    ''' <summary>Called with a modal form of the program (ShowDialog) while it is open.</summary>
    Public OnDialog As Action(Of Form)
    ''' <summary>Exceptions raised in event handlers run by the message loop.</summary>
    Public ReadOnly Errors As New List(Of Exception)
    Public Const ConnectionString As String = "Server=pos-server;Initial Catalog=posdbase;Integrated Security=False;UId=sa;Password=DB_PASSWORD_PLACEHOLDER"
    Public Const AdminUser As String = "admin"
    Public Const AdminPassword As String = "admin123"

    ''' <summary>The tests' working folder, run-tests/ (laid out as the program's run/, with a database of its own), made the current folder of the tests.</summary>
    Public ReadOnly RunFolder As String = EnterRunFolder()

    Private uiControl As Control
    Private ReadOnly started As New ManualResetEvent(False)

    Friend ReadOnly Property F As Global.pellaBex.Net.My.MyProject.MyForms
        Get
            Return Global.pellaBex.Net.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs body on the UI thread and waits for it; its exception is raised here.</summary>
    Public Sub Ui(body As Action)
        If uiControl Is Nothing Then Start()
        Dim failure As Exception = Nothing
        uiControl.Invoke(New MethodInvoker(Sub()
                                        Try
                                            body()
                                        Catch ex As Exception
                                            failure = ex
                                        End Try
                                    End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets the UI thread handle its pending messages (timers, shown events).</summary>
    Public Sub Pump(Optional milliseconds As Integer = 300)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < until
            Ui(Sub() Application.DoEvents())
            Thread.Sleep(20)
        End While
    End Sub

    Private Function EnterRunFolder() As String
        Dim folder = IO.Path.GetFullPath(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(TestHost).Assembly.Location), "../../../../run-tests"))
        Environment.CurrentDirectory = folder
        Return folder
    End Function

    Private Sub Start()
        Dim t As New Thread(Sub()
                                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
                                AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
                                uiControl = New Control()
                                uiControl.CreateControl()
                                Dim h = uiControl.Handle
                                Dim answer As New System.Windows.Forms.Timer With {.Interval = 100}
                                AddHandler answer.Tick, AddressOf AnswerDialogs
                                answer.Start()
                                started.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        started.WaitOne()
    End Sub

    Private Sub AnswerDialogs(sender As Object, e As EventArgs)
        ' A message box over one of the program's dialogs is answered first.
        For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).OrderBy(Function(f) f.GetType().Namespace = "pellaBex.Net").ToList()
            Dim kind = box.GetType()
            If kind.Name = "MessageBoxForm" Then
                Dim text = kind.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Messages.Add(CStr(text.GetValue(box)))
                box.DialogResult = If(Replies.Count > 0, CType(Replies.Dequeue(), DialogResult), DialogResult.OK)
            ElseIf kind Is GetType(Form) Then
                Dim input = box.Controls.OfType(Of TextBox)().FirstOrDefault()
                If input IsNot Nothing AndAlso Replies.Count > 0 Then input.Text = CStr(Replies.Dequeue())
                box.DialogResult = DialogResult.OK
            ElseIf OnDialog IsNot Nothing Then
                Dim handle = OnDialog
                OnDialog = Nothing
                handle(box)
            End If
            Exit For
        Next
    End Sub

    ''' <summary>Runs one statement against the program's database; returns the first value.</summary>
    Public Function Sql(text As String, ParamArray nameValues() As Object) As Object
        Using cn As New SqlConnection(ConnectionString), cmd As New SqlCommand(text, cn)
            For i = 0 To nameValues.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(nameValues(i)), nameValues(i + 1))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Logs in through the start form, as a user does.</summary>
    Public Sub LogIn(Optional user As String = AdminUser, Optional password As String = AdminPassword)
        Ui(Sub()
               ' A fresh main window, as at a start of the program: its Load reads the new user's branch and rights.
               F.Frmmain.Dispose()
               F.frmlogin.Show()
               F.frmlogin.TextBox1.Text = user
               F.frmlogin.TextBox2.Text = password
               F.frmlogin.Button1.PerformClick()
           End Sub)
        Pump()
    End Sub
End Module
