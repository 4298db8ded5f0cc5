Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports solnetor

''' <summary>
''' Starts the SQL Server stand-in (stubs/SqlServer) on a free loopback port with a fresh data
''' folder, creates databases with the program's own two scripts through the sqlcmd stand-in
''' (stubs/SqlCmd), and points the program's connection setting at one of them.
''' Used as an xunit class fixture; disposing it stops the server and removes the folder.
''' </summary>
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class TestDb
    Implements IDisposable

    Public Const User As String = "sa"
    Public Const Password As String = "x"

    Public ReadOnly Port As Integer
    Public ReadOnly DataDir As String
    Private ReadOnly server As Process

    Public Sub New()
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        DataDir = Path.Combine(Path.GetTempPath(), "sqlstandin-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(DataDir)
        Dim exe = Path.Combine(RepoRoot(), "stubs", "SqlServer", "bin", "Debug", "net48", "SqlServer.exe")
        If Not File.Exists(exe) Then Throw New FileNotFoundException("build stubs/SqlServer first (dotnet build stubs/SqlServer)", exe)
        Dim psi As New ProcessStartInfo("mono", """" & exe & """ " & Port & " """ & DataDir & """")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        server = Process.Start(psi)
        server.BeginOutputReadLine()
        server.BeginErrorReadLine()
        ' wait until it accepts connections
        Dim until = DateTime.Now.AddSeconds(30)
        While True
            Try
                Using c As New TcpClient()
                    c.Connect(IPAddress.Loopback, Port)
                End Using
                Exit While
            Catch ex As SocketException
                If DateTime.Now > until OrElse server.HasExited Then Throw New InvalidOperationException("the SQL Server stand-in did not start", ex)
                Threading.Thread.Sleep(100)
            End Try
        End While
        ' sqlcmd is found through PATH, as FrmDataBaseMng.creDB expects
        Dim sqlcmdDir = Path.Combine(RepoRoot(), "stubs", "SqlCmd")
        Dim pathVar = Environment.GetEnvironmentVariable("PATH")
        If Not pathVar.Split(Path.PathSeparator).Contains(sqlcmdDir) Then Environment.SetEnvironmentVariable("PATH", sqlcmdDir & Path.PathSeparator & pathVar)
    End Sub

    ''' <summary>The server name as the program's screens take it.</summary>
    Public ReadOnly Property ServerName As String
        Get
            Return "127.0.0.1," & Port
        End Get
    End Property

    Public Function ConnectionString(ByVal db As String) As String
        Return "Data Source=" & ServerName & ";Initial Catalog=" & db & ";User ID=" & User & ";Password=" & Password
    End Function

    Public Shared Function RepoRoot() As String
        Dim d = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While d IsNot Nothing
            If Directory.Exists(Path.Combine(d.FullName, "stubs", "SqlServer")) Then Return d.FullName
            d = d.Parent
        End While
        Throw New DirectoryNotFoundException("stubs/SqlServer not found above " & AppDomain.CurrentDomain.BaseDirectory)
    End Function

    ''' <summary>
    ''' Creates a database the way the DB management screen does: DB表示 (sp_databases) with SQL
    ''' authentication, then its two scripts written and run through sqlcmd. Returns the form,
    ''' whose database list was filled by the search (the caller disposes it).
    ''' </summary>
    Public Function CreateDatabase(ByVal name As String) As FrmDataBaseMng
        Dim f As New FrmDataBaseMng(Nothing)
        f.txtServerName.Text = ServerName
        f.rdbSQL.Checked = True
        f.txtUserName.Text = User
        f.txtPassword.Text = Password
        f.txtNewDbName.Text = name
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim call_ = Sub(method As String, methodArgs As Object())
                        GetType(FrmDataBaseMng).GetMethod(method, flags).Invoke(f, methodArgs)
                    End Sub
        call_("btnSearch_Click", New Object() {f, EventArgs.Empty})
        call_("creDBScript", New Object() {})
        call_("creTableScript", New Object() {})
        Dim args() As Object = {""}
        call_("creDB", args)
        ' list again, as btnCreDb_Click does to confirm the new database
        call_("btnSearch_Click", New Object() {f, EventArgs.Empty})
        Return f
    End Function

    ''' <summary>Points the program's adapters and forms at a database, as FrmMenu does at start.</summary>
    Public Sub UseForProgram(ByVal db As String)
        solnetor.My.MySettings.Default.Item("DBConnectionString") = ConnectionString(db)
        ' The printers as 環境設定 sets them: the CUPS PDF printer that .ci/run installs.
        With solnetor.My.MySettings.Default
            .EstimatePrinter = "PDF" : .OrderPrinter = "PDF" : .DeliveryPrinter = "PDF" : .DemandPrinter = "PDF" : .OtherPrinter = "PDF"
        End With
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Data.SqlClient.SqlConnection.ClearAllPools()
        Try
            If Not server.HasExited Then server.Kill()
            server.WaitForExit(5000)
        Catch
        End Try
        Try
            Directory.Delete(DataDir, True)
        Catch
        End Try
    End Sub
End Class
