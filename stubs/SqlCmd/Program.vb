' A stand-in for sqlcmd for running the program here. It takes the arguments the DB management
' screen passes (-S server, -U user, -P password, -d database, -i script file; -E for Windows
' authentication), splits the script into batches at GO lines, runs each batch against the server
' that -S names through System.Data.SqlClient, and writes messages and errors to standard output.
' Like sqlcmd without -b, it goes on after a failed batch.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text

Module Program
    Function Main(ByVal args As String()) As Integer
        Dim server As String = "localhost", user As String = Nothing, password As String = ""
        Dim database As String = Nothing, inputs As New List(Of String), query As String = Nothing
        Dim i As Integer = 0
        While i < args.Length
            Dim a = args(i)
            Dim value = If(i + 1 < args.Length, args(i + 1), "")
            Select Case a
                Case "-S" : server = value : i += 1
                Case "-U" : user = value : i += 1
                Case "-P" : password = value : i += 1
                Case "-d" : database = value : i += 1
                Case "-i" : inputs.Add(value) : i += 1
                ' -q here runs the query and exits just as -Q does, while sqlcmd itself stays in
                ' interactive mode after a -q query.
                Case "-Q", "-q" : query = value : i += 1
                Case "-E" : user = Nothing
                Case Else
                    Console.WriteLine("Sqlcmd: '" & a & "': Unknown Option.")
                    Return 1
            End Select
            i += 1
        End While

        Dim cs As New SqlConnectionStringBuilder()
        cs.DataSource = server
        ' Without -d the stub always starts in master, whereas sqlcmd would start in the login's
        ' default database.
        cs.InitialCatalog = If(database, "master")
        If user Is Nothing Then
            cs.IntegratedSecurity = True
        Else
            cs.UserID = user
            cs.Password = password
        End If
        cs.Pooling = False

        Dim scripts As New List(Of String)
        For Each f In inputs
            Dim p = f
            If Not File.Exists(p) AndAlso File.Exists(p.Replace("\"c, "/"c)) Then p = p.Replace("\"c, "/"c)
            If Not File.Exists(p) Then
                Console.WriteLine("Sqlcmd: '" & f & "': Invalid filename.")
                Return 1
            End If
            scripts.Add(File.ReadAllText(p, Encoding.Default))
        Next
        If query IsNot Nothing Then scripts.Add(query)

        Dim failed As Boolean = False
        Try
            Using cn As New SqlConnection(cs.ConnectionString)
                AddHandler cn.InfoMessage, Sub(s, e)
                                               For Each er As SqlError In e.Errors
                                                   Console.WriteLine(er.Message)
                                               Next
                                           End Sub
                cn.Open()
                For Each script In scripts
                    For Each b In SplitBatches(script)
                        If Not RunBatch(cn, b) Then failed = True
                    Next
                Next
            End Using
        Catch ex As SqlException
            PrintErrors(ex)
            Return 1
        End Try
        Return If(failed, 1, 0)
    End Function

    ''' <summary>Batches end at a line holding only GO (any case, blanks around it).</summary>
    Function SplitBatches(ByVal script As String) As List(Of String)
        Dim res As New List(Of String)
        Dim cur As New StringBuilder
        For Each line In script.Replace(vbCrLf, vbLf).Split(ControlChars.Lf)
            ' A line such as GO 3, which sqlcmd reads as run this batch three times, is not a
            ' separator here and stays inside the batch text.
            If line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                If cur.ToString().Trim().Length > 0 Then res.Add(cur.ToString())
                cur.Clear()
            Else
                cur.Append(line).Append(vbCrLf)
            End If
        Next
        If cur.ToString().Trim().Length > 0 Then res.Add(cur.ToString())
        Return res
    End Function

    Function RunBatch(ByVal cn As SqlConnection, ByVal batch As String) As Boolean
        Try
            Using cmd As New SqlCommand(batch, cn)
                cmd.CommandTimeout = 0
                Using r = cmd.ExecuteReader()
                    Do
                        If r.FieldCount > 0 Then
                            Dim names As New List(Of String)
                            For c As Integer = 0 To r.FieldCount - 1
                                names.Add(r.GetName(c))
                            Next
                            ' Columns are joined by one space with no padding and no dashed line
                            ' under the names, unlike sqlcmd's aligned output.
                            Console.WriteLine(String.Join(" ", names))
                            Dim n As Integer = 0
                            While r.Read()
                                Dim vals As New List(Of String)
                                For c As Integer = 0 To r.FieldCount - 1
                                    vals.Add(If(r.IsDBNull(c), "NULL", Convert.ToString(r.GetValue(c))))
                                Next
                                Console.WriteLine(String.Join(" ", vals))
                                n += 1
                            End While
                            Console.WriteLine()
                            Console.WriteLine("(" & n & " rows affected)")
                        End If
                    Loop While r.NextResult()
                    If r.RecordsAffected >= 0 Then
                        Console.WriteLine()
                        Console.WriteLine("(" & r.RecordsAffected & " rows affected)")
                    End If
                End Using
            End Using
            Return True
        Catch ex As SqlException
            PrintErrors(ex)
            Return False
        End Try
    End Function

    Sub PrintErrors(ByVal ex As SqlException)
        For Each er As SqlError In ex.Errors
            Console.WriteLine("Msg " & er.Number & ", Level " & er.Class & ", State " & er.State & ", Server " & er.Server & ", Line " & er.LineNumber)
            Console.WriteLine(er.Message)
        Next
    End Sub
End Module
