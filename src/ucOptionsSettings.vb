''' <summary>
''' A settings panel that exposes its folder text boxes and radio-button pairs as typed properties,
''' so a caller loads settings by setting them and reads the user's choices back by getting them.
''' Each enum property maps to one pair of radio buttons. Choosing a host button enables or disables
''' the restart-option pair. Both browse buttons share one folder dialog, and both folder boxes warn
''' on validation when a non-empty path does not exist.
''' </summary>
Public Class ucOptionsSettings

    Property PresentationFolder As String
        Get
            Return TextBoxPresentation.Text
        End Get
        Set(value As String)
            TextBoxPresentation.Text = value
        End Set
    End Property

    Property WorkingFolder As String
        Get
            Return TextBoxWorkingFolder.Text
        End Get
        Set(value As String)
            TextBoxWorkingFolder.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The getter returns LastModified whenever the created button is unchecked, including when
    ''' neither button is checked. The setter changes nothing for a value outside the two handled
    ''' cases.
    ''' </summary>
    Property ScanOption As Variables.SP_ScanOption
        Get

            If RadioButtonScanCreated.Checked Then
                Return Variables.SP_ScanOption.LastCreated
            Else
                Return Variables.SP_ScanOption.LastModified
            End If

        End Get
        Set(value As Variables.SP_ScanOption)

            Select Case value
                Case Variables.SP_ScanOption.LastCreated
                    RadioButtonScanCreated.Checked = True
                Case Variables.SP_ScanOption.LastModified
                    RadioButtonScanModified.Checked = True
            End Select

        End Set
    End Property

    ''' <summary>
    ''' Same mapping as ScanOption: anything but a checked full-program button reads back as
    ''' FreePowerPointViewer.
    ''' </summary>
    Property PowerPointHost As Variables.SP_PowerPointHost
        Get
            If RadioButtonFullPowerPoint.Checked Then
                Return Variables.SP_PowerPointHost.FullPowerPointProgram
            Else
                Return Variables.SP_PowerPointHost.FreePowerPointViewer
            End If
        End Get
        Set(value As Variables.SP_PowerPointHost)

            Select Case value
                Case Variables.SP_PowerPointHost.FullPowerPointProgram
                    RadioButtonFullPowerPoint.Checked = True
                Case Variables.SP_PowerPointHost.FreePowerPointViewer
                    RadioButtonFreePowerPoint.Checked = True
            End Select

        End Set
    End Property


    ''' <summary>
    ''' The value is still read from the buttons while they are disabled by the viewer host choice,
    ''' so it keeps the last restart choice.
    ''' </summary>
    Property PPTFullRestartOption As Variables.SP_PPTFullRestartOption
        Get
            If RadioButtonRestartAtSlideShowEnd.Checked Then
                Return Variables.SP_PPTFullRestartOption.RestartAtEndSlideShow
            Else
                Return Variables.SP_PPTFullRestartOption.RestartAtEverySlide
            End If
        End Get
        Set(value As Variables.SP_PPTFullRestartOption)
            Select Case value
                Case Variables.SP_PPTFullRestartOption.RestartAtEndSlideShow
                    RadioButtonRestartAtSlideShowEnd.Checked = True
                Case Variables.SP_PPTFullRestartOption.RestartAtEverySlide
                    RadioButtonRestartAtEverySlide.Checked = True
            End Select
        End Set
    End Property


    Private Sub ButtonBrowseFolder_Click(sender As Object, e As EventArgs) Handles ButtonBrowseFolder.Click
        ' Any exception from seeding the dialog with the box text is swallowed, so the dialog
        ' still opens.
        Try
            FolderBrowserDialog1.SelectedPath = TextBoxPresentation.Text
        Catch ex As Exception

        End Try
        Try
            ' The box only changes when the user confirms and the chosen folder exists; cancelling
            ' leaves the old text.
            If FolderBrowserDialog1.ShowDialog = DialogResult.OK AndAlso IO.Directory.Exists(FolderBrowserDialog1.SelectedPath) Then
                TextBoxPresentation.Text = FolderBrowserDialog1.SelectedPath
            End If
        Catch ex As Exception

        End Try

    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' The English text is set first and replaced only for the German culture names listed. For
        ' example, de-DE gives "<product> automatisch starten", while en-US or a bare "de" keeps
        ' "Start <product> automatically".
        CheckBoxAutoStart.Text = "Start " & My.Application.Info.ProductName & " automatically"

        Select Case Threading.Thread.CurrentThread.CurrentUICulture.ToString
            Case "de-AT", "de-CH", "de-DE", "de-LI", "de-LU"
                CheckBoxAutoStart.Text = My.Application.Info.ProductName & " automatisch starten"

            Case Else

        End Select

        ' Same default-then-override pattern for the filter, in description|patterns pairs with
        ' extensions separated by semicolons.
        OpenFileDialogFilter = "Microsoft PowerPoint presentations|*.ppt;*.pps;*.pptx;*.pptm;*.ppsx;*.ppsm|All Files|*.*"



        Select Case Threading.Thread.CurrentThread.CurrentUICulture.ToString
            Case "de-AT", "de-CH", "de-DE", "de-LI", "de-LU"
                OpenFileDialogFilter = "Microsoft PowerPoint-Präsentationen|*.ppt;*.pps;*.pptx;*.pptm;*.ppsx;*.ppsm|Alle Dateien|*.*"

            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' Holds the localized filter chosen in the constructor.
    ''' </summary>
    Dim OpenFileDialogFilter As String

    ''' <summary>
    ''' Runs on any change of this button's state, whether it becomes checked or unchecked.
    ''' </summary>
    Private Sub RadioButtonFreePowerPoint_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonFreePowerPoint.CheckedChanged
        RadioButtonRestartAtEverySlide.Enabled = False
        RadioButtonRestartAtSlideShowEnd.Enabled = False


    End Sub

    ''' <summary>
    ''' Re-enables the restart pair; like the viewer handler, it does not test whether this button
    ''' is now checked.
    ''' </summary>
    Private Sub RadioButtonFullPowerPoint_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonFullPowerPoint.CheckedChanged
        RadioButtonRestartAtEverySlide.Enabled = True
        RadioButtonRestartAtSlideShowEnd.Enabled = True

    End Sub


    Private Sub ButtonBrowseWorkingFolder_Click(sender As Object, e As EventArgs) Handles ButtonBrowseWorkingFolder.Click
        Try
            FolderBrowserDialog1.SelectedPath = TextBoxWorkingFolder.Text
        Catch ex As Exception

        End Try

        Try
            If FolderBrowserDialog1.ShowDialog = DialogResult.OK AndAlso IO.Directory.Exists(FolderBrowserDialog1.SelectedPath) Then
                TextBoxWorkingFolder.Text = FolderBrowserDialog1.SelectedPath
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only warns: e.Cancel is never set, so focus still moves on and the typed text is kept. An
    ''' empty box raises no warning.
    ''' </summary>
    Private Sub TextBoxWorkingFolder_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles TextBoxWorkingFolder.Validating
        If TextBoxWorkingFolder.Text <> "" AndAlso Not IO.Directory.Exists(TextBoxWorkingFolder.Text) Then
            MsgBox("Working folder " & TextBoxWorkingFolder.Text & " does not exist!", vbExclamation, My.Application.Info.ProductName)
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the working folder check, applied to the watched folder.
    ''' </summary>
    Private Sub TextBoxPresentation_Validating(sender As Object, e As ComponentModel.CancelEventArgs) Handles TextBoxPresentation.Validating
        If TextBoxPresentation.Text <> "" AndAlso Not IO.Directory.Exists(TextBoxPresentation.Text) Then
            MsgBox("Folder to watch " & TextBoxPresentation.Text & " does not exist!", vbExclamation, My.Application.Info.ProductName)
        End If

    End Sub
End Class
