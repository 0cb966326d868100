<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOptions))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.RadioButtonLicense = New System.Windows.Forms.RadioButton()
        Me.RadioButtonAbout = New System.Windows.Forms.RadioButton()
        Me.RadioButtonCustomize = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainerTitleAndProperties = New System.Windows.Forms.SplitContainer()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.PictureBoxIcon = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.SplitContainerTitleAndProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerTitleAndProperties.Panel1.SuspendLayout()
        Me.SplitContainerTitleAndProperties.SuspendLayout()
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(581, 570)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(187, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(87, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Cancel_Button.Location = New System.Drawing.Point(96, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(88, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.BackColor = System.Drawing.SystemColors.Control
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SplitContainer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainer1.Location = New System.Drawing.Point(6, 6)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainerTitleAndProperties)
        Me.SplitContainer1.Size = New System.Drawing.Size(762, 558)
        Me.SplitContainer1.SplitterDistance = 99
        Me.SplitContainer1.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButtonLicense, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButtonAbout, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.RadioButtonCustomize, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(97, 98)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'RadioButtonLicense
        '
        Me.RadioButtonLicense.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonLicense.AutoSize = True
        Me.RadioButtonLicense.BackColor = System.Drawing.Color.White
        Me.RadioButtonLicense.Checked = True
        Me.RadioButtonLicense.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonLicense.FlatAppearance.BorderSize = 0
        Me.RadioButtonLicense.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.RadioButtonLicense.Location = New System.Drawing.Point(0, 38)
        Me.RadioButtonLicense.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonLicense.Name = "RadioButtonLicense"
        Me.RadioButtonLicense.Size = New System.Drawing.Size(97, 30)
        Me.RadioButtonLicense.TabIndex = 10
        Me.RadioButtonLicense.TabStop = True
        Me.RadioButtonLicense.Text = "License"
        Me.RadioButtonLicense.UseVisualStyleBackColor = False
        '
        'RadioButtonAbout
        '
        Me.RadioButtonAbout.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonAbout.AutoSize = True
        Me.RadioButtonAbout.BackColor = System.Drawing.Color.White
        Me.RadioButtonAbout.Checked = True
        Me.RadioButtonAbout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonAbout.FlatAppearance.BorderSize = 0
        Me.RadioButtonAbout.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.RadioButtonAbout.Location = New System.Drawing.Point(0, 68)
        Me.RadioButtonAbout.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonAbout.Name = "RadioButtonAbout"
        Me.RadioButtonAbout.Size = New System.Drawing.Size(97, 30)
        Me.RadioButtonAbout.TabIndex = 9
        Me.RadioButtonAbout.TabStop = True
        Me.RadioButtonAbout.Text = "About"
        Me.RadioButtonAbout.UseVisualStyleBackColor = False
        '
        'RadioButtonCustomize
        '
        Me.RadioButtonCustomize.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButtonCustomize.AutoSize = True
        Me.RadioButtonCustomize.BackColor = System.Drawing.Color.White
        Me.RadioButtonCustomize.Checked = True
        Me.RadioButtonCustomize.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButtonCustomize.FlatAppearance.BorderSize = 0
        Me.RadioButtonCustomize.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.RadioButtonCustomize.Location = New System.Drawing.Point(0, 0)
        Me.RadioButtonCustomize.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButtonCustomize.Name = "RadioButtonCustomize"
        Me.RadioButtonCustomize.Size = New System.Drawing.Size(97, 30)
        Me.RadioButtonCustomize.TabIndex = 3
        Me.RadioButtonCustomize.TabStop = True
        Me.RadioButtonCustomize.Text = "Customize"
        Me.RadioButtonCustomize.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(3, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(91, 1)
        Me.Panel1.TabIndex = 7
        '
        'SplitContainerTitleAndProperties
        '
        Me.SplitContainerTitleAndProperties.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerTitleAndProperties.IsSplitterFixed = True
        Me.SplitContainerTitleAndProperties.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerTitleAndProperties.Name = "SplitContainerTitleAndProperties"
        Me.SplitContainerTitleAndProperties.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainerTitleAndProperties.Panel1
        '
        Me.SplitContainerTitleAndProperties.Panel1.BackgroundImage = CType(resources.GetObject("SplitContainerTitleAndProperties.Panel1.BackgroundImage"), System.Drawing.Image)
        Me.SplitContainerTitleAndProperties.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.SplitContainerTitleAndProperties.Panel1.Controls.Add(Me.LabelTitle)
        Me.SplitContainerTitleAndProperties.Panel1.Controls.Add(Me.PictureBoxIcon)
        '
        'SplitContainerTitleAndProperties.Panel2
        '
        Me.SplitContainerTitleAndProperties.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SplitContainerTitleAndProperties.Size = New System.Drawing.Size(657, 556)
        Me.SplitContainerTitleAndProperties.SplitterDistance = 72
        Me.SplitContainerTitleAndProperties.TabIndex = 0
        '
        'LabelTitle
        '
        Me.LabelTitle.BackColor = System.Drawing.Color.Transparent
        Me.LabelTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle.ForeColor = System.Drawing.Color.Black
        Me.LabelTitle.Location = New System.Drawing.Point(50, 28)
        Me.LabelTitle.Name = "LabelTitle"
        Me.LabelTitle.Size = New System.Drawing.Size(560, 18)
        Me.LabelTitle.TabIndex = 1
        Me.LabelTitle.Text = "Aenean nonummy hendrerit mauris. Phasellus porta cum sociis natoque. "
        '
        'PictureBoxIcon
        '
        Me.PictureBoxIcon.BackColor = System.Drawing.Color.Transparent
        Me.PictureBoxIcon.Location = New System.Drawing.Point(7, 9)
        Me.PictureBoxIcon.Name = "PictureBoxIcon"
        Me.PictureBoxIcon.Size = New System.Drawing.Size(40, 43)
        Me.PictureBoxIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxIcon.TabIndex = 0
        Me.PictureBoxIcon.TabStop = False
        '
        'frmOptions
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(774, 604)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dialog1"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.SplitContainerTitleAndProperties.Panel1.ResumeLayout(False)
        CType(Me.SplitContainerTitleAndProperties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerTitleAndProperties.ResumeLayout(False)
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents RadioButtonCustomize As RadioButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents RadioButtonLicense As RadioButton
    Friend WithEvents RadioButtonAbout As RadioButton
    Friend WithEvents SplitContainerTitleAndProperties As SplitContainer
    Friend WithEvents LabelTitle As Label
    Friend WithEvents PictureBoxIcon As PictureBox
End Class
