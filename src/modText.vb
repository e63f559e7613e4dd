Option Explicit On
Module modText

    ''' <summary>
    ''' Writes in the system ANSI code page, and append False overwrites the file. The writer is
    ''' created outside Try, so open errors reach the caller, while write errors are ignored.
    ''' </summary>
    Public Sub writeText(ByVal taget As String, ByVal subject As String, ByVal append As Boolean)
        Dim textData As String = taget
        Dim txtDate As String = subject
        Dim append1 As Boolean = append

        Dim stream As New System.IO.StreamWriter( _
                textData, _
                append1, _
                System.Text.Encoding.Default)
        Try
            stream.Write(txtDate)
            stream.Close()
        Catch ex As Exception
            'なにもしない
        End Try
    End Sub
End Module
