' Stand-in for SQL Server, for machines that have none: the tests and the example run the library
' against it. Usage: mono SqlServer.exe [--port N] script.sql ...
' It runs the scripts into a fresh in-memory SQLite database, then listens on the loopback port
' (1433 by default, the port of the library's settings) until it is stopped.
Module Program
    Sub Main(ByVal args As String())
        Dim port As Integer = 1433
        Dim scripts As New List(Of String)(args)
        If scripts.Count > 1 AndAlso scripts(0) = "--port" Then
            port = CInt(scripts(1))
            scripts.RemoveRange(0, 2)
        End If
        Dim server As New TdsServer(port, scripts)
        Console.WriteLine("SQL Server stand-in listening on port " & port)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
