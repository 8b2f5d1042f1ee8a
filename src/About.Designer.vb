<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(About))
        Me.iconBox = New System.Windows.Forms.PictureBox()
        Me.aboutInfo = New System.Windows.Forms.Label()
        Me.dexCalcSiteLink = New System.Windows.Forms.LinkLabel()
        Me.mySiteLink = New System.Windows.Forms.LinkLabel()
        Me.clickToCloseLabel = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.versionLabel = New System.Windows.Forms.Label()
        CType(Me.iconBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'iconBox
        '
        Me.iconBox.BackColor = System.Drawing.Color.Transparent
        Me.iconBox.Image = CType(resources.GetObject("iconBox.Image"), System.Drawing.Image)
        Me.iconBox.Location = New System.Drawing.Point(3, 1)
        Me.iconBox.Name = "iconBox"
        Me.iconBox.Size = New System.Drawing.Size(491, 500)
        Me.iconBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.iconBox.TabIndex = 0
        Me.iconBox.TabStop = False
        '
        'aboutInfo
        '
        Me.aboutInfo.AutoSize = True
        Me.aboutInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aboutInfo.Location = New System.Drawing.Point(112, 515)
        Me.aboutInfo.Name = "aboutInfo"
        Me.aboutInfo.Size = New System.Drawing.Size(290, 30)
        Me.aboutInfo.TabIndex = 1
        Me.aboutInfo.Text = "Developed by Alex Sample for educational use only." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This is free softwar" & _
    "e, don't pay for it!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.aboutInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dexCalcSiteLink
        '
        Me.dexCalcSiteLink.AutoSize = True
        Me.dexCalcSiteLink.Location = New System.Drawing.Point(6, 553)
        Me.dexCalcSiteLink.Name = "dexCalcSiteLink"
        Me.dexCalcSiteLink.Size = New System.Drawing.Size(68, 13)
        Me.dexCalcSiteLink.TabIndex = 2
        Me.dexCalcSiteLink.TabStop = True
        Me.dexCalcSiteLink.Text = "DexCalc Site"
        '
        'mySiteLink
        '
        Me.mySiteLink.AutoSize = True
        Me.mySiteLink.Location = New System.Drawing.Point(448, 553)
        Me.mySiteLink.Name = "mySiteLink"
        Me.mySiteLink.Size = New System.Drawing.Size(42, 13)
        Me.mySiteLink.TabIndex = 2
        Me.mySiteLink.TabStop = True
        Me.mySiteLink.Text = "My Site"
        '
        'clickToCloseLabel
        '
        Me.clickToCloseLabel.AutoSize = True
        Me.clickToCloseLabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.clickToCloseLabel.Location = New System.Drawing.Point(206, 550)
        Me.clickToCloseLabel.Name = "clickToCloseLabel"
        Me.clickToCloseLabel.Size = New System.Drawing.Size(102, 13)
        Me.clickToCloseLabel.TabIndex = 3
        Me.clickToCloseLabel.Text = "(Click me to close...)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.versionLabel)
        Me.GroupBox1.Controls.Add(Me.iconBox)
        Me.GroupBox1.Controls.Add(Me.mySiteLink)
        Me.GroupBox1.Controls.Add(Me.dexCalcSiteLink)
        Me.GroupBox1.Location = New System.Drawing.Point(5, -2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(498, 573)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'versionLabel
        '
        Me.versionLabel.AutoSize = True
        Me.versionLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.versionLabel.ForeColor = System.Drawing.Color.DimGray
        Me.versionLabel.Location = New System.Drawing.Point(235, 500)
        Me.versionLabel.Name = "versionLabel"
        Me.versionLabel.Size = New System.Drawing.Size(34, 13)
        Me.versionLabel.TabIndex = 3
        Me.versionLabel.Text = "v1.02"
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(507, 575)
        Me.Controls.Add(Me.clickToCloseLabel)
        Me.Controls.Add(Me.aboutInfo)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        CType(Me.iconBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents iconBox As System.Windows.Forms.PictureBox
    Friend WithEvents aboutInfo As System.Windows.Forms.Label
    Friend WithEvents dexCalcSiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents mySiteLink As System.Windows.Forms.LinkLabel
    Friend WithEvents clickToCloseLabel As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents versionLabel As System.Windows.Forms.Label
End Class
