
' Runs a test's steps on the one thread that owns every form, from a fresh database and the default
' settings; answers each modal dialog the steps open (OK, the button named in Pressed, or the text queued
' for an input box) and keeps what it said.
Public NotInheritable Class Ui
    Private Shared ReadOnly owner As Control = StartOwner()
    Public Shared ReadOnly Said As New List(Of String)
    Public Shared ReadOnly Typed As New Queue(Of String)
    Public Shared ReadOnly Pressed As New Queue(Of String)

    Friend Shared ReadOnly Property Forms As Global.gharzolhasane.My.MyProject.MyForms
        Get
            Return Global.gharzolhasane.My.MyProject.Forms
        End Get
    End Property

    Friend Shared ReadOnly Property Settings As Global.gharzolhasane.My.MySettings
        Get
            Return Global.gharzolhasane.My.MySettings.Default
        End Get
    End Property

    Private Shared Function StartOwner() As Control
        Dim made As Control = Nothing, ready As New ManualResetEvent(False)
        Dim thread As New Thread(Sub()
                                     made = New Control()
                                     made.CreateControl()
                                     ready.Set()
                                     Application.Run()
                                 End Sub) With {.IsBackground = True}
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ready.WaitOne()
        ' The form thread's loop is ended before the process ends; Mono does not always end it itself.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            made.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
                                                            thread.Join(5000)
                                                        End Sub
        Return made
    End Function

    Public Shared Sub Run(steps As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        owner.Invoke(Sub()
                         CloseAll()
                         Said.Clear()
                         Typed.Clear()
                         Pressed.Clear()
                         Settings.Reset()
                         Settings.constr = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".mdb")
                         Dim answer As New Windows.Forms.Timer With {.Interval = 50}
                         AddHandler answer.Tick, AddressOf AnswerDialogs
                         answer.Start()
                         Try
                             steps()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             answer.Dispose()
                             CloseAll()
                         End Try
                     End Sub)
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ' Disposes every form without closing it, so no FormClosing (login's backup and its message) runs
    ' between tests or when the test process ends.
    Private Shared Sub CloseAll()
        For Each open In Application.OpenForms.Cast(Of Form).ToArray()
            open.Dispose()
        Next
        For Each instance In Forms.GetType().GetProperties()
            instance.SetValue(Forms, Nothing)
        Next
        ' The disposed forms' fonts are finalized now, while this thread waits: libgdiplus fails when
        ' the finalizer frees fonts while this thread draws.
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    Private Shared Sub AnswerDialogs(sender As Object, e As EventArgs)
        For Each dialog In Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.GetType().Namespace = "System.Windows.Forms").ToArray()
            Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If text IsNot Nothing Then Said.Add(CStr(text.GetValue(dialog)))
            For Each box In dialog.Controls.OfType(Of TextBox)()
                box.Text = If(Typed.Count > 0, Typed.Dequeue(), "")
            Next
            ' A folder dialog's first folder is chosen.
            For Each tree In Inside(dialog).OfType(Of TreeView)()
                tree.SelectedNode = tree.Nodes(0)
            Next
            Dim answer = If(Pressed.Count > 0, Pressed.Dequeue(), Nothing)
            Inside(dialog).OfType(Of Button)().First(Function(b) answer Is Nothing OrElse b.Text = answer).PerformClick()
        Next
    End Sub

    Private Shared Function Inside(control As Control) As IEnumerable(Of Control)
        Return control.Controls.Cast(Of Control).SelectMany(Function(child) {child}.Concat(Inside(child)))
    End Function

    ' Lets the forms' own events and timers run until the condition holds or the time is up.
    Public Shared Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 3000) As Boolean
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do Until condition() OrElse Date.Now > until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ' Runs SQL on the program's database through the program's own Jet stand-in; values bind by position.
    Public Shared Function Sql(text As String, ParamArray values() As Object) As DataTable
        Dim jet = GetType(Global.gharzolhasane.splash).Assembly
        Dim connection = Activator.CreateInstance(jet.GetType("System.Data.OleDb.OleDbConnection"), Global.gharzolhasane.connectiondb.con_str)
        Dim command = Activator.CreateInstance(jet.GetType("System.Data.OleDb.OleDbCommand"), text, connection)
        For Each value In values
            command.Parameters.Add("@value", value)
        Next
        Dim adapter = Activator.CreateInstance(jet.GetType("System.Data.OleDb.OleDbDataAdapter"))
        adapter.SelectCommand = command
        Dim table As New DataTable
        adapter.Fill(table)
        Return table
    End Function

    ' Raises a control's event through its protected On... method, as the user's action does.
    Public Shared Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ' Clicks a control that has no PerformClick (a label, a picture box) as the user does.
    Public Shared Sub Click(control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ' Raises a grid's cell event as the user's click on a row does: the cell (by default the row's first
    ' visible one) becomes the current one first.
    Public Shared Sub OnCell(grid As DataGridView, handler As String, row As Integer, Optional column As Integer = -1)
        If column < 0 Then column = grid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index
        grid.CurrentCell = grid(column, row)
        Raise(grid, handler, New DataGridViewCellEventArgs(column, row))
    End Sub

    ' The grid in which the ReportViewer stand-in shows the rows of a report's data source.
    Public Shared Function Report(form As Form, Optional source As String = "DataSet1") As DataGridView
        Return CType(form.Controls.Find("ReportViewer1", True)(0).Controls(source), DataGridView)
    End Function

    ' Starts the program as its start does (splash, which shows login) and signs in.
    Public Shared Function LogIn(Optional user As String = "1", Optional pass As String = "1", Optional button As String = "Button1") As Global.gharzolhasane.login
        Forms.splash.Show()
        Assert.True(WaitFor(Function() Forms.login.Visible))
        Dim form = Forms.login
        form.txt_user.Text = user
        form.txt_pass.Text = pass
        CType(form.Controls.Find(button, True)(0), Button).PerformClick()
        Return form
    End Function
End Class
