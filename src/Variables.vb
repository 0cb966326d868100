''' <summary>
''' Shared state and option enums: the library application object whose Logging and Licensing
''' members other modules call, the temporary presentation name excluded from folder scans, and
''' scan, host and restart choices.
''' </summary>
Public Module Variables

    Public _PPLIB As ValneRio.Library.Application

    Public Enum SP_ScanOption
        LastCreated = 1
        LastModified = 2
    End Enum

    Public _TempShowPointPresentation As String = ""

    Public Enum SP_PowerPointHost
        FullPowerPointProgram = 1
        FreePowerPointViewer = 2
    End Enum


    Public Enum SP_PPTFullRestartOption
        RestartAtEndSlideShow = 1
        RestartAtEverySlide = 2

    End Enum

End Module
