''' <summary>
''' License panel whose modify handler shows the library's licensing about dialog at this control's
''' position and size, then calls SetInfo.
''' </summary>
Public Class ucOptionsLicense

    Private Sub ButtonModify_Click(sender As Object, e As EventArgs)
        _PPLIB.Licensing.ShowAbout(Left, Top, Width, Height, "EN", _PPLIB.ProgramName, _PPLIB.ProgramName, "", False, False, False, False, My.Application.Info.Copyright)
        SetInfo()
    End Sub

    Public Sub SetInfo()
    End Sub
End Class
