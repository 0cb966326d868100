' Finds the newest PowerPoint file in a folder, by creation or last-write time, and returns its
' path and that UTC time in a PresentationInfo. The scan skips names starting with "~$" or "._",
' extensions other than the six PPT/PPS variants, and the temporary presentation named by
' _TempShowPointPresentation. A found result is logged through _PPLIB.Logging before it is
' returned.
Option Strict Off
Option Explicit On

Public Module Functions


    Public Function GetLastFilename(ByVal Folder As String, ByVal ScanOption As SP_ScanOption) As PresentationInfo
        '  *****************************************************************************************
        '  Routine Name: GetLastFilename
        '  Called From:  Various
        '  Description:  Function to return last created/modified filetitle in a certain folder
        ' 
        '  Arguments:    Folder
        '                ScanOption               1 -> Last created file
        '                                         2 -> Last modified file
        ' 
        '  *****************************************************************************************

        Dim sFilename As String
        Dim dLastDate As Date
        Dim oDirInfo As System.IO.DirectoryInfo
        Dim oFileInfo As System.IO.FileInfo

        Try


            If Folder = "" Then
                GetLastFilename = Nothing
                Exit Function
            End If

            sFilename = ""
            ' Seed date older than normal file times, so the first matching file replaces it and
            ' later files must beat the running maximum.
            dLastDate = #1/1/1900#

            ' If the folder is missing or unreadable, GetFiles throws into the outer Catch, which
            ' swallows the error, so the function returns Nothing.
            oDirInfo = New System.IO.DirectoryInfo(Folder)

            For Each oFileInfo In oDirInfo.GetFiles()

                ' A per-file Try means a file whose properties throw is skipped and the scan goes
                ' on.
                Try
                    If (Not oFileInfo.Name.StartsWith("~$")) And (Not oFileInfo.Name.StartsWith("._")) Then

                        If oFileInfo.Extension.ToUpper = ".PPT" Or oFileInfo.Extension.ToUpper = ".PPS" _
                            Or oFileInfo.Extension.ToUpper = ".PPTX" Or oFileInfo.Extension.ToUpper = ".PPSX" _
                            Or oFileInfo.Extension.ToUpper = ".PPTM" Or oFileInfo.Extension.ToUpper = ".PPSM" Then

                            ' Skips the temporary copy by comparing against its base name plus the
                            ' file's own extension; with "Show", both "Show.ppt" and "Show.ppsx"
                            ' are skipped.
                            If oFileInfo.Name <> _TempShowPointPresentation & oFileInfo.Extension Then
                                Select Case ScanOption

                                    Case SP_ScanOption.LastCreated
                                        ' Strict greater-than keeps the first file enumerated when
                                        ' two share a timestamp.
                                        If oFileInfo.CreationTimeUtc > dLastDate Then
                                            sFilename = oFileInfo.FullName
                                            dLastDate = oFileInfo.CreationTimeUtc
                                        End If

                                    Case SP_ScanOption.LastModified
                                        If oFileInfo.LastWriteTimeUtc > dLastDate Then
                                            sFilename = oFileInfo.FullName
                                            dLastDate = oFileInfo.LastWriteTimeUtc
                                        End If

                                End Select
                            End If
                        End If
                    End If

                Catch ex As Exception

                End Try

            Next

            ' Nothing comes back when no file qualified, so callers must check for it.
            If sFilename <> "" Then
                _PPLIB.Logging.LogMessageToFile("Last filename of " & Folder & " is " & sFilename & ". Last timestamp is " & dLastDate.ToString)
                Dim pInfo As New PresentationInfo

                pInfo.Filename = sFilename
                pInfo.Timestamp = dLastDate


                GetLastFilename = pInfo
            Else
                GetLastFilename = Nothing
            End If

        Catch ex As Exception
        End Try

    End Function




End Module
