' Test support for the ActConverter tests: starts the SQL Server stand-in of stubs/ once per run
' on a fresh database, on a port of the tests' own that the connection setting is pointed at, and
' stops it when the run ends; runs each test body on its own STA thread (so the program's default form
' instances are new for every test), and answers the program's MessageBoxes.
Imports System.Data.SqlClient
Imports System.Net.Sockets
Imports System.Threading

' The tests share the forms' global state (Application.OpenForms, the database): one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestSupport

    ''' <summary>The tests' stand-in port, apart from the 14330 of ./start.sh, so that a run never touches the user's database.</summary>
    Public Const Port As Integer = 14331
    Private stubProcess As Process
    Private ReadOnly startLock As New Object

    ''' <summary>The repository's root folder (the one holding src/, stubs/ and tests/).</summary>
    Public Function RepoRoot() As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until Directory.Exists(Path.Combine(dir.FullName, "stubs"))
            dir = dir.Parent
        Loop
        Return dir.FullName
    End Function

    Private Function PortOpen() As Boolean
        Try
            Using c As New TcpClient("127.0.0.1", Port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    ''' <summary>The program's connection string or config text with its server 127.0.0.1,14330 moved to the tests' port.</summary>
    Public Function ToTestPort(ByVal text As String) As String
        Return text.Replace("127.0.0.1,14330", "127.0.0.1," & Port)
    End Function

    ''' <summary>
    ''' Points the connection setting at the tests' port (under the test host Mono reads no config
    ''' file for it) and starts the stand-in there on a new database unless one already listens.
    ''' </summary>
    Public Sub StartDatabase()
        SyncLock startLock
            ActConverter.My.MySettings.Default("actconvertConnectionString") = ToTestPort(ActConverter.My.MySettings.Default.actconvertConnectionString)
            If stubProcess IsNot Nothing OrElse PortOpen() Then Return
            Dim root As String = RepoRoot()
            Dim db As String = Path.Combine(Path.GetTempPath(), "actconvert-tests.db")
            File.Delete(db)
            Dim exe As String = Directory.GetFiles(Path.Combine(root, "stubs", "SqlServerStub", "bin"), "SqlServerStub.exe", SearchOption.AllDirectories)(0)
            stubProcess = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & Port & " """ & db & """ """ & Path.Combine(root, "src", "actconvert.sql") & """") With {.UseShellExecute = False})
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() stubProcess.Kill()
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() stubProcess.Kill()
            Dim deadline As Date = Now.AddSeconds(30)
            Do Until PortOpen()
                If Now > deadline Then Throw New TimeoutException("SQL Server stand-in did not start")
                Thread.Sleep(100)
            Loop
        End SyncLock
    End Sub

    ''' <summary>Runs SQL with @p0, @p1 … parameters against the stand-in; returns the first column of the first row.</summary>
    Public Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        StartDatabase()
        Using conn As New SqlConnection(ActConverter.My.MySettings.Default.actconvertConnectionString)
            conn.Open()
            Using cmd As New SqlCommand(text, conn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Deletes a pattern's rows from every table, so that a test can save it anew.</summary>
    Public Sub DeletePattern(ByVal id As String)
        For Each table As String In {"patern_tbl", "icnv_tbl", "ocnv_tbl", "ocnv_cal_tbl", "ocnv_cal_tbl2", "ocnv_cva_tbl", "ocnv_cva_edt_tbl", "pshd_tbl", "jdl_tbl", "kick_tbl"}
            Sql("DELETE FROM " & table & " WHERE patern_id = @p0", id)
        Next
    End Sub

    ''' <summary>
    ''' Runs body on a new STA thread with the database started, closing every MessageBox it shows
    ''' with the next of answers (OK when none are left), and returns the boxes' texts. The forms it
    ''' opened are disposed afterwards.
    ''' </summary>
    Public Function RunUi(ByVal body As Action, ByVal ParamArray answers() As DialogResult) As List(Of String)
        StartDatabase()
        Dim messages As New List(Of String)
        Dim pending As New Queue(Of DialogResult)(answers)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                                AddHandler timer.Tick, Sub() CloseMessageBoxes(messages, pending)
                                timer.Start()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                End Try
                                timer.Stop()
                                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                    f.Dispose()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("UI test body did not finish")
        If failure IsNot Nothing Then Throw New Exception("UI test body failed", failure)
        Return messages
    End Function

    Private Sub CloseMessageBoxes(ByVal messages As List(Of String), ByVal pending As Queue(Of DialogResult))
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim textField = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                messages.Add(CStr(textField.GetValue(f)))
                f.DialogResult = If(pending.Count > 0, pending.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub

    ''' <summary>The program's default form instances of the current thread (Forms.Form5 …), as the program's code names them.</summary>
    Friend ReadOnly Property Forms As Global.ActConverter.My.MyProject.MyForms
        Get
            Return Global.ActConverter.My.MyProject.Forms
        End Get
    End Property

    '''<summary>Index of the grid row whose column 0 holds id (nchar values come padded).</summary>
    Public Function RowOf(ByVal grid As DataGridView, ByVal id As String) As Integer
        Return grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) Trim(r.Cells(0).Value) = id).Index
    End Function

    '''<summary>Clicks a grid cell's content (a button cell) as the user does.</summary>
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal col As Integer, ByVal row As Integer)
        grid.CurrentCell = grid(col, row)
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, New Object() {New DataGridViewCellEventArgs(col, row)})
        Pump()
    End Sub

    ''' <summary>Lets the forms handle their pending events, e.g. after Show or a click.</summary>
    Public Sub Pump()
        For i As Integer = 1 To 5
            Application.DoEvents()
        Next
    End Sub

End Module
