Option Explicit On

Imports System.IO

Namespace Global.ErrorsAndEvents

''' <summary>
''' Appends dated entries to BaseFolder\xHelpMarkup.log. An entry is written only when its level
''' (a TraceLevel name) is at or under LogLevel; "Off" writes nothing. The file is opened and closed
''' for every entry, so others may append to it between calls.
''' </summary>
Public Class ErrorLogger

    Private m_sLogLevel As String = "Off"
    Private m_sBaseFolder As String

    ''' <summary>
    ''' "Off", "Error", "Warning", "Information" (or "Info") or "Verbose", as the Options combo gives it.
    ''' </summary>
    Public Property LogLevel() As String
        Get
            Return m_sLogLevel
        End Get
        Set(ByVal value As String)
            m_sLogLevel = value
        End Set
    End Property

    Public Property BaseFolder() As String
        Get
            Return m_sBaseFolder
        End Get
        Set(ByVal value As String)
            m_sBaseFolder = value
        End Set
    End Property

    Private Shared Function ToTraceLevel(ByVal sLevel As String) As TraceLevel
        If sLevel = "Information" Then sLevel = "Info"
        Return CType([Enum].Parse(GetType(TraceLevel), sLevel, True), TraceLevel)
    End Function

    Public Sub WriteToErrorLog(ByVal sMessage As String, ByVal sDetail As String, ByVal sLevel As String)
        If ToTraceLevel(sLevel) > ToTraceLevel(m_sLogLevel) Then Exit Sub
        Dim sLine As String = Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & sLevel & ": " & sMessage
        If sDetail <> "" Then sLine &= " - " & sDetail
        File.AppendAllText(Path.Combine(m_sBaseFolder, "xHelpMarkup.log"), sLine & Environment.NewLine)
    End Sub

End Class

End Namespace
