Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite
Imports ServiceCenter

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests. The runner returns with a watchdog just queued on the thread pool. Under Mono,
''' ending before that thread has begun its wait can abort it inside a timer and crash the exit
''' (SIGABRT) after every test has passed, so the start gives it a moment first.
''' </summary>
Friend Module Start
    Function Main(args As String()) As Integer
        Dim result = Xunit.Runner.InProc.SystemConsole.ConsoleRunner.Run(args).GetAwaiter().GetResult()
        Thread.Sleep(200)
        Return result
    End Function
End Module

''' <summary>
''' The program, started as its Main starts it, on a thread of its own and a fresh database made
''' from the shipped schema. Actions run on the program's thread, where Forms gives its default
''' instances; message boxes and file dialogs they open are answered in turn.
''' </summary>
Friend NotInheritable Class App
    Implements IDisposable

    Private Shared ReadOnly DBFile As String = IO.Path.Combine(Application.StartupPath, "Database", "DBMain.accdb")
    Private ReadOnly thread As Thread
    Public ReadOnly Main As frmMain
    ''' <summary>The captions of the message boxes answered, in order.</summary>
    Public ReadOnly Captions As New List(Of String)

    Public Sub New(ParamArray seedSql As String())
        mobCONection.CON.Close()
        IO.File.Delete(DBFile)
        Execute(IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Database", "DBMain.sql")))
        For Each statement In seedSql
            Execute(statement)
        Next
        thread = New Thread(Sub() Global.ServiceCenter.My.MyApplication.Main(New String() {}))
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        ' frmMain_Load ends by starting the clock; the message loop may run during Load.
        Dim until = Date.Now.AddSeconds(30)
        Do
            If Date.Now > until Then Throw New TimeoutException("frmMain did not load")
            Thread.Sleep(50)
            Main = Application.OpenForms.OfType(Of frmMain)().FirstOrDefault()
        Loop Until Main IsNot Nothing AndAlso Main.IsHandleCreated AndAlso CBool(Main.Invoke(Function() Main.Timer1.Enabled))
    End Sub

    ''' <summary>The program's default form instances: read them on the program's thread.</summary>
    Public Shared ReadOnly Property Forms As Global.ServiceCenter.My.MyProject.MyForms
        Get
            Return Global.ServiceCenter.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs SQL on the database file, beside the program's own connections.</summary>
    Public Shared Function Execute(sql As String) As Integer
        Using connection As New SqliteConnection("Data Source=" & DBFile), command As New SqliteCommand(sql, connection)
            connection.Open()
            Return command.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The first column of the rows a query returns, as text.</summary>
    Public Shared Function Query(sql As String) As List(Of String)
        Dim values As New List(Of String)
        Using connection As New SqliteConnection("Data Source=" & DBFile), command As New SqliteCommand(sql, connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                Do While reader.Read()
                    values.Add(Convert.ToString(reader(0)))
                Loop
            End Using
        End Using
        Return values
    End Function

    ''' <summary>
    ''' Runs the action on the program's thread; each message box it shows takes the next
    ''' DialogResult of the answers, each file dialog the next String as its file name.
    ''' </summary>
    Public Function Run(Of T)(action As Func(Of T), ParamArray answers As Object()) As T
        Return CType(Main.Invoke(Function()
                                     Dim pending As New Queue(Of Object)(answers)
                                     Using timer As New Windows.Forms.Timer With {.Interval = 100}
                                         AddHandler timer.Tick, Sub() Answer(pending)
                                         timer.Start()
                                         Return action()
                                     End Using
                                 End Function), T)
    End Function

    Public Sub [Do](action As Action, ParamArray answers As Object())
        Run(Function()
                action()
                Return True
            End Function, answers)
    End Sub

    Private Sub Answer(pending As Queue(Of Object))
        For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Dim kind = box.GetType().Name
            If kind.Contains("MessageBoxForm") AndAlso pending.Count > 0 AndAlso TypeOf pending.Peek() Is DialogResult Then
                Captions.Add(box.Text)
                box.DialogResult = CType(pending.Dequeue(), DialogResult)
            ElseIf kind = "DialogForm" AndAlso pending.Count > 0 AndAlso TypeOf pending.Peek() Is String Then
                AnswerFileDialog(box, CStr(pending.Dequeue()))
            End If
        Next
    End Sub

    ' Mono's file dialog: the file name goes in its editable combo box, then Save or Open.
    Private Shared Sub AnswerFileDialog(box As Form, fileName As String)
        box.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
        box.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
    End Sub

    ''' <summary>Raises a control's event as a user's action does, through its protected On... method.</summary>
    Public Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, {e})
    End Sub

    ''' <summary>Whether the program's Main returned within 30 seconds.</summary>
    Public Function Ended() As Boolean
        Return thread.Join(30000)
    End Function

    ''' <summary>Closes the program's main window as a user does, and waits for the program to end.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If thread.IsAlive Then Main.BeginInvoke(New Action(AddressOf Main.Close))
        If Not Ended() Then Throw New TimeoutException("the program did not end")
    End Sub
End Class
