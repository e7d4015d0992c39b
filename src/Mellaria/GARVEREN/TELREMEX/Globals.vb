' Appends timestamped lines to a daily log file and returns the per-user application data folder,
' with errors in both routines suppressed by On Error Resume Next.
Option Compare Text
Option Explicit On
Option Infer Off
Option Strict On
Imports Mellaria.GARVEREN.TELREMEX.RikService
Imports System
Imports System.Runtime.CompilerServices
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.Security
Imports System.ServiceModel.Channels

Namespace Global.Mellaria.GARVEREN.TELREMEX
Friend Module Globals
    Public mLogFileName As String

    Public Sub WriteLog(LogText As String, Optional ByRef DebugOnly As Boolean = False)
        On Error Resume Next
        ' An empty or unset mLogFileName turns logging off, and any * in the name becomes today's
        ' date as yyyyMMdd, giving one file per day.
        If mLogFileName = "" Then Exit Sub
        Dim objStreamWriter As System.IO.StreamWriter
        'Create Streamwriter to write to a file
        Dim FileName As String = Replace(mLogFileName, "*", Today.ToString("yyyyMMdd"))

        Err.Clear()
        ' The file is opened in append mode.
        objStreamWriter = New System.IO.StreamWriter(FileName, True)

        ' Trailing CR/LF pairs are trimmed so that WriteLine adds the only line break.
        While Right(LogText, 2) = vbCrLf
            ' Each pass removes one pair, so "x" followed by two CR/LF pairs becomes "x".
            LogText = Left(LogText, Len(LogText) - 2)
        End While
        ' A line is the first nine characters of the assembly name, the bracketed timestamp, then
        ' the text.
        objStreamWriter.WriteLine(Left(GetType(Globals).Assembly.GetName().Name, 9) & "[" & Now.ToString("dd.MM hh:mm:ss") & "]" & LogText)

        'Close the file
        objStreamWriter.Close()
    End Sub

    Function GetAppDataFolder() As String
        On Error Resume Next
        GetAppDataFolder = Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData)
    End Function
End Module
End Namespace
