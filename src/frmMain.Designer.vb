<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.picBanner = New System.Windows.Forms.PictureBox
		Me.BoxWidth = New System.Windows.Forms.TextBox
		Me.boxHeight = New System.Windows.Forms.TextBox
		Me.lblX = New System.Windows.Forms.Label
		Me.labelRes = New System.Windows.Forms.Label
		Me.labelRefresh = New System.Windows.Forms.Label
		Me.boxRefresh = New System.Windows.Forms.TextBox
		Me.comboVsync = New System.Windows.Forms.ComboBox
		Me.labelVsync = New System.Windows.Forms.Label
		Me.labelFS = New System.Windows.Forms.Label
		Me.comboFS = New System.Windows.Forms.ComboBox
		Me.labelDX = New System.Windows.Forms.Label
		Me.comboDX = New System.Windows.Forms.ComboBox
		Me.labelFOV = New System.Windows.Forms.Label
		Me.boxFOV = New System.Windows.Forms.TextBox
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.boxSpeakers = New System.Windows.Forms.TextBox
		Me.Label29 = New System.Windows.Forms.Label
		Me.comboVOIP = New System.Windows.Forms.ComboBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.comboSQ = New System.Windows.Forms.ComboBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.comboDetails = New System.Windows.Forms.ComboBox
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label26 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label20 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.Label18 = New System.Windows.Forms.Label
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.slideAF = New System.Windows.Forms.TrackBar
		Me.Label15 = New System.Windows.Forms.Label
		Me.slideAA = New System.Windows.Forms.TrackBar
		Me.comboMainQuality = New System.Windows.Forms.ComboBox
		Me.Label14 = New System.Windows.Forms.Label
		Me.comboTextures = New System.Windows.Forms.ComboBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.comboWater = New System.Windows.Forms.ComboBox
		Me.Label12 = New System.Windows.Forms.Label
		Me.comboHSAO = New System.Windows.Forms.ComboBox
		Me.Label11 = New System.Windows.Forms.Label
		Me.comboBloom = New System.Windows.Forms.ComboBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.comboShadows = New System.Windows.Forms.ComboBox
		Me.Label9 = New System.Windows.Forms.Label
		Me.comboTerrain = New System.Windows.Forms.ComboBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.comboStatic = New System.Windows.Forms.ComboBox
		Me.Label7 = New System.Windows.Forms.Label
		Me.comboUndergrowth = New System.Windows.Forms.ComboBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.comboOvergrowth = New System.Windows.Forms.ComboBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.comboVehicles = New System.Windows.Forms.ComboBox
		Me.Label4 = New System.Windows.Forms.Label
		Me.comboSoldiers = New System.Windows.Forms.ComboBox
		Me.labelSoldiers = New System.Windows.Forms.Label
		Me.comboEffects = New System.Windows.Forms.ComboBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.btnOptions = New System.Windows.Forms.Button
		Me.btnSave = New System.Windows.Forms.Button
		Me.btnLaunch = New System.Windows.Forms.Button
		CType(Me.picBanner, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		CType(Me.slideAF, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.slideAA, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'picBanner
		'
		Me.picBanner.Image = My.Resources.Resources.header
		Me.picBanner.Location = New System.Drawing.Point(0, -1)
		Me.picBanner.Name = "picBanner"
		Me.picBanner.Size = New System.Drawing.Size(584, 204)
		Me.picBanner.TabIndex = 0
		Me.picBanner.TabStop = False
		'
		'BoxWidth
		'
		Me.BoxWidth.Location = New System.Drawing.Point(94, 30)
		Me.BoxWidth.Name = "BoxWidth"
		Me.BoxWidth.Size = New System.Drawing.Size(53, 20)
		Me.BoxWidth.TabIndex = 2
		'
		'boxHeight
		'
		Me.boxHeight.Location = New System.Drawing.Point(171, 30)
		Me.boxHeight.Name = "boxHeight"
		Me.boxHeight.Size = New System.Drawing.Size(44, 20)
		Me.boxHeight.TabIndex = 3
		'
		'lblX
		'
		Me.lblX.AutoSize = True
		Me.lblX.Location = New System.Drawing.Point(153, 33)
		Me.lblX.Name = "lblX"
		Me.lblX.Size = New System.Drawing.Size(12, 13)
		Me.lblX.TabIndex = 4
		Me.lblX.Text = "x"
		'
		'labelRes
		'
		Me.labelRes.AutoSize = True
		Me.labelRes.Location = New System.Drawing.Point(8, 36)
		Me.labelRes.Name = "labelRes"
		Me.labelRes.Size = New System.Drawing.Size(57, 13)
		Me.labelRes.TabIndex = 5
		Me.labelRes.Text = "Resolution"
		'
		'labelRefresh
		'
		Me.labelRefresh.AutoSize = True
		Me.labelRefresh.Location = New System.Drawing.Point(8, 62)
		Me.labelRefresh.Name = "labelRefresh"
		Me.labelRefresh.Size = New System.Drawing.Size(70, 13)
		Me.labelRefresh.TabIndex = 7
		Me.labelRefresh.Text = "Refresh Rate"
		'
		'boxRefresh
		'
		Me.boxRefresh.Location = New System.Drawing.Point(94, 56)
		Me.boxRefresh.Name = "boxRefresh"
		Me.boxRefresh.Size = New System.Drawing.Size(53, 20)
		Me.boxRefresh.TabIndex = 8
		'
		'comboVsync
		'
		Me.comboVsync.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboVsync.FormattingEnabled = True
		Me.comboVsync.Items.AddRange(New Object() {"true", "false"})
		Me.comboVsync.Location = New System.Drawing.Point(94, 107)
		Me.comboVsync.Name = "comboVsync"
		Me.comboVsync.Size = New System.Drawing.Size(53, 21)
		Me.comboVsync.TabIndex = 9
		'
		'labelVsync
		'
		Me.labelVsync.AutoSize = True
		Me.labelVsync.Location = New System.Drawing.Point(8, 113)
		Me.labelVsync.Name = "labelVsync"
		Me.labelVsync.Size = New System.Drawing.Size(36, 13)
		Me.labelVsync.TabIndex = 10
		Me.labelVsync.Text = "Vsync"
		'
		'labelFS
		'
		Me.labelFS.AutoSize = True
		Me.labelFS.Location = New System.Drawing.Point(8, 140)
		Me.labelFS.Name = "labelFS"
		Me.labelFS.Size = New System.Drawing.Size(55, 13)
		Me.labelFS.TabIndex = 12
		Me.labelFS.Text = "Fullscreen"
		'
		'comboFS
		'
		Me.comboFS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboFS.FormattingEnabled = True
		Me.comboFS.Items.AddRange(New Object() {"true", "false"})
		Me.comboFS.Location = New System.Drawing.Point(94, 134)
		Me.comboFS.Name = "comboFS"
		Me.comboFS.Size = New System.Drawing.Size(53, 21)
		Me.comboFS.TabIndex = 11
		'
		'labelDX
		'
		Me.labelDX.AutoSize = True
		Me.labelDX.Location = New System.Drawing.Point(8, 166)
		Me.labelDX.Name = "labelDX"
		Me.labelDX.Size = New System.Drawing.Size(80, 13)
		Me.labelDX.TabIndex = 13
		Me.labelDX.Text = "DirectX Version"
		'
		'comboDX
		'
		Me.comboDX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboDX.FormattingEnabled = True
		Me.comboDX.Items.AddRange(New Object() {"9", "10", "11", "auto"})
		Me.comboDX.Location = New System.Drawing.Point(94, 163)
		Me.comboDX.Name = "comboDX"
		Me.comboDX.Size = New System.Drawing.Size(53, 21)
		Me.comboDX.TabIndex = 14
		'
		'labelFOV
		'
		Me.labelFOV.AutoSize = True
		Me.labelFOV.Location = New System.Drawing.Point(8, 85)
		Me.labelFOV.Name = "labelFOV"
		Me.labelFOV.Size = New System.Drawing.Size(67, 13)
		Me.labelFOV.TabIndex = 15
		Me.labelFOV.Text = "Field of View"
		'
		'boxFOV
		'
		Me.boxFOV.Location = New System.Drawing.Point(94, 82)
		Me.boxFOV.Name = "boxFOV"
		Me.boxFOV.Size = New System.Drawing.Size(53, 20)
		Me.boxFOV.TabIndex = 16
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.comboDX)
		Me.GroupBox1.Controls.Add(Me.boxFOV)
		Me.GroupBox1.Controls.Add(Me.BoxWidth)
		Me.GroupBox1.Controls.Add(Me.labelFOV)
		Me.GroupBox1.Controls.Add(Me.boxHeight)
		Me.GroupBox1.Controls.Add(Me.lblX)
		Me.GroupBox1.Controls.Add(Me.labelDX)
		Me.GroupBox1.Controls.Add(Me.labelRes)
		Me.GroupBox1.Controls.Add(Me.labelFS)
		Me.GroupBox1.Controls.Add(Me.labelRefresh)
		Me.GroupBox1.Controls.Add(Me.comboFS)
		Me.GroupBox1.Controls.Add(Me.boxRefresh)
		Me.GroupBox1.Controls.Add(Me.labelVsync)
		Me.GroupBox1.Controls.Add(Me.comboVsync)
		Me.GroupBox1.Location = New System.Drawing.Point(12, 209)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(232, 210)
		Me.GroupBox1.TabIndex = 18
		Me.GroupBox1.TabStop = False
		Me.GroupBox1.Text = "General Settings"
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.boxSpeakers)
		Me.GroupBox2.Controls.Add(Me.Label29)
		Me.GroupBox2.Controls.Add(Me.comboVOIP)
		Me.GroupBox2.Controls.Add(Me.Label2)
		Me.GroupBox2.Controls.Add(Me.comboSQ)
		Me.GroupBox2.Controls.Add(Me.Label1)
		Me.GroupBox2.Location = New System.Drawing.Point(12, 426)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(232, 122)
		Me.GroupBox2.TabIndex = 19
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = "Sound Settings"
		'
		'boxSpeakers
		'
		Me.boxSpeakers.Location = New System.Drawing.Point(94, 79)
		Me.boxSpeakers.Name = "boxSpeakers"
		Me.boxSpeakers.Size = New System.Drawing.Size(53, 20)
		Me.boxSpeakers.TabIndex = 18
		'
		'Label29
		'
		Me.Label29.AutoSize = True
		Me.Label29.Location = New System.Drawing.Point(8, 82)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(78, 13)
		Me.Label29.TabIndex = 17
		Me.Label29.Text = "Speaker Count"
		'
		'comboVOIP
		'
		Me.comboVOIP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboVOIP.FormattingEnabled = True
		Me.comboVOIP.Items.AddRange(New Object() {"true", "false"})
		Me.comboVOIP.Location = New System.Drawing.Point(94, 52)
		Me.comboVOIP.Name = "comboVOIP"
		Me.comboVOIP.Size = New System.Drawing.Size(53, 21)
		Me.comboVOIP.TabIndex = 19
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(8, 55)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(68, 13)
		Me.Label2.TabIndex = 18
		Me.Label2.Text = "Enable VOIP"
		'
		'comboSQ
		'
		Me.comboSQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboSQ.FormattingEnabled = True
		Me.comboSQ.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboSQ.Location = New System.Drawing.Point(94, 25)
		Me.comboSQ.Name = "comboSQ"
		Me.comboSQ.Size = New System.Drawing.Size(53, 21)
		Me.comboSQ.TabIndex = 17
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(8, 28)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(73, 13)
		Me.Label1.TabIndex = 17
		Me.Label1.Text = "Sound Quality"
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.comboDetails)
		Me.GroupBox3.Controls.Add(Me.Label30)
		Me.GroupBox3.Controls.Add(Me.Label28)
		Me.GroupBox3.Controls.Add(Me.Label27)
		Me.GroupBox3.Controls.Add(Me.Label26)
		Me.GroupBox3.Controls.Add(Me.Label25)
		Me.GroupBox3.Controls.Add(Me.Label24)
		Me.GroupBox3.Controls.Add(Me.Label23)
		Me.GroupBox3.Controls.Add(Me.Label22)
		Me.GroupBox3.Controls.Add(Me.Label21)
		Me.GroupBox3.Controls.Add(Me.Label20)
		Me.GroupBox3.Controls.Add(Me.Label19)
		Me.GroupBox3.Controls.Add(Me.Label18)
		Me.GroupBox3.Controls.Add(Me.Label17)
		Me.GroupBox3.Controls.Add(Me.Label16)
		Me.GroupBox3.Controls.Add(Me.slideAF)
		Me.GroupBox3.Controls.Add(Me.Label15)
		Me.GroupBox3.Controls.Add(Me.slideAA)
		Me.GroupBox3.Controls.Add(Me.comboMainQuality)
		Me.GroupBox3.Controls.Add(Me.Label14)
		Me.GroupBox3.Controls.Add(Me.comboTextures)
		Me.GroupBox3.Controls.Add(Me.Label13)
		Me.GroupBox3.Controls.Add(Me.comboWater)
		Me.GroupBox3.Controls.Add(Me.Label12)
		Me.GroupBox3.Controls.Add(Me.comboHSAO)
		Me.GroupBox3.Controls.Add(Me.Label11)
		Me.GroupBox3.Controls.Add(Me.comboBloom)
		Me.GroupBox3.Controls.Add(Me.Label10)
		Me.GroupBox3.Controls.Add(Me.comboShadows)
		Me.GroupBox3.Controls.Add(Me.Label9)
		Me.GroupBox3.Controls.Add(Me.comboTerrain)
		Me.GroupBox3.Controls.Add(Me.Label8)
		Me.GroupBox3.Controls.Add(Me.comboStatic)
		Me.GroupBox3.Controls.Add(Me.Label7)
		Me.GroupBox3.Controls.Add(Me.comboUndergrowth)
		Me.GroupBox3.Controls.Add(Me.Label6)
		Me.GroupBox3.Controls.Add(Me.comboOvergrowth)
		Me.GroupBox3.Controls.Add(Me.Label5)
		Me.GroupBox3.Controls.Add(Me.comboVehicles)
		Me.GroupBox3.Controls.Add(Me.Label4)
		Me.GroupBox3.Controls.Add(Me.comboSoldiers)
		Me.GroupBox3.Controls.Add(Me.labelSoldiers)
		Me.GroupBox3.Controls.Add(Me.comboEffects)
		Me.GroupBox3.Controls.Add(Me.Label3)
		Me.GroupBox3.Location = New System.Drawing.Point(260, 209)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(312, 339)
		Me.GroupBox3.TabIndex = 19
		Me.GroupBox3.TabStop = False
		Me.GroupBox3.Text = "Graphics Settings"
		'
		'comboDetails
		'
		Me.comboDetails.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboDetails.FormattingEnabled = True
		Me.comboDetails.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboDetails.Location = New System.Drawing.Point(251, 31)
		Me.comboDetails.Name = "comboDetails"
		Me.comboDetails.Size = New System.Drawing.Size(53, 21)
		Me.comboDetails.TabIndex = 63
		'
		'Label30
		'
		Me.Label30.AutoSize = True
		Me.Label30.Location = New System.Drawing.Point(165, 34)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(34, 13)
		Me.Label30.TabIndex = 62
		Me.Label30.Text = "Detail"
		'
		'Label28
		'
		Me.Label28.AutoSize = True
		Me.Label28.Location = New System.Drawing.Point(276, 323)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(24, 13)
		Me.Label28.TabIndex = 61
		Me.Label28.Text = "16x"
		'
		'Label27
		'
		Me.Label27.AutoSize = True
		Me.Label27.Location = New System.Drawing.Point(234, 322)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(18, 13)
		Me.Label27.TabIndex = 60
		Me.Label27.Text = "8x"
		'
		'Label26
		'
		Me.Label26.AutoSize = True
		Me.Label26.Location = New System.Drawing.Point(185, 322)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(18, 13)
		Me.Label26.TabIndex = 59
		Me.Label26.Text = "4x"
		'
		'Label25
		'
		Me.Label25.AutoSize = True
		Me.Label25.Location = New System.Drawing.Point(140, 321)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(18, 13)
		Me.Label25.TabIndex = 58
		Me.Label25.Text = "2x"
		'
		'Label24
		'
		Me.Label24.AutoSize = True
		Me.Label24.Location = New System.Drawing.Point(92, 320)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(18, 13)
		Me.Label24.TabIndex = 57
		Me.Label24.Text = "1x"
		'
		'Label23
		'
		Me.Label23.AutoSize = True
		Me.Label23.Location = New System.Drawing.Point(271, 270)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(32, 13)
		Me.Label23.TabIndex = 56
		Me.Label23.Text = "16xQ"
		'
		'Label22
		'
		Me.Label22.AutoSize = True
		Me.Label22.Location = New System.Drawing.Point(244, 269)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(24, 13)
		Me.Label22.TabIndex = 55
		Me.Label22.Text = "16x"
		'
		'Label21
		'
		Me.Label21.AutoSize = True
		Me.Label21.Location = New System.Drawing.Point(214, 269)
		Me.Label21.Name = "Label21"
		Me.Label21.Size = New System.Drawing.Size(26, 13)
		Me.Label21.TabIndex = 54
		Me.Label21.Text = "8xQ"
		'
		'Label20
		'
		Me.Label20.AutoSize = True
		Me.Label20.Location = New System.Drawing.Point(186, 269)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(18, 13)
		Me.Label20.TabIndex = 53
		Me.Label20.Text = "8x"
		'
		'Label19
		'
		Me.Label19.AutoSize = True
		Me.Label19.Location = New System.Drawing.Point(155, 268)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(18, 13)
		Me.Label19.TabIndex = 52
		Me.Label19.Text = "4x"
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.Location = New System.Drawing.Point(124, 269)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(18, 13)
		Me.Label18.TabIndex = 51
		Me.Label18.Text = "2x"
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Location = New System.Drawing.Point(93, 268)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(18, 13)
		Me.Label17.TabIndex = 50
		Me.Label17.Text = "1x"
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.Location = New System.Drawing.Point(10, 288)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(62, 26)
		Me.Label16.TabIndex = 49
		Me.Label16.Text = "Anisotropic " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Filtering"
		'
		'slideAF
		'
		Me.slideAF.LargeChange = 3
		Me.slideAF.Location = New System.Drawing.Point(87, 288)
		Me.slideAF.Maximum = 4
		Me.slideAF.Name = "slideAF"
		Me.slideAF.Size = New System.Drawing.Size(217, 45)
		Me.slideAF.TabIndex = 48
		'
		'Label15
		'
		Me.Label15.AutoSize = True
		Me.Label15.Location = New System.Drawing.Point(10, 237)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(63, 13)
		Me.Label15.TabIndex = 47
		Me.Label15.Text = "Anti-aliasing"
		'
		'slideAA
		'
		Me.slideAA.LargeChange = 3
		Me.slideAA.Location = New System.Drawing.Point(87, 237)
		Me.slideAA.Maximum = 6
		Me.slideAA.Name = "slideAA"
		Me.slideAA.Size = New System.Drawing.Size(217, 45)
		Me.slideAA.TabIndex = 46
		'
		'comboMainQuality
		'
		Me.comboMainQuality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboMainQuality.FormattingEnabled = True
		Me.comboMainQuality.Items.AddRange(New Object() {"low", "medium", "high", "custom"})
		Me.comboMainQuality.Location = New System.Drawing.Point(97, 28)
		Me.comboMainQuality.Name = "comboMainQuality"
		Me.comboMainQuality.Size = New System.Drawing.Size(61, 21)
		Me.comboMainQuality.TabIndex = 45
		'
		'Label14
		'
		Me.Label14.AutoSize = True
		Me.Label14.Location = New System.Drawing.Point(11, 31)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(65, 13)
		Me.Label14.TabIndex = 44
		Me.Label14.Text = "Main Quality"
		'
		'comboTextures
		'
		Me.comboTextures.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboTextures.FormattingEnabled = True
		Me.comboTextures.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboTextures.Location = New System.Drawing.Point(251, 196)
		Me.comboTextures.Name = "comboTextures"
		Me.comboTextures.Size = New System.Drawing.Size(53, 21)
		Me.comboTextures.TabIndex = 43
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.Location = New System.Drawing.Point(165, 199)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(48, 13)
		Me.Label13.TabIndex = 42
		Me.Label13.Text = "Textures"
		'
		'comboWater
		'
		Me.comboWater.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboWater.FormattingEnabled = True
		Me.comboWater.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboWater.Location = New System.Drawing.Point(251, 169)
		Me.comboWater.Name = "comboWater"
		Me.comboWater.Size = New System.Drawing.Size(53, 21)
		Me.comboWater.TabIndex = 41
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Location = New System.Drawing.Point(165, 172)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(36, 13)
		Me.Label12.TabIndex = 40
		Me.Label12.Text = "Water"
		'
		'comboHSAO
		'
		Me.comboHSAO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboHSAO.FormattingEnabled = True
		Me.comboHSAO.Items.AddRange(New Object() {"true", "false"})
		Me.comboHSAO.Location = New System.Drawing.Point(251, 142)
		Me.comboHSAO.Name = "comboHSAO"
		Me.comboHSAO.Size = New System.Drawing.Size(53, 21)
		Me.comboHSAO.TabIndex = 39
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Location = New System.Drawing.Point(165, 145)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(37, 13)
		Me.Label11.TabIndex = 38
		Me.Label11.Text = "HSAO"
		'
		'comboBloom
		'
		Me.comboBloom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboBloom.FormattingEnabled = True
		Me.comboBloom.Items.AddRange(New Object() {"true", "false"})
		Me.comboBloom.Location = New System.Drawing.Point(251, 114)
		Me.comboBloom.Name = "comboBloom"
		Me.comboBloom.Size = New System.Drawing.Size(53, 21)
		Me.comboBloom.TabIndex = 37
		'
		'Label10
		'
		Me.Label10.AutoSize = True
		Me.Label10.Location = New System.Drawing.Point(165, 117)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(36, 13)
		Me.Label10.TabIndex = 36
		Me.Label10.Text = "Bloom"
		'
		'comboShadows
		'
		Me.comboShadows.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboShadows.FormattingEnabled = True
		Me.comboShadows.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboShadows.Location = New System.Drawing.Point(251, 85)
		Me.comboShadows.Name = "comboShadows"
		Me.comboShadows.Size = New System.Drawing.Size(53, 21)
		Me.comboShadows.TabIndex = 35
		'
		'Label9
		'
		Me.Label9.AutoSize = True
		Me.Label9.Location = New System.Drawing.Point(165, 88)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(51, 13)
		Me.Label9.TabIndex = 34
		Me.Label9.Text = "Shadows"
		'
		'comboTerrain
		'
		Me.comboTerrain.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboTerrain.FormattingEnabled = True
		Me.comboTerrain.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboTerrain.Location = New System.Drawing.Point(251, 59)
		Me.comboTerrain.Name = "comboTerrain"
		Me.comboTerrain.Size = New System.Drawing.Size(53, 21)
		Me.comboTerrain.TabIndex = 33
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Location = New System.Drawing.Point(165, 62)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(40, 13)
		Me.Label8.TabIndex = 32
		Me.Label8.Text = "Terrain"
		'
		'comboStatic
		'
		Me.comboStatic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboStatic.FormattingEnabled = True
		Me.comboStatic.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboStatic.Location = New System.Drawing.Point(97, 196)
		Me.comboStatic.Name = "comboStatic"
		Me.comboStatic.Size = New System.Drawing.Size(53, 21)
		Me.comboStatic.TabIndex = 31
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Location = New System.Drawing.Point(11, 199)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(73, 13)
		Me.Label7.TabIndex = 30
		Me.Label7.Text = "Static Objects"
		'
		'comboUndergrowth
		'
		Me.comboUndergrowth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboUndergrowth.FormattingEnabled = True
		Me.comboUndergrowth.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboUndergrowth.Location = New System.Drawing.Point(97, 169)
		Me.comboUndergrowth.Name = "comboUndergrowth"
		Me.comboUndergrowth.Size = New System.Drawing.Size(53, 21)
		Me.comboUndergrowth.TabIndex = 29
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Location = New System.Drawing.Point(11, 172)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(68, 13)
		Me.Label6.TabIndex = 28
		Me.Label6.Text = "Undergrowth"
		'
		'comboOvergrowth
		'
		Me.comboOvergrowth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboOvergrowth.FormattingEnabled = True
		Me.comboOvergrowth.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboOvergrowth.Location = New System.Drawing.Point(97, 142)
		Me.comboOvergrowth.Name = "comboOvergrowth"
		Me.comboOvergrowth.Size = New System.Drawing.Size(53, 21)
		Me.comboOvergrowth.TabIndex = 27
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Location = New System.Drawing.Point(11, 145)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(62, 13)
		Me.Label5.TabIndex = 26
		Me.Label5.Text = "Overgrowth"
		'
		'comboVehicles
		'
		Me.comboVehicles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboVehicles.FormattingEnabled = True
		Me.comboVehicles.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboVehicles.Location = New System.Drawing.Point(97, 114)
		Me.comboVehicles.Name = "comboVehicles"
		Me.comboVehicles.Size = New System.Drawing.Size(53, 21)
		Me.comboVehicles.TabIndex = 25
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Location = New System.Drawing.Point(11, 117)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(47, 13)
		Me.Label4.TabIndex = 24
		Me.Label4.Text = "Vehicles"
		'
		'comboSoldiers
		'
		Me.comboSoldiers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboSoldiers.FormattingEnabled = True
		Me.comboSoldiers.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboSoldiers.Location = New System.Drawing.Point(97, 86)
		Me.comboSoldiers.Name = "comboSoldiers"
		Me.comboSoldiers.Size = New System.Drawing.Size(53, 21)
		Me.comboSoldiers.TabIndex = 23
		'
		'labelSoldiers
		'
		Me.labelSoldiers.AutoSize = True
		Me.labelSoldiers.Location = New System.Drawing.Point(11, 89)
		Me.labelSoldiers.Name = "labelSoldiers"
		Me.labelSoldiers.Size = New System.Drawing.Size(44, 13)
		Me.labelSoldiers.TabIndex = 22
		Me.labelSoldiers.Text = "Soldiers"
		'
		'comboEffects
		'
		Me.comboEffects.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.comboEffects.FormattingEnabled = True
		Me.comboEffects.Items.AddRange(New Object() {"low", "medium", "high"})
		Me.comboEffects.Location = New System.Drawing.Point(97, 59)
		Me.comboEffects.Name = "comboEffects"
		Me.comboEffects.Size = New System.Drawing.Size(53, 21)
		Me.comboEffects.TabIndex = 21
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(11, 62)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(40, 13)
		Me.Label3.TabIndex = 20
		Me.Label3.Text = "Effects"
		'
		'btnOptions
		'
		Me.btnOptions.Location = New System.Drawing.Point(12, 554)
		Me.btnOptions.Name = "btnOptions"
		Me.btnOptions.Size = New System.Drawing.Size(182, 47)
		Me.btnOptions.TabIndex = 20
		Me.btnOptions.Text = "Launcher Options"
		Me.btnOptions.UseVisualStyleBackColor = True
		'
		'btnSave
		'
		Me.btnSave.Location = New System.Drawing.Point(200, 554)
		Me.btnSave.Name = "btnSave"
		Me.btnSave.Size = New System.Drawing.Size(182, 47)
		Me.btnSave.TabIndex = 21
		Me.btnSave.Text = "Save Settings"
		Me.btnSave.UseVisualStyleBackColor = True
		'
		'btnLaunch
		'
		Me.btnLaunch.Location = New System.Drawing.Point(388, 554)
		Me.btnLaunch.Name = "btnLaunch"
		Me.btnLaunch.Size = New System.Drawing.Size(182, 47)
		Me.btnLaunch.TabIndex = 22
		Me.btnLaunch.Text = "Launch Bad Company 2"
		Me.btnLaunch.UseVisualStyleBackColor = True
		'
		'frmMain
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(584, 609)
		Me.Controls.Add(Me.btnLaunch)
		Me.Controls.Add(Me.btnSave)
		Me.Controls.Add(Me.btnOptions)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.picBanner)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximumSize = New System.Drawing.Size(600, 647)
		Me.MinimumSize = New System.Drawing.Size(600, 647)
		Me.Name = "frmMain"
		Me.Text = "Halvard's Bad Company 2 Launcher --- Version 1.0"
		CType(Me.picBanner, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox2.PerformLayout()
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox3.PerformLayout()
		CType(Me.slideAF, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.slideAA, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents picBanner As System.Windows.Forms.PictureBox
    Friend WithEvents BoxWidth As System.Windows.Forms.TextBox
    Friend WithEvents boxHeight As System.Windows.Forms.TextBox
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents labelRes As System.Windows.Forms.Label
    Friend WithEvents labelRefresh As System.Windows.Forms.Label
    Friend WithEvents boxRefresh As System.Windows.Forms.TextBox
    Friend WithEvents comboVsync As System.Windows.Forms.ComboBox
    Friend WithEvents labelVsync As System.Windows.Forms.Label
    Friend WithEvents labelFS As System.Windows.Forms.Label
    Friend WithEvents comboFS As System.Windows.Forms.ComboBox
    Friend WithEvents labelDX As System.Windows.Forms.Label
    Friend WithEvents comboDX As System.Windows.Forms.ComboBox
    Friend WithEvents labelFOV As System.Windows.Forms.Label
    Friend WithEvents boxFOV As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents comboVOIP As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comboSQ As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents comboEffects As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents comboShadows As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents comboTerrain As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents comboStatic As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents comboUndergrowth As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents comboOvergrowth As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents comboVehicles As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents comboSoldiers As System.Windows.Forms.ComboBox
    Friend WithEvents labelSoldiers As System.Windows.Forms.Label
    Friend WithEvents comboTextures As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents comboWater As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents comboHSAO As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents comboBloom As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents comboMainQuality As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents slideAA As System.Windows.Forms.TrackBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents slideAF As System.Windows.Forms.TrackBar
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents boxSpeakers As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
	Friend WithEvents btnOptions As System.Windows.Forms.Button
	Friend WithEvents btnSave As System.Windows.Forms.Button
	Friend WithEvents btnLaunch As System.Windows.Forms.Button
	Friend WithEvents comboDetails As System.Windows.Forms.ComboBox
	Friend WithEvents Label30 As System.Windows.Forms.Label

End Class
