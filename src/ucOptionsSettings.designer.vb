<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOptionsSettings
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucOptionsSettings))
        Me.LabelPresentation = New System.Windows.Forms.Label()
        Me.LabelGeneral = New System.Windows.Forms.Label()
        Me.TextBoxPresentation = New System.Windows.Forms.TextBox()
        Me.ButtonBrowseFolder = New System.Windows.Forms.Button()
        Me.LabelStartMode = New System.Windows.Forms.Label()
        Me.RadioButtonScanModified = New System.Windows.Forms.RadioButton()
        Me.RadioButtonScanCreated = New System.Windows.Forms.RadioButton()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.RadioButtonRestartAtEverySlide = New System.Windows.Forms.RadioButton()
        Me.RadioButtonRestartAtSlideShowEnd = New System.Windows.Forms.RadioButton()
        Me.LabelRestartOptions = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelAutoStart = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CheckBoxAutoStart = New System.Windows.Forms.CheckBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButtonFullPowerPoint = New System.Windows.Forms.RadioButton()
        Me.RadioButtonFreePowerPoint = New System.Windows.Forms.RadioButton()
        Me.LabelPowerPoint = New System.Windows.Forms.Label()
        Me.ButtonBrowseWorkingFolder = New System.Windows.Forms.Button()
        Me.TextBoxWorkingFolder = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelWorkingFolder = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.CheckBoxWithWindow = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelPresentation
        '
        resources.ApplyResources(Me.LabelPresentation, "LabelPresentation")
        Me.LabelPresentation.Name = "LabelPresentation"
        '
        'LabelGeneral
        '
        resources.ApplyResources(Me.LabelGeneral, "LabelGeneral")
        Me.LabelGeneral.BackColor = System.Drawing.SystemColors.Control
        Me.LabelGeneral.Name = "LabelGeneral"
        '
        'TextBoxPresentation
        '
        resources.ApplyResources(Me.TextBoxPresentation, "TextBoxPresentation")
        Me.TextBoxPresentation.Name = "TextBoxPresentation"
        '
        'ButtonBrowseFolder
        '
        resources.ApplyResources(Me.ButtonBrowseFolder, "ButtonBrowseFolder")
        Me.ButtonBrowseFolder.Name = "ButtonBrowseFolder"
        Me.ButtonBrowseFolder.UseVisualStyleBackColor = True
        '
        'LabelStartMode
        '
        resources.ApplyResources(Me.LabelStartMode, "LabelStartMode")
        Me.LabelStartMode.BackColor = System.Drawing.SystemColors.Control
        Me.LabelStartMode.Name = "LabelStartMode"
        '
        'RadioButtonScanModified
        '
        resources.ApplyResources(Me.RadioButtonScanModified, "RadioButtonScanModified")
        Me.RadioButtonScanModified.Name = "RadioButtonScanModified"
        Me.RadioButtonScanModified.UseVisualStyleBackColor = True
        '
        'RadioButtonScanCreated
        '
        resources.ApplyResources(Me.RadioButtonScanCreated, "RadioButtonScanCreated")
        Me.RadioButtonScanCreated.Name = "RadioButtonScanCreated"
        Me.RadioButtonScanCreated.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        resources.ApplyResources(Me.FolderBrowserDialog1, "FolderBrowserDialog1")
        '
        'RadioButtonRestartAtEverySlide
        '
        resources.ApplyResources(Me.RadioButtonRestartAtEverySlide, "RadioButtonRestartAtEverySlide")
        Me.RadioButtonRestartAtEverySlide.Name = "RadioButtonRestartAtEverySlide"
        Me.RadioButtonRestartAtEverySlide.UseVisualStyleBackColor = True
        '
        'RadioButtonRestartAtSlideShowEnd
        '
        resources.ApplyResources(Me.RadioButtonRestartAtSlideShowEnd, "RadioButtonRestartAtSlideShowEnd")
        Me.RadioButtonRestartAtSlideShowEnd.Name = "RadioButtonRestartAtSlideShowEnd"
        Me.RadioButtonRestartAtSlideShowEnd.UseVisualStyleBackColor = True
        '
        'LabelRestartOptions
        '
        resources.ApplyResources(Me.LabelRestartOptions, "LabelRestartOptions")
        Me.LabelRestartOptions.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRestartOptions.Name = "LabelRestartOptions"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.RadioButtonScanCreated)
        Me.Panel1.Controls.Add(Me.RadioButtonScanModified)
        Me.Panel1.Name = "Panel1"
        '
        'Panel2
        '
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.RadioButtonRestartAtSlideShowEnd)
        Me.Panel2.Controls.Add(Me.RadioButtonRestartAtEverySlide)
        Me.Panel2.Name = "Panel2"
        '
        'LabelAutoStart
        '
        resources.ApplyResources(Me.LabelAutoStart, "LabelAutoStart")
        Me.LabelAutoStart.BackColor = System.Drawing.SystemColors.Control
        Me.LabelAutoStart.Name = "LabelAutoStart"
        '
        'Panel3
        '
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Controls.Add(Me.CheckBoxAutoStart)
        Me.Panel3.Name = "Panel3"
        '
        'CheckBoxAutoStart
        '
        resources.ApplyResources(Me.CheckBoxAutoStart, "CheckBoxAutoStart")
        Me.CheckBoxAutoStart.Name = "CheckBoxAutoStart"
        Me.CheckBoxAutoStart.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Controls.Add(Me.RadioButtonFullPowerPoint)
        Me.Panel4.Controls.Add(Me.RadioButtonFreePowerPoint)
        Me.Panel4.Name = "Panel4"
        '
        'RadioButtonFullPowerPoint
        '
        resources.ApplyResources(Me.RadioButtonFullPowerPoint, "RadioButtonFullPowerPoint")
        Me.RadioButtonFullPowerPoint.Name = "RadioButtonFullPowerPoint"
        Me.RadioButtonFullPowerPoint.UseVisualStyleBackColor = True
        '
        'RadioButtonFreePowerPoint
        '
        resources.ApplyResources(Me.RadioButtonFreePowerPoint, "RadioButtonFreePowerPoint")
        Me.RadioButtonFreePowerPoint.Name = "RadioButtonFreePowerPoint"
        Me.RadioButtonFreePowerPoint.UseVisualStyleBackColor = True
        '
        'LabelPowerPoint
        '
        resources.ApplyResources(Me.LabelPowerPoint, "LabelPowerPoint")
        Me.LabelPowerPoint.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPowerPoint.Name = "LabelPowerPoint"
        '
        'ButtonBrowseWorkingFolder
        '
        resources.ApplyResources(Me.ButtonBrowseWorkingFolder, "ButtonBrowseWorkingFolder")
        Me.ButtonBrowseWorkingFolder.Name = "ButtonBrowseWorkingFolder"
        Me.ButtonBrowseWorkingFolder.UseVisualStyleBackColor = True
        '
        'TextBoxWorkingFolder
        '
        resources.ApplyResources(Me.TextBoxWorkingFolder, "TextBoxWorkingFolder")
        Me.TextBoxWorkingFolder.Name = "TextBoxWorkingFolder"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'LabelWorkingFolder
        '
        resources.ApplyResources(Me.LabelWorkingFolder, "LabelWorkingFolder")
        Me.LabelWorkingFolder.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWorkingFolder.Name = "LabelWorkingFolder"
        '
        'Panel5
        '
        resources.ApplyResources(Me.Panel5, "Panel5")
        Me.Panel5.Controls.Add(Me.CheckBoxWithWindow)
        Me.Panel5.Name = "Panel5"
        '
        'CheckBoxWithWindow
        '
        resources.ApplyResources(Me.CheckBoxWithWindow, "CheckBoxWithWindow")
        Me.CheckBoxWithWindow.Name = "CheckBoxWithWindow"
        Me.CheckBoxWithWindow.UseVisualStyleBackColor = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Name = "Label2"
        '
        'ucOptionsSettings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonBrowseWorkingFolder)
        Me.Controls.Add(Me.TextBoxWorkingFolder)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelWorkingFolder)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.LabelPowerPoint)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.LabelAutoStart)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LabelRestartOptions)
        Me.Controls.Add(Me.ButtonBrowseFolder)
        Me.Controls.Add(Me.TextBoxPresentation)
        Me.Controls.Add(Me.LabelPresentation)
        Me.Controls.Add(Me.LabelGeneral)
        Me.Controls.Add(Me.LabelStartMode)
        Me.Name = "ucOptionsSettings"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelPresentation As Label
    Friend WithEvents LabelGeneral As Label
    Friend WithEvents TextBoxPresentation As TextBox
    Friend WithEvents ButtonBrowseFolder As Button
    Friend WithEvents LabelStartMode As Label
    Friend WithEvents RadioButtonScanModified As RadioButton
    Friend WithEvents RadioButtonScanCreated As RadioButton
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents RadioButtonRestartAtEverySlide As RadioButton
    Friend WithEvents RadioButtonRestartAtSlideShowEnd As RadioButton
    Friend WithEvents LabelRestartOptions As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents LabelAutoStart As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents CheckBoxAutoStart As CheckBox
    Friend WithEvents Panel4 As Panel
    Friend WithEvents LabelPowerPoint As Label
    Friend WithEvents RadioButtonFullPowerPoint As RadioButton
    Friend WithEvents RadioButtonFreePowerPoint As RadioButton
    Friend WithEvents ButtonBrowseWorkingFolder As Button
    Friend WithEvents TextBoxWorkingFolder As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents LabelWorkingFolder As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents CheckBoxWithWindow As CheckBox
    Friend WithEvents Label2 As Label
End Class
