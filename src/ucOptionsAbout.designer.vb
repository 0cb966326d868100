<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOptionsAbout
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucOptionsAbout))
        Me.LabelAbout = New System.Windows.Forms.Label()
        Me.LabelProduct = New System.Windows.Forms.Label()
        Me.LabelVersion = New System.Windows.Forms.Label()
        Me.LinkLabel_CheckForNewVersion = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'LabelAbout
        '
        Me.LabelAbout.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.LabelAbout, "LabelAbout")
        Me.LabelAbout.Name = "LabelAbout"
        '
        'LabelProduct
        '
        resources.ApplyResources(Me.LabelProduct, "LabelProduct")
        Me.LabelProduct.Name = "LabelProduct"
        '
        'LabelVersion
        '
        resources.ApplyResources(Me.LabelVersion, "LabelVersion")
        Me.LabelVersion.Name = "LabelVersion"
        '
        'LinkLabel_CheckForNewVersion
        '
        resources.ApplyResources(Me.LinkLabel_CheckForNewVersion, "LinkLabel_CheckForNewVersion")
        Me.LinkLabel_CheckForNewVersion.Name = "LinkLabel_CheckForNewVersion"
        Me.LinkLabel_CheckForNewVersion.TabStop = True
        '
        'ucOptionsAbout
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.LinkLabel_CheckForNewVersion)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.LabelProduct)
        Me.Controls.Add(Me.LabelAbout)
        Me.Name = "ucOptionsAbout"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelAbout As System.Windows.Forms.Label
    Friend WithEvents LabelProduct As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_CheckForNewVersion As System.Windows.Forms.LinkLabel
End Class
