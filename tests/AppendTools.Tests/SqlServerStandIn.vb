''' <summary>
''' Runs the SQL Server stand-in (stubs/SqlServer, built with the solution) for the tests: on a free
''' port against a new data folder, with the program's seven connection strings pointed at it.
''' </summary>
Friend NotInheritable Class SqlServerStandIn

    ''' <summary>
    ''' Each name is a database on the server and the prefix of a "&lt;name&gt;ConnectionString"
    ''' setting that Fresh rewrites.
    ''' </summary>
    Private Shared ReadOnly Catalogs As String() = {"TaldarenInventory", "EvmeRelInventory", "EvmeRelCustomer", "Customer", "WelreRioCustomer", "WelreRioSystem", "TeldeTorData"}
    Private Shared Server As System.Diagnostics.Process
    Private Shared DataFolder As String
    Private Shared Port As Integer

    Shared Sub New()
        ' Both events stop the server, so the child process and its data folder do not outlive the
        ' test run.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() StopServer()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() StopServer()
    End Sub

    ''' <summary>Starts a new server with empty databases (ending the one before) and points the program at it.</summary>
    Public Shared Sub Fresh()
        StopServer()
        Dim binFolder = New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory.TrimEnd(IO.Path.DirectorySeparatorChar)).Parent ' bin/<Configuration>
        Dim repo = binFolder
        ' This walks up to the folder holding AppendTools.sln; if no folder up the chain holds it,
        ' repo ends as Nothing and the next line fails on repo.FullName.
        Do Until repo Is Nothing OrElse IO.File.Exists(IO.Path.Combine(repo.FullName, "AppendTools.sln"))
            repo = repo.Parent
        Loop
        Dim dll = IO.Path.Combine(repo.FullName, "stubs", "SqlServer", "bin", binFolder.Name, "net10.0", "SqlServer.dll")
        ' Binding to port 0 lets the system pick a free port, which is read and then released for
        ' the server to take.
        Dim listener As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, System.Net.IPEndPoint).Port
        listener.Stop()
        DataFolder = IO.Path.Combine(IO.Path.GetTempPath(), "AppendTools-Tests-" & Guid.NewGuid().ToString("N"))
        Server = System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo("dotnet", $"""{dll}"" --port {Port} --data ""{DataFolder}""") With {.UseShellExecute = False})
        Dim waited = Diagnostics.Stopwatch.StartNew()
        ' This polls every 100 ms until a connection is accepted. The When filter lets the
        ' SocketException escape once the server has exited or 30 seconds have passed.
        Do
            Try
                Using client As New System.Net.Sockets.TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch ex As System.Net.Sockets.SocketException When Not Server.HasExited AndAlso waited.Elapsed.TotalSeconds < 30
                Threading.Thread.Sleep(100)
            End Try
        Loop
        ' Every connection string the program reads from its settings now points at this server.
        For Each catalog In Catalogs
            Global.AppendTools.My.MySettings.Default(catalog & "ConnectionString") = ConnectionString(catalog)
        Next
    End Sub

    Public Shared Function ConnectionString(catalog As String) As String
        Return $"Data Source=127.0.0.1,{Port};Initial Catalog={catalog};User ID=appendtools;Password=appendtools;Persist Security Info=True"
    End Function

    ''' <summary>Runs a statement with its values as parameters @p0, @p1, ... and returns the rows it changed.</summary>
    Public Shared Function Execute(catalog As String, sql As String, ParamArray values As Object()) As Integer
        Using command = NewCommand(catalog, sql, values)
            Return command.ExecuteNonQuery()
        End Using
    End Function

    Public Shared Function Scalar(catalog As String, sql As String, ParamArray values As Object()) As Object
        Using command = NewCommand(catalog, sql, values)
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Shared Function Table(catalog As String, sql As String, ParamArray values As Object()) As DataTable
        Dim result As New DataTable
        Using command = NewCommand(catalog, sql, values)
            result.Load(command.ExecuteReader())
        End Using
        Return result
    End Function

    ''' <summary>A command on its own open connection, which is closed with the command's reader or Dispose.</summary>
    Private Shared Function NewCommand(catalog As String, sql As String, values As Object()) As System.Data.SqlClient.SqlCommand
        ' The first call in a run starts a server if no test has called Fresh.
        If Server Is Nothing Then Fresh()
        Dim connection As New System.Data.SqlClient.SqlConnection(ConnectionString(catalog))
        Dim command As New System.Data.SqlClient.SqlCommand(sql, connection)
        ' The connection belongs to the command, so disposing the command also disposes it.
        AddHandler command.Disposed, Sub() connection.Dispose()
        For i = 0 To values.Length - 1
            ' Values are named by position, so Execute(c, sql, "A100", 7) binds @p0 to "A100" and
            ' @p1 to 7. Nothing becomes DBNull.Value, so it reaches the server as NULL.
            command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        connection.Open()
        Return command
    End Function

    Private Shared Sub StopServer()
        If Server Is Nothing Then Return
        ' Failures in killing or deleting are swallowed so that Fresh and the exit handlers carry
        ' on. Server is cleared either way, so the next call starts anew.
        Try
            If Not Server.HasExited Then Server.Kill() : Server.WaitForExit(5000)
            IO.Directory.Delete(DataFolder, True)
        Catch ex As Exception
        End Try
        Server = Nothing
    End Sub

End Class
