<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives frmOptions as its caller does; needs a display (DISPLAY).
''' </summary>
Public Class FrmOptionsTests

    ''' <summary>
    ''' Searches all nested controls and takes the first match; an absent name throws an index error
    ''' instead of returning Nothing, so absence has to be checked with Controls.Find directly.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(ByVal frm As frmOptions, ByVal Name As String) As T
        Return CType(frm.Controls.Find(Name, True)(0), T)
    End Function

    ''' <summary>
    ''' The form is never shown here, so this checks only that each property gives back what was
    ''' set, not the Load logic.
    ''' </summary>
    <Fact>
    Public Sub Settings_come_back_from_the_form()
        Using frm As New frmOptions
            frm.PresentationFolder = "/presentations"
            frm.WorkingFolder = "/work"
            frm.ScanOption = SP_ScanOption.LastCreated
            frm.PowerPointHost = SP_PowerPointHost.FullPowerPointProgram
            frm.PPTFullRestartOption = SP_PPTFullRestartOption.RestartAtEndSlideShow
            frm.AutoStart = True
            frm.WithWindow = True

            Assert.Equal("/presentations", frm.PresentationFolder)
            Assert.Equal("/work", frm.WorkingFolder)
            Assert.Equal(SP_ScanOption.LastCreated, frm.ScanOption)
            Assert.Equal(SP_PowerPointHost.FullPowerPointProgram, frm.PowerPointHost)
            Assert.Equal(SP_PPTFullRestartOption.RestartAtEndSlideShow, frm.PPTFullRestartOption)
            Assert.True(frm.AutoStart)
            Assert.True(frm.WithWindow)
        End Using
    End Sub

    ''' <summary>
    ''' The restart choices follow PowerPointHost. They are disabled for the viewer and are
    ''' re-enabled when the host changes on a form that is already shown, so the setter must update
    ''' live controls.
    ''' </summary>
    <Fact>
    Public Sub Restart_choices_are_offered_only_for_the_full_program()
        Using frm As New frmOptions
            frm.PowerPointHost = SP_PowerPointHost.FreePowerPointViewer
            frm.Show()
            Assert.False(Find(Of RadioButton)(frm, "RadioButtonRestartAtEverySlide").Enabled)
            Assert.False(Find(Of RadioButton)(frm, "RadioButtonRestartAtSlideShowEnd").Enabled)

            frm.PowerPointHost = SP_PowerPointHost.FullPowerPointProgram
            Assert.True(Find(Of RadioButton)(frm, "RadioButtonRestartAtEverySlide").Enabled)
            Assert.True(Find(Of RadioButton)(frm, "RadioButtonRestartAtSlideShowEnd").Enabled)
            frm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' With Product "Demo", Load gives the caption "Demo options" and the title "Customize your
    ''' Demo options". It selects the settings page, marks Customize orange and hides the License
    ''' button.
    ''' </summary>
    <Fact>
    Public Sub Load_shows_Customize_and_About_switches_the_page()
        Using frm As New frmOptions
            frm.Product = "Demo"
            frm.Show()

            Assert.Equal("Demo options", frm.Text)
            Assert.Equal("Customize your Demo options", Find(Of Label)(frm, "LabelTitle").Text)
            Assert.True(Find(Of Control)(frm, "ucOptionsSettings").Visible)
            Assert.Equal(Color.Orange, Find(Of RadioButton)(frm, "RadioButtonCustomize").BackColor)
            Assert.False(Find(Of RadioButton)(frm, "RadioButtonLicense").Visible)

            Dim about As RadioButton = Find(Of RadioButton)(frm, "RadioButtonAbout")
            ' Guards the layout: the About button must fit inside its parent's height.
            Assert.True(about.Bottom <= about.Parent.Height, "the About button is cut off")
            ' Clicking About swaps the page; the settings control is removed from the form rather
            ' than hidden, so Find returns an empty array.
            about.PerformClick()
            Assert.Equal("Product information and version", Find(Of Label)(frm, "LabelTitle").Text)
            Assert.True(Find(Of Control)(frm, "ucOptionsAbout").Visible)
            Assert.Empty(frm.Controls.Find("ucOptionsSettings", True))
            frm.Close()
        End Using
    End Sub

    ''' <summary>
    ''' The texts follow CurrentUICulture when the form is built, so the culture is switched before
    ''' New frmOptions.
    ''' </summary>
    <Fact>
    Public Sub German_cultures_get_German_texts()
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentUICulture
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("de-DE")
        Try
            Using frm As New frmOptions
                frm.Product = "Demo"
                frm.Show()

                Assert.Equal("Demo Optionen", frm.Text)
                Assert.Equal("Demo Einstellungen anpassen", Find(Of Label)(frm, "LabelTitle").Text)
                Assert.Equal("Anpassen", Find(Of RadioButton)(frm, "RadioButtonCustomize").Text)
                Assert.Equal("Über", Find(Of RadioButton)(frm, "RadioButtonAbout").Text)
                Assert.Equal("Abbrechen", Find(Of Button)(frm, "Cancel_Button").Text)
                frm.Close()
            End Using
        Finally
            ' Restoring the culture in Finally keeps a failed assertion from leaving German texts
            ' on this thread for the tests that follow.
            Threading.Thread.CurrentThread.CurrentUICulture = culture
        End Try
    End Sub

End Class
