Imports System.Diagnostics
Imports System.IO
Imports System.Net.Sockets

''' <summary>Linked into the VB test projects: the repository's folder, and starting a program there until its port answers.</summary>
Public Module Local

    Public ReadOnly Repo As String = FindRepo()

    Private Function FindRepo() As String
        Dim dir As String = AppContext.BaseDirectory
        Do Until File.Exists(Path.Combine(dir, "run.sh"))
            dir = Path.GetDirectoryName(dir)
        Loop
        Return dir
    End Function

    Public Function Open(port As Integer) As Boolean
        Try
            Using client As New TcpClient("127.0.0.1", port)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    ''' <summary>Starts the program in the repository with PORT set to the port it is to take, and waits up to 8 minutes for it.</summary>
    Public Function Start(program As String, arguments As String, port As Integer) As Process
        Dim info As New ProcessStartInfo(program, arguments) With {.WorkingDirectory = Repo, .UseShellExecute = False}
        info.Environment("PORT") = CStr(port)
        Dim process = Diagnostics.Process.Start(info)
        Dim until As DateTime = DateTime.Now.AddMinutes(8)
        Do Until Open(port)
            If DateTime.Now > until OrElse process.HasExited Then Throw New Exception(program & " " & arguments & " did not start")
            Threading.Thread.Sleep(500)
        Loop
        Return process
    End Function

End Module
