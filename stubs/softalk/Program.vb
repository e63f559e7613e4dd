' Stand-in for SofTalk.exe, the speech program that the board starts. It speaks nothing aloud:
' each call appends one line to softalk.log beside this program, saying what it was asked to do.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Module Program
    Sub Main(ByVal args As String())
        Dim command As String = String.Join(" ", args)
        Dim speak As Match = Regex.Match(command, "/V:(-?\d+)/S:(-?\d+)/T:(-?\d+)/W:(.*)$", RegexOptions.Singleline)
        Dim line As String
        If command.StartsWith("/stop") Then
            line = "stop"
        ElseIf command.StartsWith("/close") Then
            line = "close"
        ElseIf speak.Success Then
            line = String.Format("speak /V:{0}/S:{1}/T:{2}/W:{3}", speak.Groups(1).Value, speak.Groups(2).Value, speak.Groups(3).Value, speak.Groups(4).Value)
        Else
            line = "unknown " & command
        End If
        Dim logFile As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "softalk.log")
        ' Two calls at once (a stop while speaking) would write over each other's line: a lock file,
        ' made only when it does not exist yet, lets one write at a time.
        For attempt As Integer = 1 To 100
            Try
                Using New FileStream(logFile & ".lock", FileMode.CreateNew, FileAccess.Write, FileShare.None, 1, FileOptions.DeleteOnClose)
                    File.AppendAllText(logFile, line & Environment.NewLine, New UTF8Encoding(False))
                End Using
                Exit For
            Catch ex As IOException
                Threading.Thread.Sleep(50)
            End Try
        Next
    End Sub
End Module
