''' <summary>
''' Carries one presentation's full path and the UTC time that selected it.
''' </summary>
Public Class PresentationInfo
    Public Filename As String
    Public Timestamp As Date
    Public TempFileName As String
End Class
