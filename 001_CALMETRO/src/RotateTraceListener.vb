' Appends trace lines to a log file whose name comes from formatting the constructor's pattern
' with the current time, so writes at different times can go to different files. Write discards
' text; only WriteLine records it.
Imports System.IO

Public Class RotateTraceListener
    Inherits TraceListener

    Private _path As String

    Public Sub New(ByVal path As String)

        Me._path = path

    End Sub

    Public Overrides Sub Write(ByVal message As String)

    End Sub
    Public Overrides Sub WriteLine(ByVal message As String)
        Dim logPath As String = Path.Combine(AppSettings.GetLogPath(), String.Format(Me._path, DateTime.Now))
        ' True opens the file for appending and creates it if missing; the writer is closed after
        ' every line.
        Dim st As StreamWriter = New StreamWriter(logPath, True)
        Try
            st.WriteLine(message)
            st.Flush()
        Finally
            st.Close()
        End Try
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)

    End Sub

End Class
