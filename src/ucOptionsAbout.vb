''' <summary>
''' About panel for the options screen. The Product and Version setters store the value and also
''' show it in a label, while ProductCode and Language only store it, with Language defaulting to
''' "EN". Clicking the check-for-new-version link opens a version-check address whose query string
''' carries the stored product code, language and version, and any error from that launch is
''' ignored.
''' </summary>
Public Class ucOptionsAbout

    Dim _Product As String
    Dim _Version As String
    Dim _ProductCode As String
    Dim _Language As String = "EN"

    Public WriteOnly Property Product() As String
        Set(ByVal value As String)
            _Product = value
            LabelProduct.Text = value
        End Set
    End Property

    Public WriteOnly Property ProductCode() As String
        Set(ByVal value As String)
            _ProductCode = value
        End Set
    End Property

    Public WriteOnly Property Version() As String
        Set(ByVal value As String)
            _Version = value
            LabelVersion.Text = value
        End Set
    End Property

    Public WriteOnly Property Language() As String
        Set(ByVal value As String)
            _Language = value
        End Set

    End Property
    Private Sub LinkLabel_CheckForNewVersion_Click(sender As Object, e As EventArgs) Handles LinkLabel_CheckForNewVersion.Click
        On Error Resume Next
        Dim URL As String = "https://updates.example/versioncheck.aspx"

        System.Diagnostics.Process.Start(URL & "?ProductCode=" & _ProductCode & "&Language=" & _Language & "&Version=" & _Version)
    End Sub
End Class
