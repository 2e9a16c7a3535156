<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutForm))
        Me.lblOcl = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblCreation = New System.Windows.Forms.Label
        Me.lblSourceForge = New System.Windows.Forms.Label
        Me.lnkProjectPage = New System.Windows.Forms.LinkLabel
        Me.lblDate = New System.Windows.Forms.Label
        Me.lnkProjectSite = New System.Windows.Forms.LinkLabel
        Me.lblLicense = New System.Windows.Forms.Label
        Me.lnkOSL = New System.Windows.Forms.LinkLabel
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblOcl
        '
        Me.lblOcl.AutoSize = True
        Me.lblOcl.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOcl.Location = New System.Drawing.Point(12, 9)
        Me.lblOcl.Name = "lblOcl"
        Me.lblOcl.Size = New System.Drawing.Size(311, 25)
        Me.lblOcl.TabIndex = 0
        Me.lblOcl.Text = "Office Communicator Logger"
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.Location = New System.Drawing.Point(398, 18)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(80, 13)
        Me.lblVersion.TabIndex = 1
        Me.lblVersion.Text = "Version"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblCreation
        '
        Me.lblCreation.AutoSize = True
        Me.lblCreation.Location = New System.Drawing.Point(14, 34)
        Me.lblCreation.Name = "lblCreation"
        Me.lblCreation.Size = New System.Drawing.Size(115, 13)
        Me.lblCreation.TabIndex = 2
        Me.lblCreation.Text = "Created by Alex Sample"
        '
        'lblSourceForge
        '
        Me.lblSourceForge.AutoSize = True
        Me.lblSourceForge.Location = New System.Drawing.Point(14, 62)
        Me.lblSourceForge.Name = "lblSourceForge"
        Me.lblSourceForge.Size = New System.Drawing.Size(372, 13)
        Me.lblSourceForge.TabIndex = 3
        Me.lblSourceForge.Text = "For the latest information and updates, visit the project pages at SourceForge:"
        '
        'lnkProjectPage
        '
        Me.lnkProjectPage.AutoSize = True
        Me.lnkProjectPage.Location = New System.Drawing.Point(14, 75)
        Me.lnkProjectPage.Name = "lnkProjectPage"
        Me.lnkProjectPage.Size = New System.Drawing.Size(239, 13)
        Me.lnkProjectPage.TabIndex = 4
        Me.lnkProjectPage.TabStop = True
        Me.lnkProjectPage.Text = "https://projects.example/officecomlogger"
        '
        'lblDate
        '
        Me.lblDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDate.Location = New System.Drawing.Point(409, 34)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(69, 13)
        Me.lblDate.TabIndex = 5
        Me.lblDate.Text = "1-Dec-2008"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lnkProjectSite
        '
        Me.lnkProjectSite.AutoSize = True
        Me.lnkProjectSite.Location = New System.Drawing.Point(14, 88)
        Me.lnkProjectSite.Name = "lnkProjectSite"
        Me.lnkProjectSite.Size = New System.Drawing.Size(190, 13)
        Me.lnkProjectSite.TabIndex = 6
        Me.lnkProjectSite.TabStop = True
        Me.lnkProjectSite.Text = "http://officecomlogger.example"
        '
        'lblLicense
        '
        Me.lblLicense.AutoSize = True
        Me.lblLicense.Location = New System.Drawing.Point(14, 117)
        Me.lblLicense.Name = "lblLicense"
        Me.lblLicense.Size = New System.Drawing.Size(428, 13)
        Me.lblLicense.TabIndex = 7
        Me.lblLicense.Text = "This software may be used and distributed under the terms of the Open Software Li" & _
            "cense."
        '
        'lnkOSL
        '
        Me.lnkOSL.AutoSize = True
        Me.lnkOSL.Location = New System.Drawing.Point(14, 130)
        Me.lnkOSL.Name = "lnkOSL"
        Me.lnkOSL.Size = New System.Drawing.Size(239, 13)
        Me.lnkOSL.TabIndex = 8
        Me.lnkOSL.TabStop = True
        Me.lnkOSL.Text = "http://www.opensource.org/licenses/osl-3.0.php"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(403, 163)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'AboutForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(490, 198)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lnkOSL)
        Me.Controls.Add(Me.lblLicense)
        Me.Controls.Add(Me.lnkProjectSite)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.lnkProjectPage)
        Me.Controls.Add(Me.lblSourceForge)
        Me.Controls.Add(Me.lblCreation)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblOcl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About Office Communicator Logger"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblOcl As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblCreation As System.Windows.Forms.Label
    Friend WithEvents lblSourceForge As System.Windows.Forms.Label
    Friend WithEvents lnkProjectPage As System.Windows.Forms.LinkLabel
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lnkProjectSite As System.Windows.Forms.LinkLabel
    Friend WithEvents lblLicense As System.Windows.Forms.Label
    Friend WithEvents lnkOSL As System.Windows.Forms.LinkLabel
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
