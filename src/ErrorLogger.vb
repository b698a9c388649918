Imports System.IO

''' <summary>
''' Appends a dated entry to Errors\errlog.txt beside the program, creating the folder when needed.
''' </summary>
Public Class ErrorLogger

    Public Sub WriteToErrorLog(ByVal msg As String, ByVal stkTrace As String, ByVal title As String)
        Dim folder As String = Application.StartupPath & "\Errors\"
        If Not Directory.Exists(folder) Then Directory.CreateDirectory(folder)
        File.AppendAllText(folder & "errlog.txt", "Date: " & Now.ToString() & vbCrLf & "Title: " & title & vbCrLf & _
                           "Message: " & msg & vbCrLf & "StackTrace: " & stkTrace & vbCrLf & New String("="c, 60) & vbCrLf)
    End Sub

End Class
