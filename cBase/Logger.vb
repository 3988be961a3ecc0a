Imports System.IO

''' <summary>
''' The plug-in's log file: Logs/yyyyMMdd.log in the program's folder, one time-stamped line per entry.
''' </summary>
Public Class Logger

    Public ReadOnly Property FileName() As String
        Get
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Logs", Now.ToString("yyyyMMdd") & ".log")
        End Get
    End Property

    Public Sub Log(ByVal text As String)
        Dim theFile As String = FileName
        Try
            Directory.CreateDirectory(Path.GetDirectoryName(theFile))
            File.AppendAllText(theFile, Now.ToString("yyyy-MM-dd HH:mm:ss") & "| " & text & Environment.NewLine)
        Catch
            ' A log that cannot be written must not stop a sync.
        End Try
    End Sub

    Public Sub LogError(ByVal ex As Exception, ByVal where As String)
        Log("ERROR " & where & "| " & ex.ToString())
    End Sub

End Class
