' Holds the shared logger and the current project, created from saved settings.
Option Explicit On

Imports ErrorsAndEvents
Imports xHelpMarkup.FileService

Module modMain

    Public el As ErrorLogger = New ErrorLogger
    ''' <summary>
    ''' The welcome form later changes this project's name or folder.
    ''' </summary>
    Public objProject As Project = New Project(My.Settings.ProjectBaseFolder, My.Settings.ProjectName)

End Module
