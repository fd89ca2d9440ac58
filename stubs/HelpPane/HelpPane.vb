' Stand-in for the COM interop library of the Windows Help Pane (HelpPane), a host program that is not
' rebuilt here. Each call writes what the Help Pane was asked to show to standard output, a line a call.

Public Interface HxHelpPane
    Sub DisplayContents(ByVal bstrUrl As String)
    Sub DisplayTask(ByVal bstrUrl As String)
    Sub DisplaySearchResults(ByVal bstrSearchQuery As String)
End Interface

Public Class HxHelpPaneClass
    Implements HxHelpPane

    Public Sub DisplayContents(ByVal bstrUrl As String) Implements HxHelpPane.DisplayContents
        Console.WriteLine("HelpPane DisplayContents: " & bstrUrl)
    End Sub

    Public Sub DisplayTask(ByVal bstrUrl As String) Implements HxHelpPane.DisplayTask
        Console.WriteLine("HelpPane DisplayTask: " & bstrUrl)
    End Sub

    Public Sub DisplaySearchResults(ByVal bstrSearchQuery As String) Implements HxHelpPane.DisplaySearchResults
        Console.WriteLine("HelpPane DisplaySearchResults: " & bstrSearchQuery)
    End Sub
End Class
