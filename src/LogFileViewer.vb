''' <summary>
''' Shows a log file opened with File > Open Log Data (OpenLogFile fills the text).
''' </summary>
Public Class LogFileViewer

End Class
