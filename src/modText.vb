' Writes a string to a file in the system default encoding, either appending or overwriting;
' errors while writing are ignored, but open failures in the constructor are not caught.
Option Explicit On
Module modText

    Public Sub writeText(ByVal target As String, ByVal subject As String, ByVal append As Boolean)
        Dim stream As New System.IO.StreamWriter( _
                target, _
                append, _
                System.Text.Encoding.Default)
        Try
            stream.Write(subject)
            stream.Close()
        Catch ex As Exception
            'なにもしない
        End Try
    End Sub
End Module
