''' <summary>
''' What frmMain shares: the last error and its report, the data last received, the selected log
''' file's path and content, and the program's folder.
''' </summary>
Module modMain
    Public Errmsg As String
    Public recStr As String
    Public iLine As String
    Public OReport As String
    Public appPath As String

    ''' <summary>
    ''' Sets appPath to the program's folder and makes the default log file there, Log.html, when
    ''' it is missing.
    ''' </summary>
    Sub Init()
        appPath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
        If Not System.IO.File.Exists(appPath & "\" & "Log.html") Then
            System.IO.File.Create(appPath & "\" & "Log.html").Close()
        End If
    End Sub

    Sub RepErr()
        MsgBox(Errmsg)
    End Sub
End Module
