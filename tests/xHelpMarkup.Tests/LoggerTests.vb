Imports System.IO
Imports ErrorsAndEvents

Public Class LoggerTests

    <Fact>
    Public Sub WritesEntriesAtOrUnderTheLogLevelOnly()
        ' A new folder on each run, so the log holds only this test's lines.
        Dim sFolder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
        ' "Information" is read as Info (3), so Error (1) and Info pass and Verbose (4) is
        ' dropped. After "Off" (0) even Error is dropped, leaving two lines. The second line has
        ' no " - " because its detail is empty.
        Dim log As New ErrorLogger With {.BaseFolder = sFolder, .LogLevel = "Information"}
        log.WriteToErrorLog("an error", "its detail", TraceLevel.Error.ToString)
        log.WriteToErrorLog("some info", "", "Info")
        log.WriteToErrorLog("chatter", "", TraceLevel.Verbose.ToString)
        log.LogLevel = "Off"
        log.WriteToErrorLog("while off", "", TraceLevel.Error.ToString)

        Dim lines() As String = File.ReadAllLines(Path.Combine(sFolder, "xHelpMarkup.log"))
        Assert.Equal(2, lines.Length)
        Assert.EndsWith("Error: an error - its detail", lines(0))
        Assert.EndsWith("Info: some info", lines(1))
    End Sub

End Class
