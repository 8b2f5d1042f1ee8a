<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.bottleInfo = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ratioValueLabel = New System.Windows.Forms.Label()
        Me.ratioLabel = New System.Windows.Forms.Label()
        Me.mLSyrOrPillBox = New System.Windows.Forms.TextBox()
        Me.perLabel = New System.Windows.Forms.Label()
        Me.mLSyrupLabel = New System.Windows.Forms.Label()
        Me.mgDXMLabel = New System.Windows.Forms.Label()
        Me.mgDexBox = New System.Windows.Forms.TextBox()
        Me.pillRadio = New System.Windows.Forms.RadioButton()
        Me.syrupRadio = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.mgDoseLabel = New System.Windows.Forms.Label()
        Me.iWantBox = New System.Windows.Forms.TextBox()
        Me.iWantLabel = New System.Windows.Forms.Label()
        Me.takeLabel = New System.Windows.Forms.Label()
        Me.toDoseLabel = New System.Windows.Forms.Label()
        Me.mLOrPillsResultLabel = New System.Windows.Forms.Label()
        Me.doseLabel = New System.Windows.Forms.Label()
        Me.resultBox = New System.Windows.Forms.GroupBox()
        Me.plateauBar = New System.Windows.Forms.ProgressBar()
        Me.plateauBox = New System.Windows.Forms.GroupBox()
        Me.plateauTrack = New System.Windows.Forms.TrackBar()
        Me.erowidLink = New System.Windows.Forms.LinkLabel()
        Me.plateauLabel = New System.Windows.Forms.Label()
        Me.tabControl = New System.Windows.Forms.TabControl()
        Me.doseByConc = New System.Windows.Forms.TabPage()
        Me.doseRangeByWeight = New System.Windows.Forms.TabPage()
        Me.weightResultBox = New System.Windows.Forms.GroupBox()
        Me.idleLabel = New System.Windows.Forms.Label()
        Me.plat4ValueLabel = New System.Windows.Forms.Label()
        Me.plat3ValueLabel = New System.Windows.Forms.Label()
        Me.plat2ValueLabel = New System.Windows.Forms.Label()
        Me.plat1ValueLabel = New System.Windows.Forms.Label()
        Me.plat4Label = New System.Windows.Forms.Label()
        Me.plat2Label = New System.Windows.Forms.Label()
        Me.plat3Label = New System.Windows.Forms.Label()
        Me.plat1Label = New System.Windows.Forms.Label()
        Me.weightBox = New System.Windows.Forms.GroupBox()
        Me.kgRadio = New System.Windows.Forms.RadioButton()
        Me.lbsRadio = New System.Windows.Forms.RadioButton()
        Me.weightLabel = New System.Windows.Forms.Label()
        Me.bodyWeightBox = New System.Windows.Forms.TextBox()
        Me.graphKey = New System.Windows.Forms.GroupBox()
        Me.redLineKey = New System.Windows.Forms.Label()
        Me.plat4key = New System.Windows.Forms.Label()
        Me.plat3key = New System.Windows.Forms.Label()
        Me.plat2key = New System.Windows.Forms.Label()
        Me.plat1key = New System.Windows.Forms.Label()
        Me.beginGraphLabel = New System.Windows.Forms.Label()
        Me.endGraphLabel = New System.Windows.Forms.Label()
        Me.aboutLink = New System.Windows.Forms.LinkLabel()
        Me.hyphenLabel = New System.Windows.Forms.Label()
        Me.bottleInfo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.resultBox.SuspendLayout()
        Me.plateauBox.SuspendLayout()
        CType(Me.plateauTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        Me.doseByConc.SuspendLayout()
        Me.doseRangeByWeight.SuspendLayout()
        Me.weightResultBox.SuspendLayout()
        Me.weightBox.SuspendLayout()
        Me.graphKey.SuspendLayout()
        Me.SuspendLayout()
        '
        'bottleInfo
        '
        Me.bottleInfo.Controls.Add(Me.PictureBox1)
        Me.bottleInfo.Controls.Add(Me.ratioValueLabel)
        Me.bottleInfo.Controls.Add(Me.ratioLabel)
        Me.bottleInfo.Controls.Add(Me.mLSyrOrPillBox)
        Me.bottleInfo.Controls.Add(Me.perLabel)
        Me.bottleInfo.Controls.Add(Me.mLSyrupLabel)
        Me.bottleInfo.Controls.Add(Me.mgDXMLabel)
        Me.bottleInfo.Controls.Add(Me.mgDexBox)
        Me.bottleInfo.Controls.Add(Me.pillRadio)
        Me.bottleInfo.Controls.Add(Me.syrupRadio)
        Me.bottleInfo.Location = New System.Drawing.Point(9, 6)
        Me.bottleInfo.Name = "bottleInfo"
        Me.bottleInfo.Size = New System.Drawing.Size(144, 145)
        Me.bottleInfo.TabIndex = 0
        Me.bottleInfo.TabStop = False
        Me.bottleInfo.Text = "Concentration"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(121, 122)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(18, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'ratioValueLabel
        '
        Me.ratioValueLabel.AutoSize = True
        Me.ratioValueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ratioValueLabel.Location = New System.Drawing.Point(39, 122)
        Me.ratioValueLabel.Name = "ratioValueLabel"
        Me.ratioValueLabel.Size = New System.Drawing.Size(30, 13)
        Me.ratioValueLabel.TabIndex = 7
        Me.ratioValueLabel.Text = "N/A"
        '
        'ratioLabel
        '
        Me.ratioLabel.AutoSize = True
        Me.ratioLabel.Location = New System.Drawing.Point(8, 122)
        Me.ratioLabel.Name = "ratioLabel"
        Me.ratioLabel.Size = New System.Drawing.Size(35, 13)
        Me.ratioLabel.TabIndex = 6
        Me.ratioLabel.Text = "Ratio:"
        '
        'mLSyrOrPillBox
        '
        Me.mLSyrOrPillBox.Location = New System.Drawing.Point(7, 91)
        Me.mLSyrOrPillBox.Name = "mLSyrOrPillBox"
        Me.mLSyrOrPillBox.Size = New System.Drawing.Size(51, 20)
        Me.mLSyrOrPillBox.TabIndex = 5
        Me.mLSyrOrPillBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'perLabel
        '
        Me.perLabel.AutoSize = True
        Me.perLabel.Location = New System.Drawing.Point(21, 70)
        Me.perLabel.Name = "perLabel"
        Me.perLabel.Size = New System.Drawing.Size(22, 13)
        Me.perLabel.TabIndex = 4
        Me.perLabel.Text = "per"
        '
        'mLSyrupLabel
        '
        Me.mLSyrupLabel.AutoSize = True
        Me.mLSyrupLabel.Location = New System.Drawing.Point(65, 94)
        Me.mLSyrupLabel.Name = "mLSyrupLabel"
        Me.mLSyrupLabel.Size = New System.Drawing.Size(51, 13)
        Me.mLSyrupLabel.TabIndex = 3
        Me.mLSyrupLabel.Text = "mL Syrup"
        '
        'mgDXMLabel
        '
        Me.mgDXMLabel.AutoSize = True
        Me.mgDXMLabel.Location = New System.Drawing.Point(65, 49)
        Me.mgDXMLabel.Name = "mgDXMLabel"
        Me.mgDXMLabel.Size = New System.Drawing.Size(48, 13)
        Me.mgDXMLabel.TabIndex = 3
        Me.mgDXMLabel.Text = "mg DXM"
        '
        'mgDexBox
        '
        Me.mgDexBox.Location = New System.Drawing.Point(7, 43)
        Me.mgDexBox.Name = "mgDexBox"
        Me.mgDexBox.Size = New System.Drawing.Size(51, 20)
        Me.mgDexBox.TabIndex = 2
        Me.mgDexBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pillRadio
        '
        Me.pillRadio.AutoSize = True
        Me.pillRadio.Location = New System.Drawing.Point(64, 19)
        Me.pillRadio.Name = "pillRadio"
        Me.pillRadio.Size = New System.Drawing.Size(38, 17)
        Me.pillRadio.TabIndex = 1
        Me.pillRadio.TabStop = True
        Me.pillRadio.Text = "Pill"
        Me.pillRadio.UseVisualStyleBackColor = True
        '
        'syrupRadio
        '
        Me.syrupRadio.AutoSize = True
        Me.syrupRadio.Checked = True
        Me.syrupRadio.Location = New System.Drawing.Point(6, 19)
        Me.syrupRadio.Name = "syrupRadio"
        Me.syrupRadio.Size = New System.Drawing.Size(52, 17)
        Me.syrupRadio.TabIndex = 0
        Me.syrupRadio.TabStop = True
        Me.syrupRadio.Text = "Syrup"
        Me.syrupRadio.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.mgDoseLabel)
        Me.GroupBox1.Controls.Add(Me.iWantBox)
        Me.GroupBox1.Controls.Add(Me.iWantLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(159, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(217, 49)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Dosage"
        '
        'mgDoseLabel
        '
        Me.mgDoseLabel.AutoSize = True
        Me.mgDoseLabel.Location = New System.Drawing.Point(142, 23)
        Me.mgDoseLabel.Name = "mgDoseLabel"
        Me.mgDoseLabel.Size = New System.Drawing.Size(63, 13)
        Me.mgDoseLabel.TabIndex = 2
        Me.mgDoseLabel.Text = "mg of DXM."
        '
        'iWantBox
        '
        Me.iWantBox.Enabled = False
        Me.iWantBox.Location = New System.Drawing.Point(84, 19)
        Me.iWantBox.Name = "iWantBox"
        Me.iWantBox.Size = New System.Drawing.Size(55, 20)
        Me.iWantBox.TabIndex = 6
        Me.iWantBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'iWantLabel
        '
        Me.iWantLabel.AutoSize = True
        Me.iWantLabel.Location = New System.Drawing.Point(12, 22)
        Me.iWantLabel.Name = "iWantLabel"
        Me.iWantLabel.Size = New System.Drawing.Size(72, 13)
        Me.iWantLabel.TabIndex = 0
        Me.iWantLabel.Text = "I want to take"
        '
        'takeLabel
        '
        Me.takeLabel.AutoSize = True
        Me.takeLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.takeLabel.Location = New System.Drawing.Point(90, 19)
        Me.takeLabel.Name = "takeLabel"
        Me.takeLabel.Size = New System.Drawing.Size(32, 13)
        Me.takeLabel.TabIndex = 2
        Me.takeLabel.Text = "Take"
        Me.takeLabel.Visible = False
        '
        'toDoseLabel
        '
        Me.toDoseLabel.AutoSize = True
        Me.toDoseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.toDoseLabel.Location = New System.Drawing.Point(85, 53)
        Me.toDoseLabel.Name = "toDoseLabel"
        Me.toDoseLabel.Size = New System.Drawing.Size(42, 13)
        Me.toDoseLabel.TabIndex = 2
        Me.toDoseLabel.Text = "to dose"
        Me.toDoseLabel.Visible = False
        '
        'mLOrPillsResultLabel
        '
        Me.mLOrPillsResultLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mLOrPillsResultLabel.Location = New System.Drawing.Point(56, 34)
        Me.mLOrPillsResultLabel.Name = "mLOrPillsResultLabel"
        Me.mLOrPillsResultLabel.Size = New System.Drawing.Size(100, 17)
        Me.mLOrPillsResultLabel.TabIndex = 3
        Me.mLOrPillsResultLabel.Text = "N/A"
        Me.mLOrPillsResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.mLOrPillsResultLabel.Visible = False
        '
        'doseLabel
        '
        Me.doseLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.doseLabel.Location = New System.Drawing.Point(56, 67)
        Me.doseLabel.Name = "doseLabel"
        Me.doseLabel.Size = New System.Drawing.Size(100, 18)
        Me.doseLabel.TabIndex = 4
        Me.doseLabel.Text = "N/A"
        Me.doseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.doseLabel.Visible = False
        '
        'resultBox
        '
        Me.resultBox.Controls.Add(Me.takeLabel)
        Me.resultBox.Controls.Add(Me.doseLabel)
        Me.resultBox.Controls.Add(Me.toDoseLabel)
        Me.resultBox.Controls.Add(Me.mLOrPillsResultLabel)
        Me.resultBox.Location = New System.Drawing.Point(160, 55)
        Me.resultBox.Name = "resultBox"
        Me.resultBox.Size = New System.Drawing.Size(216, 96)
        Me.resultBox.TabIndex = 3
        Me.resultBox.TabStop = False
        Me.resultBox.Text = "Result"
        '
        'plateauBar
        '
        Me.plateauBar.Location = New System.Drawing.Point(14, 51)
        Me.plateauBar.Maximum = 1500
        Me.plateauBar.Name = "plateauBar"
        Me.plateauBar.Size = New System.Drawing.Size(340, 23)
        Me.plateauBar.TabIndex = 6
        '
        'plateauBox
        '
        Me.plateauBox.Controls.Add(Me.hyphenLabel)
        Me.plateauBox.Controls.Add(Me.aboutLink)
        Me.plateauBox.Controls.Add(Me.plateauTrack)
        Me.plateauBox.Controls.Add(Me.erowidLink)
        Me.plateauBox.Controls.Add(Me.plateauLabel)
        Me.plateauBox.Controls.Add(Me.plateauBar)
        Me.plateauBox.Location = New System.Drawing.Point(8, 157)
        Me.plateauBox.Name = "plateauBox"
        Me.plateauBox.Size = New System.Drawing.Size(368, 100)
        Me.plateauBox.TabIndex = 2
        Me.plateauBox.TabStop = False
        Me.plateauBox.Text = "Most Likely Plateau"
        '
        'plateauTrack
        '
        Me.plateauTrack.AutoSize = False
        Me.plateauTrack.Enabled = False
        Me.plateauTrack.Location = New System.Drawing.Point(1, 23)
        Me.plateauTrack.Maximum = 1500
        Me.plateauTrack.Name = "plateauTrack"
        Me.plateauTrack.Size = New System.Drawing.Size(366, 25)
        Me.plateauTrack.TabIndex = 9
        Me.plateauTrack.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'erowidLink
        '
        Me.erowidLink.AutoSize = True
        Me.erowidLink.Location = New System.Drawing.Point(321, 80)
        Me.erowidLink.Name = "erowidLink"
        Me.erowidLink.Size = New System.Drawing.Size(39, 13)
        Me.erowidLink.TabIndex = 8
        Me.erowidLink.TabStop = True
        Me.erowidLink.Text = "Erowid"
        '
        'plateauLabel
        '
        Me.plateauLabel.AutoSize = True
        Me.plateauLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plateauLabel.Location = New System.Drawing.Point(7, 80)
        Me.plateauLabel.Name = "plateauLabel"
        Me.plateauLabel.Size = New System.Drawing.Size(33, 13)
        Me.plateauLabel.TabIndex = 7
        Me.plateauLabel.Text = "None"
        '
        'tabControl
        '
        Me.tabControl.Controls.Add(Me.doseByConc)
        Me.tabControl.Controls.Add(Me.doseRangeByWeight)
        Me.tabControl.Location = New System.Drawing.Point(12, 12)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(394, 290)
        Me.tabControl.TabIndex = 5
        '
        'doseByConc
        '
        Me.doseByConc.BackColor = System.Drawing.SystemColors.Control
        Me.doseByConc.Controls.Add(Me.bottleInfo)
        Me.doseByConc.Controls.Add(Me.plateauBox)
        Me.doseByConc.Controls.Add(Me.resultBox)
        Me.doseByConc.Controls.Add(Me.GroupBox1)
        Me.doseByConc.Location = New System.Drawing.Point(4, 22)
        Me.doseByConc.Name = "doseByConc"
        Me.doseByConc.Padding = New System.Windows.Forms.Padding(3)
        Me.doseByConc.Size = New System.Drawing.Size(386, 264)
        Me.doseByConc.TabIndex = 0
        Me.doseByConc.Text = "Dose by Concentration"
        '
        'doseRangeByWeight
        '
        Me.doseRangeByWeight.BackColor = System.Drawing.SystemColors.Control
        Me.doseRangeByWeight.Controls.Add(Me.weightResultBox)
        Me.doseRangeByWeight.Controls.Add(Me.weightBox)
        Me.doseRangeByWeight.Location = New System.Drawing.Point(4, 22)
        Me.doseRangeByWeight.Name = "doseRangeByWeight"
        Me.doseRangeByWeight.Padding = New System.Windows.Forms.Padding(3)
        Me.doseRangeByWeight.Size = New System.Drawing.Size(386, 264)
        Me.doseRangeByWeight.TabIndex = 1
        Me.doseRangeByWeight.Text = "Dose Range by Weight"
        '
        'weightResultBox
        '
        Me.weightResultBox.Controls.Add(Me.idleLabel)
        Me.weightResultBox.Controls.Add(Me.plat4ValueLabel)
        Me.weightResultBox.Controls.Add(Me.plat3ValueLabel)
        Me.weightResultBox.Controls.Add(Me.plat2ValueLabel)
        Me.weightResultBox.Controls.Add(Me.plat1ValueLabel)
        Me.weightResultBox.Controls.Add(Me.plat4Label)
        Me.weightResultBox.Controls.Add(Me.plat2Label)
        Me.weightResultBox.Controls.Add(Me.plat3Label)
        Me.weightResultBox.Controls.Add(Me.plat1Label)
        Me.weightResultBox.Location = New System.Drawing.Point(8, 59)
        Me.weightResultBox.Name = "weightResultBox"
        Me.weightResultBox.Size = New System.Drawing.Size(370, 197)
        Me.weightResultBox.TabIndex = 7
        Me.weightResultBox.TabStop = False
        Me.weightResultBox.Text = "Result"
        '
        'idleLabel
        '
        Me.idleLabel.AutoSize = True
        Me.idleLabel.Location = New System.Drawing.Point(137, 90)
        Me.idleLabel.Name = "idleLabel"
        Me.idleLabel.Size = New System.Drawing.Size(103, 13)
        Me.idleLabel.TabIndex = 8
        Me.idleLabel.Text = "Enter a valid weight."
        '
        'plat4ValueLabel
        '
        Me.plat4ValueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plat4ValueLabel.Location = New System.Drawing.Point(6, 169)
        Me.plat4ValueLabel.Name = "plat4ValueLabel"
        Me.plat4ValueLabel.Size = New System.Drawing.Size(358, 13)
        Me.plat4ValueLabel.TabIndex = 7
        Me.plat4ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plat3ValueLabel
        '
        Me.plat3ValueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plat3ValueLabel.Location = New System.Drawing.Point(6, 125)
        Me.plat3ValueLabel.Name = "plat3ValueLabel"
        Me.plat3ValueLabel.Size = New System.Drawing.Size(358, 13)
        Me.plat3ValueLabel.TabIndex = 7
        Me.plat3ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plat2ValueLabel
        '
        Me.plat2ValueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plat2ValueLabel.Location = New System.Drawing.Point(6, 83)
        Me.plat2ValueLabel.Name = "plat2ValueLabel"
        Me.plat2ValueLabel.Size = New System.Drawing.Size(358, 13)
        Me.plat2ValueLabel.TabIndex = 7
        Me.plat2ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plat1ValueLabel
        '
        Me.plat1ValueLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plat1ValueLabel.Location = New System.Drawing.Point(6, 41)
        Me.plat1ValueLabel.Name = "plat1ValueLabel"
        Me.plat1ValueLabel.Size = New System.Drawing.Size(358, 13)
        Me.plat1ValueLabel.TabIndex = 7
        Me.plat1ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plat4Label
        '
        Me.plat4Label.AutoSize = True
        Me.plat4Label.Location = New System.Drawing.Point(118, 147)
        Me.plat4Label.Name = "plat4Label"
        Me.plat4Label.Size = New System.Drawing.Size(136, 13)
        Me.plat4Label.TabIndex = 6
        Me.plat4Label.Text = "Dose range for 4th plateau:"
        Me.plat4Label.Visible = False
        '
        'plat2Label
        '
        Me.plat2Label.AutoSize = True
        Me.plat2Label.Location = New System.Drawing.Point(117, 63)
        Me.plat2Label.Name = "plat2Label"
        Me.plat2Label.Size = New System.Drawing.Size(139, 13)
        Me.plat2Label.TabIndex = 6
        Me.plat2Label.Text = "Dose range for 2nd plateau:"
        Me.plat2Label.Visible = False
        '
        'plat3Label
        '
        Me.plat3Label.AutoSize = True
        Me.plat3Label.Location = New System.Drawing.Point(118, 105)
        Me.plat3Label.Name = "plat3Label"
        Me.plat3Label.Size = New System.Drawing.Size(136, 13)
        Me.plat3Label.TabIndex = 6
        Me.plat3Label.Text = "Dose range for 3rd plateau:"
        Me.plat3Label.Visible = False
        '
        'plat1Label
        '
        Me.plat1Label.AutoSize = True
        Me.plat1Label.Location = New System.Drawing.Point(119, 21)
        Me.plat1Label.Name = "plat1Label"
        Me.plat1Label.Size = New System.Drawing.Size(135, 13)
        Me.plat1Label.TabIndex = 6
        Me.plat1Label.Text = "Dose range for 1st plateau:"
        Me.plat1Label.Visible = False
        '
        'weightBox
        '
        Me.weightBox.Controls.Add(Me.kgRadio)
        Me.weightBox.Controls.Add(Me.lbsRadio)
        Me.weightBox.Controls.Add(Me.weightLabel)
        Me.weightBox.Controls.Add(Me.bodyWeightBox)
        Me.weightBox.Location = New System.Drawing.Point(8, 6)
        Me.weightBox.Name = "weightBox"
        Me.weightBox.Size = New System.Drawing.Size(370, 47)
        Me.weightBox.TabIndex = 5
        Me.weightBox.TabStop = False
        Me.weightBox.Text = "Weight"
        '
        'kgRadio
        '
        Me.kgRadio.AutoSize = True
        Me.kgRadio.Location = New System.Drawing.Point(238, 19)
        Me.kgRadio.Name = "kgRadio"
        Me.kgRadio.Size = New System.Drawing.Size(37, 17)
        Me.kgRadio.TabIndex = 2
        Me.kgRadio.Text = "kg"
        Me.kgRadio.UseVisualStyleBackColor = True
        '
        'lbsRadio
        '
        Me.lbsRadio.AutoSize = True
        Me.lbsRadio.Checked = True
        Me.lbsRadio.Location = New System.Drawing.Point(199, 19)
        Me.lbsRadio.Name = "lbsRadio"
        Me.lbsRadio.Size = New System.Drawing.Size(38, 17)
        Me.lbsRadio.TabIndex = 1
        Me.lbsRadio.TabStop = True
        Me.lbsRadio.Text = "lbs"
        Me.lbsRadio.UseVisualStyleBackColor = True
        '
        'weightLabel
        '
        Me.weightLabel.AutoSize = True
        Me.weightLabel.Location = New System.Drawing.Point(97, 21)
        Me.weightLabel.Name = "weightLabel"
        Me.weightLabel.Size = New System.Drawing.Size(41, 13)
        Me.weightLabel.TabIndex = 4
        Me.weightLabel.Text = "I weigh"
        '
        'bodyWeightBox
        '
        Me.bodyWeightBox.Location = New System.Drawing.Point(142, 17)
        Me.bodyWeightBox.Name = "bodyWeightBox"
        Me.bodyWeightBox.Size = New System.Drawing.Size(51, 20)
        Me.bodyWeightBox.TabIndex = 0
        Me.bodyWeightBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'graphKey
        '
        Me.graphKey.Controls.Add(Me.redLineKey)
        Me.graphKey.Controls.Add(Me.plat4key)
        Me.graphKey.Controls.Add(Me.plat3key)
        Me.graphKey.Controls.Add(Me.plat2key)
        Me.graphKey.Controls.Add(Me.plat1key)
        Me.graphKey.Location = New System.Drawing.Point(10, 392)
        Me.graphKey.Name = "graphKey"
        Me.graphKey.Size = New System.Drawing.Size(394, 71)
        Me.graphKey.TabIndex = 6
        Me.graphKey.TabStop = False
        Me.graphKey.Text = "Graph Key"
        '
        'redLineKey
        '
        Me.redLineKey.AutoSize = True
        Me.redLineKey.Location = New System.Drawing.Point(10, 48)
        Me.redLineKey.Name = "redLineKey"
        Me.redLineKey.Size = New System.Drawing.Size(297, 13)
        Me.redLineKey.TabIndex = 1
        Me.redLineKey.Text = "Red lines indicate the recommended dose within that plateau."
        '
        'plat4key
        '
        Me.plat4key.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.plat4key.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plat4key.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plat4key.ForeColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(144, Byte), Integer), CType(CType(202, Byte), Integer))
        Me.plat4key.Location = New System.Drawing.Point(298, 20)
        Me.plat4key.Name = "plat4key"
        Me.plat4key.Size = New System.Drawing.Size(84, 20)
        Me.plat4key.TabIndex = 0
        Me.plat4key.Text = "4th Plateau"
        Me.plat4key.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plat3key
        '
        Me.plat3key.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.plat3key.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plat3key.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plat3key.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(173, Byte), Integer))
        Me.plat3key.Location = New System.Drawing.Point(202, 20)
        Me.plat3key.Name = "plat3key"
        Me.plat3key.Size = New System.Drawing.Size(84, 20)
        Me.plat3key.TabIndex = 0
        Me.plat3key.Text = "3rd Plateau"
        Me.plat3key.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plat2key
        '
        Me.plat2key.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.plat2key.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plat2key.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plat2key.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.plat2key.Location = New System.Drawing.Point(106, 20)
        Me.plat2key.Name = "plat2key"
        Me.plat2key.Size = New System.Drawing.Size(84, 20)
        Me.plat2key.TabIndex = 0
        Me.plat2key.Text = "2nd Plateau"
        Me.plat2key.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'plat1key
        '
        Me.plat1key.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.plat1key.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.plat1key.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.plat1key.ForeColor = System.Drawing.Color.FromArgb(CType(CType(111, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.plat1key.Location = New System.Drawing.Point(10, 20)
        Me.plat1key.Name = "plat1key"
        Me.plat1key.Size = New System.Drawing.Size(84, 20)
        Me.plat1key.TabIndex = 0
        Me.plat1key.Text = "1st Plateau"
        Me.plat1key.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'beginGraphLabel
        '
        Me.beginGraphLabel.AutoSize = True
        Me.beginGraphLabel.Location = New System.Drawing.Point(8, 371)
        Me.beginGraphLabel.Name = "beginGraphLabel"
        Me.beginGraphLabel.Size = New System.Drawing.Size(27, 13)
        Me.beginGraphLabel.TabIndex = 7
        Me.beginGraphLabel.Text = "0mg"
        '
        'endGraphLabel
        '
        Me.endGraphLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.endGraphLabel.Location = New System.Drawing.Point(294, 373)
        Me.endGraphLabel.Name = "endGraphLabel"
        Me.endGraphLabel.Size = New System.Drawing.Size(116, 13)
        Me.endGraphLabel.TabIndex = 7
        Me.endGraphLabel.Text = "1500mg"
        Me.endGraphLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'aboutLink
        '
        Me.aboutLink.AutoSize = True
        Me.aboutLink.Location = New System.Drawing.Point(279, 80)
        Me.aboutLink.Name = "aboutLink"
        Me.aboutLink.Size = New System.Drawing.Size(35, 13)
        Me.aboutLink.TabIndex = 10
        Me.aboutLink.TabStop = True
        Me.aboutLink.Text = "About"
        '
        'hyphenLabel
        '
        Me.hyphenLabel.AutoSize = True
        Me.hyphenLabel.Location = New System.Drawing.Point(312, 80)
        Me.hyphenLabel.Name = "hyphenLabel"
        Me.hyphenLabel.Size = New System.Drawing.Size(10, 13)
        Me.hyphenLabel.TabIndex = 11
        Me.hyphenLabel.Text = "-"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 475)
        Me.Controls.Add(Me.endGraphLabel)
        Me.Controls.Add(Me.beginGraphLabel)
        Me.Controls.Add(Me.graphKey)
        Me.Controls.Add(Me.tabControl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DexCalc"
        Me.bottleInfo.ResumeLayout(False)
        Me.bottleInfo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.resultBox.ResumeLayout(False)
        Me.resultBox.PerformLayout()
        Me.plateauBox.ResumeLayout(False)
        Me.plateauBox.PerformLayout()
        CType(Me.plateauTrack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        Me.doseByConc.ResumeLayout(False)
        Me.doseRangeByWeight.ResumeLayout(False)
        Me.weightResultBox.ResumeLayout(False)
        Me.weightResultBox.PerformLayout()
        Me.weightBox.ResumeLayout(False)
        Me.weightBox.PerformLayout()
        Me.graphKey.ResumeLayout(False)
        Me.graphKey.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bottleInfo As System.Windows.Forms.GroupBox
    Friend WithEvents pillRadio As System.Windows.Forms.RadioButton
    Friend WithEvents syrupRadio As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents mgDexBox As System.Windows.Forms.TextBox
    Friend WithEvents mgDXMLabel As System.Windows.Forms.Label
    Friend WithEvents mLSyrOrPillBox As System.Windows.Forms.TextBox
    Friend WithEvents perLabel As System.Windows.Forms.Label
    Friend WithEvents mLSyrupLabel As System.Windows.Forms.Label
    Friend WithEvents ratioLabel As System.Windows.Forms.Label
    Friend WithEvents ratioValueLabel As System.Windows.Forms.Label
    Friend WithEvents iWantBox As System.Windows.Forms.TextBox
    Friend WithEvents iWantLabel As System.Windows.Forms.Label
    Friend WithEvents mgDoseLabel As System.Windows.Forms.Label
    Friend WithEvents takeLabel As System.Windows.Forms.Label
    Friend WithEvents toDoseLabel As System.Windows.Forms.Label
    Friend WithEvents mLOrPillsResultLabel As System.Windows.Forms.Label
    Friend WithEvents doseLabel As System.Windows.Forms.Label
    Friend WithEvents resultBox As System.Windows.Forms.GroupBox
    Friend WithEvents plateauBar As System.Windows.Forms.ProgressBar
    Friend WithEvents plateauBox As System.Windows.Forms.GroupBox
    Friend WithEvents plateauLabel As System.Windows.Forms.Label
    Friend WithEvents erowidLink As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents plateauTrack As System.Windows.Forms.TrackBar
    Friend WithEvents tabControl As System.Windows.Forms.TabControl
    Friend WithEvents doseRangeByWeight As System.Windows.Forms.TabPage
    Friend WithEvents doseByConc As System.Windows.Forms.TabPage
    Friend WithEvents weightBox As System.Windows.Forms.GroupBox
    Friend WithEvents bodyWeightBox As System.Windows.Forms.TextBox
    Friend WithEvents weightLabel As System.Windows.Forms.Label
    Friend WithEvents kgRadio As System.Windows.Forms.RadioButton
    Friend WithEvents lbsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents plat1Label As System.Windows.Forms.Label
    Friend WithEvents weightResultBox As System.Windows.Forms.GroupBox
    Friend WithEvents plat4Label As System.Windows.Forms.Label
    Friend WithEvents plat2Label As System.Windows.Forms.Label
    Friend WithEvents plat3Label As System.Windows.Forms.Label
    Friend WithEvents plat1ValueLabel As System.Windows.Forms.Label
    Friend WithEvents plat4ValueLabel As System.Windows.Forms.Label
    Friend WithEvents plat3ValueLabel As System.Windows.Forms.Label
    Friend WithEvents plat2ValueLabel As System.Windows.Forms.Label
    Friend WithEvents idleLabel As System.Windows.Forms.Label
    Friend WithEvents graphKey As System.Windows.Forms.GroupBox
    Friend WithEvents plat1key As System.Windows.Forms.Label
    Friend WithEvents plat4key As System.Windows.Forms.Label
    Friend WithEvents plat3key As System.Windows.Forms.Label
    Friend WithEvents plat2key As System.Windows.Forms.Label
    Friend WithEvents redLineKey As System.Windows.Forms.Label
    Friend WithEvents beginGraphLabel As System.Windows.Forms.Label
    Friend WithEvents endGraphLabel As System.Windows.Forms.Label
    Friend WithEvents hyphenLabel As System.Windows.Forms.Label
    Friend WithEvents aboutLink As System.Windows.Forms.LinkLabel

End Class
