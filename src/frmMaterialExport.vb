Public Class frmMaterialExport

    ''' <summary>
    ''' Appends one dated line to ErrorLog.txt beside the program.
    ''' </summary>
    Public Shared Sub WriteErrorLog(Text As String)
        Dim Path As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ErrorLog.txt")
        IO.File.AppendAllText(Path, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & Text & vbNewLine)
    End Sub

End Class
