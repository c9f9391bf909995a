' STAND-IN: starts the SQL Server stand-in (TdsServer) for the guild maker. It is not SQL Server.
'   mono SqlServer.exe PORT DATABASE.db [SCHEMA.sql ...]
' The schema files run, split on GO lines, only when the database file is new.
Module Program
    Sub Main(ByVal Args As String())
        If Args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer.exe PORT DATABASE.db [SCHEMA.sql ...]")
            Environment.Exit(2)
        End If
        Dim Server As New TdsServer(CInt(Args(0)), Args(1), Args.Skip(2))
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & Args(0) & " with " & Args(1))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
