Imports System.Diagnostics

Public Class StartTests
    ''' <summary>
    ''' The start as the README runs it: the splash, then the trial messages ("Trial Version :
    ''' 0x…" under the program's name, then "Trial Version expired...."), then the program ends
    ''' without a login window. It runs on an X display of its own, where xdotool answers the boxes
    ''' with Enter.
    ''' </summary>
    <Fact>
    Public Sub StartEndsAtTheTrialMessages()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Bellerex.exe")
        Dim x As Process = Process.Start("Xvfb", display & " -screen 0 1024x768x24")
        Threading.Thread.Sleep(1500)
        Dim psi As New ProcessStartInfo("mono", """" & exe & """")
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        psi.EnvironmentVariables("DISPLAY") = display
        Dim p As Process = Process.Start(psi)
        Dim seen As New List(Of String)
        Dim until As Date = Now.AddSeconds(60)
        While Not p.HasExited And Now < until
            For Each title As String In New String() {"BIMS", "Bellerex", "Trial Version", "Login"}
                Dim w As String = Xdo("search --onlyvisible --name ""^" & title & "$""").Split(ControlChars.Lf)(0)
                If w <> "" Then
                    If Not seen.Contains(title) Then seen.Add(title)
                    If title <> "BIMS" Then Xdo("key --window " & w & " Return")
                End If
            Next
            Threading.Thread.Sleep(300)
        End While
        If Not p.HasExited Then p.Kill()
        x.Kill()
        Assert.True(p.HasExited)
        Assert.Equal(New String() {"BIMS", "Bellerex", "Trial Version"}, seen.ToArray())
    End Sub

    Private display As String = ":" & (300 + Now.Second)

    Private Function Xdo(ByVal args As String) As String
        Dim psi As New ProcessStartInfo("xdotool", args)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.EnvironmentVariables("DISPLAY") = display
        Dim p As Process = Process.Start(psi)
        Dim s As String = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        Return s
    End Function
End Class
