''' <summary>
''' Runs an options dialog with three pages (settings, license, about), each a user control shown
''' one at a time in the right panel of a split container and chosen by radio buttons on the left.
''' Write-only properties pass product name, code, version and icon to the about page, and switch
''' captions to German when the UI culture is one of the listed German cultures. Read/write
''' properties forward straight to the settings control, so a caller sets them before showing the
''' dialog and reads them back after OK. Load opens the customize page first and hides the license
''' button.
''' </summary>
Public Class frmOptions

#Region "Variables"
    ''' <summary>
    ''' Each page is created once per dialog and swapped in and out of the panel, so values set
    ''' through the properties survive page changes.
    ''' </summary>
    Private OptionsSettings As New ucOptionsSettings
    Private OptionsLicense As New ucOptionsLicense
    Private OptionsAbout As New ucOptionsAbout
    ''' <summary>
    ''' Used in the customize title until Product is set; since Load builds that title, Product
    ''' should be set before the dialog is shown.
    ''' </summary>
    Private ProductName As String = "Unknown"
#End Region

#Region "Properties"
    Public WriteOnly Property Product As String
        Set(s As String)
            ' The English caption is set first and stays for every culture not listed below. For
            ' example, "de-DE" gets the German texts, but "en-US" or the neutral "de" keeps
            ' English.
            Me.Text = s & " options"
            Select Case System.Threading.Thread.CurrentThread.CurrentUICulture.ToString
                Case "de-AT", "de-CH", "de-DE", "de-LI", "de-LU"
                    OptionsAbout.Language = "DE"
                    Me.Text = s & " Optionen"
                    RadioButtonCustomize.Text = "Anpassen"
                    RadioButtonAbout.Text = "Über"
                    OK_Button.Text = "OK"
                    Cancel_Button.Text = "Abbrechen"
            End Select
            OptionsAbout.Product = s
            ProductName = s
        End Set
    End Property
    Public WriteOnly Property ProductCode As String
        Set(s As String)
            OptionsAbout.ProductCode = s
        End Set
    End Property
    Public WriteOnly Property Version As String
        Set(s As String)
            OptionsAbout.Version = s
        End Set
    End Property
    ''' <summary>
    ''' Converted to a bitmap because the picture box takes an Image rather than an Icon.
    ''' </summary>
    Public WriteOnly Property ProductIcon As Icon
        Set(o As Icon)
            Me.PictureBoxIcon.Image = o.ToBitmap
        End Set
    End Property

    Public Property PresentationFolder As String
        Get
            Return OptionsSettings.PresentationFolder
        End Get
        Set(s As String)
            OptionsSettings.PresentationFolder = s
        End Set
    End Property
    Public Property WorkingFolder As String
        Get
            Return OptionsSettings.WorkingFolder
        End Get
        Set(s As String)
            OptionsSettings.WorkingFolder = s
        End Set
    End Property
    Public Property ScanOption As Variables.SP_ScanOption
        Get
            Return OptionsSettings.ScanOption
        End Get
        Set(e As Variables.SP_ScanOption)
            OptionsSettings.ScanOption = e
        End Set
    End Property
    Public Property PowerPointHost As Variables.SP_PowerPointHost
        Get
            Return OptionsSettings.PowerPointHost
        End Get
        Set(e As Variables.SP_PowerPointHost)
            OptionsSettings.PowerPointHost = e
        End Set
    End Property
    Public Property PPTFullRestartOption As Variables.SP_PPTFullRestartOption
        Get
            Return OptionsSettings.PPTFullRestartOption
        End Get
        Set(e As Variables.SP_PPTFullRestartOption)
            OptionsSettings.PPTFullRestartOption = e
        End Set
    End Property
    ''' <summary>
    ''' Reads the check box on the settings control directly, so the value is the box's live state.
    ''' </summary>
    Public Property AutoStart As Boolean
        Get
            Return OptionsSettings.CheckBoxAutoStart.Checked
        End Get
        Set(b As Boolean)
            OptionsSettings.CheckBoxAutoStart.Checked = b
        End Set
    End Property
    Public Property WithWindow As Boolean
        Get
            Return OptionsSettings.CheckBoxWithWindow.Checked
        End Get
        Set(b As Boolean)
            OptionsSettings.CheckBoxWithWindow.Checked = b
        End Set
    End Property
#End Region

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Setting DialogResult lets the caller's ShowDialog return OK, which is its signal to read
        ' the properties back.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Called with the button itself because the handler below gets Nothing as sender, and
        ' OptionClicked ignores anything that is not a RadioButton. Without this line, no button
        ' would be highlighted.
        OptionClicked(RadioButtonCustomize)
        RadioButtonCustomize_Click(Nothing, Nothing)
        OptionsSettings.Dock = DockStyle.Fill
        OptionsLicense.Dock = DockStyle.Fill
        OptionsAbout.Dock = DockStyle.Fill

        ' A Static local keeps its value between Load calls on this form object, so the license
        ' button is hidden and the panel shrunk only once.
        Static licenseHide As Boolean = True
        If licenseHide Then
            licenseHide = False
            RadioButtonLicense.Visible = False
            ' Mono's table layout keeps a cell for a hidden control, so the License button leaves
            ' the row that it shares with About.
            TableLayoutPanel2.SetRow(RadioButtonLicense, TableLayoutPanel2.RowCount)
            ' Takes the hidden button's height off the panel so no empty gap is left where it was.
            TableLayoutPanel2.Height -= RadioButtonLicense.Height
        End If
    End Sub
    Private Sub RadioButtonCustomize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles RadioButtonCustomize.Click
        OptionClicked(sender)

        LabelTitle.Text = "Customize your " & ProductName & " options"
        Select Case System.Threading.Thread.CurrentThread.CurrentUICulture.ToString
            Case "de-AT", "de-CH", "de-DE", "de-LI", "de-LU"
                LabelTitle.Text = ProductName & " Einstellungen anpassen"
        End Select

        ' Clear only detaches the previous page; the page objects are kept in the fields and added
        ' again on the next visit.
        Me.SplitContainerTitleAndProperties.Panel2.Controls.Clear()
        Me.SplitContainerTitleAndProperties.Panel2.Controls.Add(OptionsSettings)
    End Sub
    Private Sub RadioButtonLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles RadioButtonLicense.Click
        OptionClicked(sender)

        LabelTitle.Text = "License information"
        Select Case System.Threading.Thread.CurrentThread.CurrentUICulture.ToString
            Case "de-AT", "de-CH", "de-DE", "de-LI", "de-LU"
                LabelTitle.Text = "Lizenzinformation"
        End Select

        ' Called on every visit to the license page, before the control is added to the panel.
        OptionsLicense.SetInfo()
        Me.SplitContainerTitleAndProperties.Panel2.Controls.Clear()
        Me.SplitContainerTitleAndProperties.Panel2.Controls.Add(OptionsLicense)
    End Sub
    Private Sub RadioButtonAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles RadioButtonAbout.Click
        OptionClicked(sender)

        LabelTitle.Text = "Product information and version"
        Select Case System.Threading.Thread.CurrentThread.CurrentUICulture.ToString
            Case "de-AT", "de-CH", "de-DE", "de-LI", "de-LU"
                LabelTitle.Text = "Produktinformation und Version"
        End Select

        Me.SplitContainerTitleAndProperties.Panel2.Controls.Clear()
        Me.SplitContainerTitleAndProperties.Panel2.Controls.Add(OptionsAbout)
    End Sub

    ''' <summary>
    ''' Resets every radio button in the left panel to flat white, then marks the sender with
    ''' standard style and orange. If the sender is not a RadioButton, for example Nothing, nothing
    ''' changes.
    ''' </summary>
    Private Sub OptionClicked(ByVal sender As Object)
        If TypeOf sender Is RadioButton Then
            For Each o As Control In Me.TableLayoutPanel2.Controls
                If TypeOf o Is RadioButton Then
                    Dim r As RadioButton = CType(o, RadioButton)
                    r.FlatStyle = FlatStyle.Flat
                    r.BackColor = Color.White
                End If
            Next

            Dim rb As RadioButton = CType(sender, RadioButton)
            rb.FlatStyle = FlatStyle.Standard
            rb.BackColor = Color.Orange
        End If
    End Sub
    Private Sub SplitContainerTitleAndProperties_Panel1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) _
            Handles SplitContainerTitleAndProperties.Panel1.Paint
    End Sub

End Class
