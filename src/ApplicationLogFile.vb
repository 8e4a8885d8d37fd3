''' <summary>
''' The program's error log: each error is one dated line appended to errores.log in the folder that
''' iniciarLog builds (ApplicationData, My.Settings.logs).
''' </summary>
Public Class ApplicationLogFile

    Public Sub WriteErrorToLog(ByVal texto As String)
        Dim nombre_carpeta_log As String = Environment.GetFolderPath(
                Environment.SpecialFolder.ApplicationData) & "\" & My.Settings.logs
        System.IO.Directory.CreateDirectory(nombre_carpeta_log)
        System.IO.File.AppendAllText(nombre_carpeta_log & "\errores.log", Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & texto & vbNewLine)
    End Sub

End Class
