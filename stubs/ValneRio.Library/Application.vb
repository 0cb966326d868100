' Stand-in for the maker's shared library object (ValneRio.Library.Application), which no registry
' serves. It holds only the members that ValneRio calls: ProgramName, Logging and Licensing.

''' <summary>
''' The object that the calling program hands to ValneRio in Variables._PPLIB.
''' </summary>
Public Class Application
    Public Property ProgramName As String = "ValneRio"
    Public ReadOnly Property Logging As New Logging
    Public ReadOnly Property Licensing As New Licensing
End Class

''' <summary>
''' Appends time-stamped lines to ValneRio.Library.log in the user's temp folder.
''' </summary>
Public Class Logging
    Public Sub LogMessageToFile(ByVal Message As String)
        IO.File.AppendAllText(IO.Path.Combine(IO.Path.GetTempPath(), "ValneRio.Library.log"),
                              Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & Message & Environment.NewLine)
    End Sub
End Class

''' <summary>
''' Plain stand-in for the maker's licence dialog: it says that the program is not licensed and
''' unlocks nothing.
''' </summary>
Public Class Licensing
    Public Sub ShowAbout(ByVal Left As Integer, ByVal Top As Integer, ByVal Width As Integer, ByVal Height As Integer,
                         ByVal Language As String, ByVal ProductName As String, ByVal Title As String, ByVal Key As String,
                         ByVal Option1 As Boolean, ByVal Option2 As Boolean, ByVal Option3 As Boolean, ByVal Option4 As Boolean,
                         ByVal Copyright As String)
        MsgBox(ProductName & " is not licensed." & vbCrLf & Copyright, MsgBoxStyle.Exclamation, Title)
    End Sub
End Class
