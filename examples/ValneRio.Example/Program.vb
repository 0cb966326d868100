''' <summary>
''' Does the calling program's part: hands ValneRio the shared library object, shows the options
''' dialog and uses the settings chosen in it. Arguments: [presentation folder] [working folder].
''' </summary>
Module Program

    ''' <summary>
    ''' The STA attribute is needed because Main shows a Windows Forms dialog on this thread.
    ''' </summary>
    <STAThread>
    Sub Main(ByVal args As String())
        ' Assigned before the form is built: ProgramName is read from it below, and the tests
        ' likewise set _PPLIB before calling GetLastFilename, whose log line is written through
        ' it.
        _PPLIB = New ValneRio.Library.Application

        Using frm As New frmOptions
            frm.Product = _PPLIB.ProgramName
            frm.ProductCode = "VALNERIO-EXAMPLE"
            frm.Version = "1.0.0"
            frm.ProductIcon = frm.Icon
            ' A missing argument leaves the folder empty; the tests expect GetLastFilename to
            ' return Nothing for an empty folder, which leads to the "No presentation found"
            ' message.
            frm.PresentationFolder = If(args.Length > 0, args(0), "")
            frm.WorkingFolder = If(args.Length > 1, args(1), "")
            frm.ScanOption = SP_ScanOption.LastModified
            frm.PowerPointHost = SP_PowerPointHost.FullPowerPointProgram
            frm.PPTFullRestartOption = SP_PPTFullRestartOption.RestartAtEndSlideShow
            frm.AutoStart = False
            frm.WithWindow = True

            ' Any result other than OK, including closing the window, ends the program before
            ' anything is printed or scanned.
            If frm.ShowDialog() <> DialogResult.OK Then
                Console.WriteLine("Cancelled.")
                Return
            End If

            Console.WriteLine("PresentationFolder: " & frm.PresentationFolder)
            Console.WriteLine("WorkingFolder: " & frm.WorkingFolder)
            Console.WriteLine("ScanOption: " & frm.ScanOption.ToString)
            Console.WriteLine("PowerPointHost: " & frm.PowerPointHost.ToString)
            Console.WriteLine("PPTFullRestartOption: " & frm.PPTFullRestartOption.ToString)
            Console.WriteLine("AutoStart: " & frm.AutoStart)
            Console.WriteLine("WithWindow: " & frm.WithWindow)

            ' The scan uses the folder and option chosen in the dialog, not the command-line
            ' arguments.
            Dim info As PresentationInfo = GetLastFilename(frm.PresentationFolder, frm.ScanOption)
            If info Is Nothing Then
                Console.WriteLine("No presentation found.")
            Else
                ' The "u" format writes the timestamp as, for example, 2030-01-01 00:00:00Z.
                Console.WriteLine("Newest presentation: " & info.Filename & " (" & info.Timestamp.ToString("u") & ")")
            End If
        End Using
    End Sub

End Module
