Imports System.Diagnostics

''' <summary>
''' Cancel at sign-in and Close end the program (End), so these run it as its own process, on
''' the same display, and click with xdotool where its windows are.
''' </summary>
Public Class EndTests
    Private Function Launch() As Process
        ' The program's form in this process would be under the clicks: out of the way with it.
        Act(Sub() Main.Hide())
        Dim port As Integer = NewHub()
        Dim info As New ProcessStartInfo("mono", "TermComs.exe") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        info.EnvironmentVariables("http_proxy") = "http://127.0.0.1:" & port
        Dim p As Process = Process.Start(info)
        ' The sign-in dialog: 408x496 at (200, 100).
        For i As Integer = 1 To 200
            If Shell("xwininfo", "-root -tree").Contains("408x496+200+100") Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return p
    End Function

    Private Sub Ends(ByVal p As Process)
        Dim ended As Boolean = p.WaitForExit(15000)
        If Not ended Then p.Kill()
        Act(Sub() Main.Show())
        Assert.True(ended)
    End Sub

    Private Function Shell(ByVal command As String, ByVal args As String) As String
        Dim info As New ProcessStartInfo(command, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim text As String = p.StandardOutput.ReadToEnd
            p.WaitForExit()
            Return text
        End Using
    End Function

    <Fact>
    Public Sub CancelAtSignInEndsTheProgram()
        Using p As Process = Launch()
            Shell("xdotool", "mousemove 504 568 click 1")
            Ends(p)
        End Using
    End Sub

    <Fact>
    Public Sub CloseEndsTheProgram()
        Using p As Process = Launch()
            Shell("xdotool", "mousemove 400 526 click 1 type T")
            Shell("xdotool", "key Return")
            Dim window As String = ""
            For i As Integer = 1 To 100
                window = Shell("xdotool", "search --onlyvisible --name ""WASP Community:-SOLVARA""").Trim
                If window <> "" Then Exit For
                Threading.Thread.Sleep(200)
            Next
            Dim place() As String = Shell("xdotool", "getwindowgeometry --shell " & window.Split(CChar(vbLf)).Last).Split(CChar(vbLf))
            ' Close is the top right button, whatever scale Mono lays the form out at.
            Dim x As Integer = CInt(place(1).Substring(2)) + CInt(CInt(place(3).Substring(6)) * 0.88), y As Integer = CInt(place(2).Substring(2)) + 35
            Assert.False(p.HasExited)
            Shell("xdotool", "mousemove " & x & " " & y & " click 1")
            Ends(p)
        End Using
    End Sub
End Class
