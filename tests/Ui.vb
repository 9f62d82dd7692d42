Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test as the program runs: on an STA thread of its own (so the default form instances
''' of My.Forms are new), answering each message box and closing each other modal dialog.
''' </summary>
Module Ui
    ''' <summary>The texts of the message boxes answered, in order.</summary>
    Public Messages As New List(Of String)
    ''' <summary>The names of the modal forms closed; a file dialog is accepted instead.</summary>
    Public Dialogs As New List(Of String)
    ''' <summary>Buttons to press on the next message boxes; the default button when empty.</summary>
    Public Replies As New Queue(Of String)
    ''' <summary>Runs when a message box shows, before it is answered.</summary>
    Public OnMessage As Action

    ReadOnly Property App As Global.OBDARA.My.MyProject.MyForms
        Get
            Return Global.OBDARA.My.MyProject.Forms
        End Get
    End Property

    Sub Run(body As Action)
        Messages.Clear()
        Dialogs.Clear()
        Replies.Clear()
        OnMessage = Nothing
        Dim failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Application.DoEvents() ' gives this thread its message queue before a timer starts
                Dim closer As New System.Windows.Forms.Timer With {.Interval = 100}
                AddHandler closer.Tick, AddressOf Answer
                closer.Start()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                End Try
                closer.Stop()
                ' Disposed, not closed: closing the menu or the trial dialog ends the process.
                For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                    open.Dispose()
                Next
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not box.Visible Then Continue For
            If box.GetType().Name = "MessageBoxForm" Then
                Messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                If OnMessage IsNot Nothing Then OnMessage()
                Dim reply As String = If(Replies.Count > 0, Replies.Dequeue(), CType(box.AcceptButton, Button).Text)
                box.Controls.OfType(Of Button)().First(Function(b) b.Text = reply).PerformClick()
            ElseIf box.GetType().Name = "DialogForm" Then
                CType(box.AcceptButton, Button).PerformClick()
            ElseIf box.Modal Then
                Dialogs.Add(box.Name)
                box.Close()
            End If
        Next
    End Sub

    ''' <summary>Types the account into the login window and presses Login.</summary>
    Sub LogIn(user As String, password As String)
        App.login.Show()
        App.login.TextBox1.Text = user
        App.login.TextBox2.Text = password
        App.login.Button1.PerformClick()
        Pump()
    End Sub

    ''' <summary>Handles the messages of this thread until the condition holds or the time is up.</summary>
    Sub Pump(Optional ms As Integer = 300, Optional until As Func(Of Boolean) = Nothing)
        Dim watch = Diagnostics.Stopwatch.StartNew()
        While watch.ElapsedMilliseconds < ms AndAlso (until Is Nothing OrElse Not until())
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Logs in with the README's account and presses Demo: the menu shows.</summary>
    Sub ToMenu()
        LogIn("admin", "admin")
        App.MySecurity.Button2.PerformClick()
        Pump()
    End Sub

    ''' <summary>Clicks a control that has no PerformClick, such as a close icon or a grid cell.</summary>
    Sub Click(target As Control, Optional handler As String = "OnClick", Optional args As EventArgs = Nothing)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {If(args, EventArgs.Empty)})
        Pump(100)
    End Sub
End Module

''' <summary>The tables of the data source, brought to the state of db/schema.sql.</summary>
Module Db
    Private Function Execute(sql As String, args As Object()) As OdbcCommand
        Dim connection As New OdbcConnection("Dsn=fensalix;uid=admin;pwd=YOUR_PASSWORD")
        connection.Open()
        Dim command As New OdbcCommand(sql, connection)
        For Each arg In args
            command.Parameters.AddWithValue("p", arg)
        Next
        Return command
    End Function

    Sub Exec(sql As String, ParamArray args As Object())
        Using command = Execute(sql, args)
            command.ExecuteNonQuery()
            command.Connection.Close()
        End Using
    End Sub

    Function Scalar(sql As String, ParamArray args As Object()) As String
        Using command = Execute(sql, args)
            Scalar = Convert.ToString(command.ExecuteScalar())
            command.Connection.Close()
        End Using
    End Function

    Sub Reset()
        Exec("drop schema public cascade; create schema public; " & IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")))
    End Sub

    ''' <summary>Adds questions "Q1" … with options "1A" … "1D" and answers 1 to 4 in turn, at the given sno.</summary>
    Sub AddQuestions(ParamArray snos As Integer())
        For Each sno In snos
            Exec("insert into tbl_que(prashn,a,b,c,d,ans,sno) values(?,?,?,?,?,?,?)", "Q" & sno, sno & "A", sno & "B", sno & "C", sno & "D", (sno - 1) Mod 4 + 1, sno)
        Next
    End Sub
End Module
