''' <summary>
''' Tests GetLastFilename against real files in a unique temp folder. MakeFile pauses before each
''' write so creation times differ, then can force the last write time. The first test expects
''' different files for LastModified and LastCreated. It expects names starting with ~$ or ._, other
''' extensions and the _TempShowPointPresentation name to be skipped even when newer, and checks the
''' log line. The second test expects Nothing for an empty or missing folder.
''' </summary>
Public Class FunctionsTests

    Private Shared Sub MakeFile(ByVal Folder As String, ByVal Name As String, Optional ByVal LastWriteUtc As Date = Nothing)
        Threading.Thread.Sleep(50)
        File.WriteAllText(Path.Combine(Folder, Name), Name)
        ' Nothing is Date.MinValue, so omitting the argument keeps the real write time.
        If LastWriteUtc <> Nothing Then File.SetLastWriteTimeUtc(Path.Combine(Folder, Name), LastWriteUtc)
    End Sub

    <Fact>
    Public Sub GetLastFilename_finds_the_newest_presentation_and_logs_it()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "ValneRio.Tests." & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        _PPLIB = New ValneRio.Library.Application
        _TempShowPointPresentation = "TempCopy"
        Try
            ' Newest by last write, but created before the newest one by creation.
            MakeFile(folder, "written.pptx", #1/1/2030#)
            MakeFile(folder, "created.PPS")
            ' Each of these is newer than both answers, and each is skipped.
            For Each name As String In {"~$created.pps", "._created.pps", "created.txt", "TempCopy.pptx"}
                MakeFile(folder, name, #1/1/2031#)
            Next

            Dim written As PresentationInfo = GetLastFilename(folder, SP_ScanOption.LastModified)
            Assert.Equal(Path.Combine(folder, "written.pptx"), written.Filename)
            Assert.Equal(#1/1/2030#, written.Timestamp)
            Assert.Equal(Path.Combine(folder, "created.PPS"), GetLastFilename(folder, SP_ScanOption.LastCreated).Filename)

            Dim log As String = File.ReadAllText(Path.Combine(Path.GetTempPath(), "ValneRio.Library.log"))
            Assert.Contains("Last filename of " & folder & " is " & Path.Combine(folder, "written.pptx"), log)
        Finally
            _TempShowPointPresentation = ""
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub GetLastFilename_gives_Nothing_without_a_folder()
        _PPLIB = New ValneRio.Library.Application
        Assert.Null(GetLastFilename("", SP_ScanOption.LastModified))
        Assert.Null(GetLastFilename(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N")), SP_ScanOption.LastModified))
    End Sub

End Class
