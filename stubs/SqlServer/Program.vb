' Stands in for SQL Server: listens on 127.0.0.1 and hands every statement to PostgreSQL.
'   SqlServer [port] [--pg "<Npgsql connection string>"]                 serve TDS (port 14330 by default)
'   SqlServer [--pg "..."] --script <database> [file.sql ...]             create the database (a schema) and run
'                                                                        T-SQL scripts split at GO lines; objects and
'                                                                        rows that already exist are skipped
Module Program
    Function Main(args As String()) As Integer
        Dim port = 14330
        Dim pg = "Host=127.0.0.1;Port=5432;Username=tds;Password=tds;Database=tds"
        Dim scriptDatabase As String = Nothing
        Dim files As New List(Of String)
        Dim i = 0
        While i < args.Length
            If args(i) = "--pg" Then
                pg = args(i + 1) : i += 1
            ElseIf args(i) = "--script" Then
                scriptDatabase = args(i + 1) : i += 1
            ElseIf scriptDatabase IsNot Nothing Then
                files.Add(args(i))
            Else
                port = CInt(args(i))
            End If
            i += 1
        End While
        If scriptDatabase IsNot Nothing Then Return RunScripts(pg, scriptDatabase, files)

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim session As New Session(client, pg)
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Private Sub Run(pg As NpgsqlConnection, sql As String)
        Using cmd As New NpgsqlCommand(sql, pg)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Function RunScripts(pgConnection As String, database As String, files As List(Of String)) As Integer
        Dim failed = False
        Using pg As New NpgsqlConnection(pgConnection)
            pg.Open()
            ' Integer 0/1 into a BIT (boolean) column, as SQL Server takes them in INSERT and UPDATE.
            Run(pg, "UPDATE pg_cast SET castcontext = 'a' WHERE castsource = 'int4'::regtype AND casttarget = 'bool'::regtype")
            Run(pg, "CREATE SCHEMA IF NOT EXISTS " & database)
            For Each f In files
                Run(pg, "SET search_path TO " & database)
                For Each batch In Regex.Split(File.ReadAllText(f), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                    For Each q In Translate.Statements(batch, New Dictionary(Of String, String))
                        Try
                            Run(pg, q)
                        Catch ex As PostgresException When {"42P06", "42P07", "42710", "42701", "23505"}.Contains(ex.SqlState)
                        Catch ex As PostgresException
                            Console.Error.WriteLine(f & ": " & ex.MessageText & Environment.NewLine & "  in: " & q)
                            failed = True
                        End Try
                    Next
                Next
            Next
        End Using
        Return If(failed, 1, 0)
    End Function
End Module
