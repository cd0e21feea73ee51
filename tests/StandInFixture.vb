Imports System.Net.Sockets

' Starts the stand-in program (stubs/StandIns.exe, http://localhost:80/ and the SQL stand-in on
' port 1433) for the tests of one class, unless one already answers, and stops it afterwards.
Public Class StandInFixture
    Implements IDisposable

    ''' <summary>
    ''' This stays Nothing when an already running instance answered, so Dispose then leaves that
    ''' instance alone.
    ''' </summary>
    Private ReadOnly standIns As Process

    Public Sub New()
        If Answers() Then Return
        Dim root As String = IO.Path.GetDirectoryName(GetType(StandInFixture).Assembly.Location)
        ' The loop walks up from the test assembly's folder to the folder that holds Backend.sln.
        Do Until IO.File.Exists(IO.Path.Combine(root, "Backend.sln"))
            root = IO.Path.GetDirectoryName(root)
        Loop
        Dim exe As String = IO.Path.Combine(root, "stubs", "bin", "Debug", "StandIns.exe")
        standIns = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
        ' Port 80 is polled every 100 ms, which gives the program about ten seconds to start
        ' before the constructor throws.
        For attempt As Integer = 1 To 100
            If Answers() Then Return
            Threading.Thread.Sleep(100)
        Next
        Throw New InvalidOperationException("The stand-ins did not start: " & exe)
    End Sub

    ''' <summary>
    ''' This is True when anything accepts a TCP connection on localhost port 80; the SQL port is
    ''' not checked.
    ''' </summary>
    Private Shared Function Answers() As Boolean
        Try
            Using client As New TcpClient("localhost", 80)
                Return True
            End Using
        Catch ex As SocketException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Only a process this fixture started is killed, and the method waits for it to exit before
    ''' returning.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If standIns IsNot Nothing Then
            standIns.Kill()
            standIns.WaitForExit()
        End If
    End Sub

End Class
