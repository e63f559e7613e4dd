' Starts the speech executable hidden with the text as its arguments and then blocks the calling
' thread for one second; pushSound plays push.wav in the background. Either call returns silently
' when its file is missing.
Imports System.Threading

Module modSoftalk
    Sub CallSoftalk(ByVal sendText As String, ByVal addOption As String)
        If IO.File.Exists(pathSoftalk) = True Then
            Dim sp As New ProcessStartInfo(pathSoftalk)
            sp.WindowStyle = ProcessWindowStyle.Hidden
            ' addOption is appended with no separator, so callers supply any leading space.
            sp.Arguments = sendText & addOption
            Process.Start(sp)
            Thread.Sleep(1000)
        Else
            Exit Sub
        End If
    End Sub

    Sub pushSound()
        Dim fileName As String = IO.Path.Combine(apppath, "push.wav")
        If IO.File.Exists(fileName) = True Then
            My.Computer.Audio.Play(fileName)
        Else
            Exit Sub
        End If
    End Sub
End Module
