Partial Public Class frmAreaCodeWorld
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAreaCodeWorld))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.btnFreeLicense = New System.Windows.Forms.ToolBarButton()
        Me.btnSubscribe = New System.Windows.Forms.ToolBarButton()
        Me.btnSettings = New System.Windows.Forms.ToolBarButton()
        Me.btnAbout = New System.Windows.Forms.ToolBarButton()
        Me.btnExit = New System.Windows.Forms.ToolBarButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCountryPopulation = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtRCHorizontal = New System.Windows.Forms.TextBox()
        Me.txtRCVertical = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCBSACountyCode = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPMSACountyCode = New System.Windows.Forms.TextBox()
        Me.txtCompany = New System.Windows.Forms.TextBox()
        Me.txtOCN = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSwitchCLLI = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtRateCenter = New System.Windows.Forms.TextBox()
        Me.txtNXXIntroVersion = New System.Windows.Forms.TextBox()
        Me.txtNewNPA = New System.Windows.Forms.TextBox()
        Me.txtZIPCodeFrequency = New System.Windows.Forms.TextBox()
        Me.txtNXXUseType = New System.Windows.Forms.TextBox()
        Me.txtObservesDST = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txtZIPCodeCount = New System.Windows.Forms.TextBox()
        Me.txtLATA = New System.Windows.Forms.TextBox()
        Me.txtMSACountyCode = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtFIPSCountyCode = New System.Windows.Forms.TextBox()
        Me.txtZIPPostal = New System.Windows.Forms.TextBox()
        Me.txtLatitude = New System.Windows.Forms.TextBox()
        Me.txtLongitude = New System.Windows.Forms.TextBox()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.txtCreditsAvailable = New System.Windows.Forms.TextBox()
        Me.txtOverlay = New System.Windows.Forms.TextBox()
        Me.txtCounty = New System.Windows.Forms.TextBox()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.txtNXX = New System.Windows.Forms.TextBox()
        Me.txtCity = New System.Windows.Forms.TextBox()
        Me.txtState = New System.Windows.Forms.TextBox()
        Me.txtNPA = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtTimeZone = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtLookupNXX = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtLicense = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtLookupNPA = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnProcess = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(48, 48)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.btnFreeLicense, Me.btnSubscribe, Me.btnSettings, Me.btnAbout, Me.btnExit})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(48, 48)
        Me.ToolBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Location = New System.Drawing.Point(536, 0)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(288, 72)
        Me.ToolBar1.TabIndex = 9
        '
        'btnFreeLicense
        '
        Me.btnFreeLicense.ImageIndex = 0
        Me.btnFreeLicense.Text = "Free License"
        '
        'btnSubscribe
        '
        Me.btnSubscribe.ImageIndex = 1
        Me.btnSubscribe.Text = "Subscribe"
        '
        'btnSettings
        '
        Me.btnSettings.ImageIndex = 2
        Me.btnSettings.Text = "Settings"
        Me.btnSettings.Visible = False
        '
        'btnAbout
        '
        Me.btnAbout.ImageIndex = 3
        Me.btnAbout.Text = "About"
        '
        'btnExit
        '
        Me.btnExit.ImageIndex = 4
        Me.btnExit.Text = "Exit"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtCountryPopulation)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.txtRCHorizontal)
        Me.GroupBox3.Controls.Add(Me.txtRCVertical)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.txtCBSACountyCode)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtPMSACountyCode)
        Me.GroupBox3.Controls.Add(Me.txtCompany)
        Me.GroupBox3.Controls.Add(Me.txtOCN)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtSwitchCLLI)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.txtRateCenter)
        Me.GroupBox3.Controls.Add(Me.txtNXXIntroVersion)
        Me.GroupBox3.Controls.Add(Me.txtNewNPA)
        Me.GroupBox3.Controls.Add(Me.txtZIPCodeFrequency)
        Me.GroupBox3.Controls.Add(Me.txtNXXUseType)
        Me.GroupBox3.Controls.Add(Me.txtObservesDST)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.txtZIPCodeCount)
        Me.GroupBox3.Controls.Add(Me.txtLATA)
        Me.GroupBox3.Controls.Add(Me.txtMSACountyCode)
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.txtFIPSCountyCode)
        Me.GroupBox3.Controls.Add(Me.txtZIPPostal)
        Me.GroupBox3.Controls.Add(Me.txtLatitude)
        Me.GroupBox3.Controls.Add(Me.txtLongitude)
        Me.GroupBox3.Controls.Add(Me.txtMessage)
        Me.GroupBox3.Controls.Add(Me.txtCreditsAvailable)
        Me.GroupBox3.Controls.Add(Me.txtOverlay)
        Me.GroupBox3.Controls.Add(Me.txtCounty)
        Me.GroupBox3.Controls.Add(Me.txtCountry)
        Me.GroupBox3.Controls.Add(Me.txtNXX)
        Me.GroupBox3.Controls.Add(Me.txtCity)
        Me.GroupBox3.Controls.Add(Me.txtState)
        Me.GroupBox3.Controls.Add(Me.txtNPA)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.txtTimeZone)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 168)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(808, 294)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Results"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(552, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "RC Horizontal"
        '
        'txtCountryPopulation
        '
        Me.txtCountryPopulation.Location = New System.Drawing.Point(392, 144)
        Me.txtCountryPopulation.Name = "txtCountryPopulation"
        Me.txtCountryPopulation.ReadOnly = True
        Me.txtCountryPopulation.Size = New System.Drawing.Size(135, 20)
        Me.txtCountryPopulation.TabIndex = 62
        Me.txtCountryPopulation.Text = ""
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 264)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(88, 23)
        Me.Label26.TabIndex = 61
        Me.Label26.Text = "Message"
        '
        'txtRCHorizontal
        '
        Me.txtRCHorizontal.Location = New System.Drawing.Point(656, 240)
        Me.txtRCHorizontal.Name = "txtRCHorizontal"
        Me.txtRCHorizontal.ReadOnly = True
        Me.txtRCHorizontal.Size = New System.Drawing.Size(135, 20)
        Me.txtRCHorizontal.TabIndex = 60
        Me.txtRCHorizontal.Text = ""
        '
        'txtRCVertical
        '
        Me.txtRCVertical.Location = New System.Drawing.Point(656, 216)
        Me.txtRCVertical.Name = "txtRCVertical"
        Me.txtRCVertical.ReadOnly = True
        Me.txtRCVertical.Size = New System.Drawing.Size(135, 20)
        Me.txtRCVertical.TabIndex = 59
        Me.txtRCVertical.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(552, 216)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 23)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "RC Vertical"
        '
        'txtCBSACountyCode
        '
        Me.txtCBSACountyCode.Location = New System.Drawing.Point(392, 240)
        Me.txtCBSACountyCode.Name = "txtCBSACountyCode"
        Me.txtCBSACountyCode.ReadOnly = True
        Me.txtCBSACountyCode.Size = New System.Drawing.Size(135, 20)
        Me.txtCBSACountyCode.TabIndex = 57
        Me.txtCBSACountyCode.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(264, 240)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 23)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "CBSA County Code"
        '
        'txtPMSACountyCode
        '
        Me.txtPMSACountyCode.Location = New System.Drawing.Point(392, 216)
        Me.txtPMSACountyCode.Name = "txtPMSACountyCode"
        Me.txtPMSACountyCode.ReadOnly = True
        Me.txtPMSACountyCode.Size = New System.Drawing.Size(135, 20)
        Me.txtPMSACountyCode.TabIndex = 55
        Me.txtPMSACountyCode.Text = ""
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(104, 240)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.ReadOnly = True
        Me.txtCompany.Size = New System.Drawing.Size(135, 20)
        Me.txtCompany.TabIndex = 53
        Me.txtCompany.Text = ""
        '
        'txtOCN
        '
        Me.txtOCN.Location = New System.Drawing.Point(104, 216)
        Me.txtOCN.Name = "txtOCN"
        Me.txtOCN.ReadOnly = True
        Me.txtOCN.Size = New System.Drawing.Size(135, 20)
        Me.txtOCN.TabIndex = 51
        Me.txtOCN.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(264, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 23)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "PMSA County Code"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 52
        Me.Label5.Text = "Company"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "OCN"
        '
        'txtSwitchCLLI
        '
        Me.txtSwitchCLLI.Location = New System.Drawing.Point(656, 192)
        Me.txtSwitchCLLI.Name = "txtSwitchCLLI"
        Me.txtSwitchCLLI.ReadOnly = True
        Me.txtSwitchCLLI.Size = New System.Drawing.Size(135, 20)
        Me.txtSwitchCLLI.TabIndex = 49
        Me.txtSwitchCLLI.Text = ""
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(552, 192)
        Me.Label35.Name = "Label35"
        Me.Label35.TabIndex = 48
        Me.Label35.Text = "Switch CLLI"
        '
        'txtRateCenter
        '
        Me.txtRateCenter.Location = New System.Drawing.Point(656, 168)
        Me.txtRateCenter.Name = "txtRateCenter"
        Me.txtRateCenter.ReadOnly = True
        Me.txtRateCenter.Size = New System.Drawing.Size(135, 20)
        Me.txtRateCenter.TabIndex = 47
        Me.txtRateCenter.Text = ""
        '
        'txtNXXIntroVersion
        '
        Me.txtNXXIntroVersion.Location = New System.Drawing.Point(656, 120)
        Me.txtNXXIntroVersion.Name = "txtNXXIntroVersion"
        Me.txtNXXIntroVersion.ReadOnly = True
        Me.txtNXXIntroVersion.Size = New System.Drawing.Size(135, 20)
        Me.txtNXXIntroVersion.TabIndex = 43
        Me.txtNXXIntroVersion.Text = ""
        '
        'txtNewNPA
        '
        Me.txtNewNPA.Location = New System.Drawing.Point(656, 96)
        Me.txtNewNPA.Name = "txtNewNPA"
        Me.txtNewNPA.ReadOnly = True
        Me.txtNewNPA.Size = New System.Drawing.Size(135, 20)
        Me.txtNewNPA.TabIndex = 41
        Me.txtNewNPA.Text = ""
        '
        'txtZIPCodeFrequency
        '
        Me.txtZIPCodeFrequency.Location = New System.Drawing.Point(656, 72)
        Me.txtZIPCodeFrequency.Name = "txtZIPCodeFrequency"
        Me.txtZIPCodeFrequency.ReadOnly = True
        Me.txtZIPCodeFrequency.Size = New System.Drawing.Size(135, 20)
        Me.txtZIPCodeFrequency.TabIndex = 39
        Me.txtZIPCodeFrequency.Text = ""
        '
        'txtNXXUseType
        '
        Me.txtNXXUseType.Location = New System.Drawing.Point(656, 144)
        Me.txtNXXUseType.Name = "txtNXXUseType"
        Me.txtNXXUseType.ReadOnly = True
        Me.txtNXXUseType.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtNXXUseType.Size = New System.Drawing.Size(135, 20)
        Me.txtNXXUseType.TabIndex = 45
        Me.txtNXXUseType.Text = ""
        '
        'txtObservesDST
        '
        Me.txtObservesDST.Location = New System.Drawing.Point(656, 24)
        Me.txtObservesDST.Name = "txtObservesDST"
        Me.txtObservesDST.ReadOnly = True
        Me.txtObservesDST.Size = New System.Drawing.Size(135, 20)
        Me.txtObservesDST.TabIndex = 35
        Me.txtObservesDST.Text = ""
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(552, 168)
        Me.Label36.Name = "Label36"
        Me.Label36.TabIndex = 46
        Me.Label36.Text = "Rate Center"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(552, 144)
        Me.Label37.Name = "Label37"
        Me.Label37.TabIndex = 44
        Me.Label37.Text = "NXX Use Type"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(552, 120)
        Me.Label38.Name = "Label38"
        Me.Label38.TabIndex = 42
        Me.Label38.Text = "NXX Intro Version"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(552, 96)
        Me.Label39.Name = "Label39"
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "New NPA"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(552, 72)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(112, 23)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "ZIPCode Frequency"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(552, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.TabIndex = 36
        Me.Label41.Text = "ZIPCode Count"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(552, 24)
        Me.Label42.Name = "Label42"
        Me.Label42.TabIndex = 34
        Me.Label42.Text = "Observes DST"
        '
        'txtZIPCodeCount
        '
        Me.txtZIPCodeCount.Location = New System.Drawing.Point(656, 48)
        Me.txtZIPCodeCount.Name = "txtZIPCodeCount"
        Me.txtZIPCodeCount.ReadOnly = True
        Me.txtZIPCodeCount.Size = New System.Drawing.Size(135, 20)
        Me.txtZIPCodeCount.TabIndex = 37
        Me.txtZIPCodeCount.Text = ""
        '
        'txtLATA
        '
        Me.txtLATA.Location = New System.Drawing.Point(104, 120)
        Me.txtLATA.Name = "txtLATA"
        Me.txtLATA.ReadOnly = True
        Me.txtLATA.Size = New System.Drawing.Size(135, 20)
        Me.txtLATA.TabIndex = 9
        Me.txtLATA.Text = ""
        '
        'txtMSACountyCode
        '
        Me.txtMSACountyCode.Location = New System.Drawing.Point(392, 192)
        Me.txtMSACountyCode.Name = "txtMSACountyCode"
        Me.txtMSACountyCode.ReadOnly = True
        Me.txtMSACountyCode.Size = New System.Drawing.Size(135, 20)
        Me.txtMSACountyCode.TabIndex = 33
        Me.txtMSACountyCode.Text = ""
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(264, 192)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(128, 23)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "MSA County Code"
        '
        'txtFIPSCountyCode
        '
        Me.txtFIPSCountyCode.Location = New System.Drawing.Point(392, 168)
        Me.txtFIPSCountyCode.Name = "txtFIPSCountyCode"
        Me.txtFIPSCountyCode.ReadOnly = True
        Me.txtFIPSCountyCode.Size = New System.Drawing.Size(135, 20)
        Me.txtFIPSCountyCode.TabIndex = 31
        Me.txtFIPSCountyCode.Text = ""
        '
        'txtZIPPostal
        '
        Me.txtZIPPostal.Location = New System.Drawing.Point(392, 120)
        Me.txtZIPPostal.Name = "txtZIPPostal"
        Me.txtZIPPostal.ReadOnly = True
        Me.txtZIPPostal.Size = New System.Drawing.Size(135, 20)
        Me.txtZIPPostal.TabIndex = 27
        Me.txtZIPPostal.Text = ""
        '
        'txtLatitude
        '
        Me.txtLatitude.Location = New System.Drawing.Point(392, 96)
        Me.txtLatitude.Name = "txtLatitude"
        Me.txtLatitude.ReadOnly = True
        Me.txtLatitude.Size = New System.Drawing.Size(135, 20)
        Me.txtLatitude.TabIndex = 25
        Me.txtLatitude.Text = ""
        '
        'txtLongitude
        '
        Me.txtLongitude.Location = New System.Drawing.Point(392, 72)
        Me.txtLongitude.Name = "txtLongitude"
        Me.txtLongitude.ReadOnly = True
        Me.txtLongitude.Size = New System.Drawing.Size(135, 20)
        Me.txtLongitude.TabIndex = 23
        Me.txtLongitude.Text = ""
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(104, 264)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.Size = New System.Drawing.Size(135, 20)
        Me.txtMessage.TabIndex = 29
        Me.txtMessage.Text = ""
        '
        'txtCreditsAvailable
        '
        Me.txtCreditsAvailable.Location = New System.Drawing.Point(392, 24)
        Me.txtCreditsAvailable.Name = "txtCreditsAvailable"
        Me.txtCreditsAvailable.ReadOnly = True
        Me.txtCreditsAvailable.Size = New System.Drawing.Size(135, 20)
        Me.txtCreditsAvailable.TabIndex = 19
        Me.txtCreditsAvailable.Text = ""
        '
        'txtOverlay
        '
        Me.txtOverlay.Location = New System.Drawing.Point(104, 192)
        Me.txtOverlay.Name = "txtOverlay"
        Me.txtOverlay.ReadOnly = True
        Me.txtOverlay.Size = New System.Drawing.Size(135, 20)
        Me.txtOverlay.TabIndex = 15
        Me.txtOverlay.Text = ""
        '
        'txtCounty
        '
        Me.txtCounty.Location = New System.Drawing.Point(104, 168)
        Me.txtCounty.Name = "txtCounty"
        Me.txtCounty.ReadOnly = True
        Me.txtCounty.Size = New System.Drawing.Size(135, 20)
        Me.txtCounty.TabIndex = 13
        Me.txtCounty.Text = ""
        '
        'txtCountry
        '
        Me.txtCountry.Location = New System.Drawing.Point(104, 144)
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.ReadOnly = True
        Me.txtCountry.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtCountry.Size = New System.Drawing.Size(135, 20)
        Me.txtCountry.TabIndex = 11
        Me.txtCountry.Text = ""
        '
        'txtNXX
        '
        Me.txtNXX.Location = New System.Drawing.Point(104, 48)
        Me.txtNXX.Name = "txtNXX"
        Me.txtNXX.ReadOnly = True
        Me.txtNXX.Size = New System.Drawing.Size(135, 20)
        Me.txtNXX.TabIndex = 7
        Me.txtNXX.Text = ""
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(104, 72)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.ReadOnly = True
        Me.txtCity.Size = New System.Drawing.Size(135, 20)
        Me.txtCity.TabIndex = 5
        Me.txtCity.Text = ""
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(104, 96)
        Me.txtState.Name = "txtState"
        Me.txtState.ReadOnly = True
        Me.txtState.Size = New System.Drawing.Size(135, 20)
        Me.txtState.TabIndex = 3
        Me.txtState.Text = ""
        '
        'txtNPA
        '
        Me.txtNPA.Location = New System.Drawing.Point(104, 24)
        Me.txtNPA.Name = "txtNPA"
        Me.txtNPA.ReadOnly = True
        Me.txtNPA.Size = New System.Drawing.Size(135, 20)
        Me.txtNPA.TabIndex = 1
        Me.txtNPA.Text = ""
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(264, 168)
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "FIPS County Code"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(264, 144)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 23)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "Country Population"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(264, 120)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 23)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "ZIPCode/PostalCode"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(264, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Latitude"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(264, 72)
        Me.Label23.Name = "Label23"
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Longitude"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(264, 48)
        Me.Label24.Name = "Label24"
        Me.Label24.TabIndex = 20
        Me.Label24.Text = "Time Zone"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(264, 24)
        Me.Label25.Name = "Label25"
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Credits Available"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 192)
        Me.Label27.Name = "Label27"
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "Overlay"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(16, 168)
        Me.Label28.Name = "Label28"
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "County"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(16, 144)
        Me.Label29.Name = "Label29"
        Me.Label29.TabIndex = 10
        Me.Label29.Text = "Country"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(16, 120)
        Me.Label30.Name = "Label30"
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "LATA"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(16, 72)
        Me.Label32.Name = "Label32"
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "City"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(16, 96)
        Me.Label33.Name = "Label33"
        Me.Label33.TabIndex = 2
        Me.Label33.Text = "State"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(16, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "NPA"
        '
        'txtTimeZone
        '
        Me.txtTimeZone.Location = New System.Drawing.Point(392, 48)
        Me.txtTimeZone.Name = "txtTimeZone"
        Me.txtTimeZone.ReadOnly = True
        Me.txtTimeZone.Size = New System.Drawing.Size(135, 20)
        Me.txtTimeZone.TabIndex = 21
        Me.txtTimeZone.Text = ""
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(16, 48)
        Me.Label31.Name = "Label31"
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "NXX"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtLookupNXX)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.txtLicense)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtLookupNPA)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 80)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(808, 56)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Web Service"
        '
        'txtLookupNXX
        '
        Me.txtLookupNXX.Location = New System.Drawing.Point(296, 24)
        Me.txtLookupNXX.Name = "txtLookupNXX"
        Me.txtLookupNXX.Size = New System.Drawing.Size(144, 20)
        Me.txtLookupNXX.TabIndex = 35
        Me.txtLookupNXX.Text = ""
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(256, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 23)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "NXX"
        '
        'txtLicense
        '
        Me.txtLicense.Location = New System.Drawing.Point(560, 24)
        Me.txtLicense.Name = "txtLicense"
        Me.txtLicense.Size = New System.Drawing.Size(144, 20)
        Me.txtLicense.TabIndex = 33
        Me.txtLicense.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(488, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 32
        Me.Label17.Text = "License Key"
        '
        'txtLookupNPA
        '
        Me.txtLookupNPA.Location = New System.Drawing.Point(56, 24)
        Me.txtLookupNPA.Name = "txtLookupNPA"
        Me.txtLookupNPA.Size = New System.Drawing.Size(144, 20)
        Me.txtLookupNPA.TabIndex = 1
        Me.txtLookupNPA.Text = ""
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "NPA"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(384, 144)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.TabIndex = 9
        Me.btnClear.Text = "&Clear"
        '
        'btnProcess
        '
        Me.btnProcess.Location = New System.Drawing.Point(264, 144)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.TabIndex = 8
        Me.btnProcess.Text = "&Process"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(580, 78)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'frmAreaCodeWorld
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(824, 466)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnProcess)
        Me.Controls.Add(Me.btnClear)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAreaCodeWorld"
        Me.Text = "AreaCodeWorld Area Code Web Service - http://www.symeza.com"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents btnFreeLicense As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnSubscribe As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnSettings As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnAbout As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnExit As System.Windows.Forms.ToolBarButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtLatitude As System.Windows.Forms.TextBox
    Friend WithEvents txtLongitude As System.Windows.Forms.TextBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditsAvailable As System.Windows.Forms.TextBox
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents txtState As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtTimeZone As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtLicense As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNXX As System.Windows.Forms.TextBox
    Friend WithEvents txtNPA As System.Windows.Forms.TextBox
    Friend WithEvents txtLookupNPA As System.Windows.Forms.TextBox
    Friend WithEvents txtLookupNXX As System.Windows.Forms.TextBox
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents txtOCN As System.Windows.Forms.TextBox
    Friend WithEvents txtLATA As System.Windows.Forms.TextBox
    Friend WithEvents txtOverlay As System.Windows.Forms.TextBox
    Friend WithEvents txtCounty As System.Windows.Forms.TextBox
    Friend WithEvents txtCountry As System.Windows.Forms.TextBox
    Friend WithEvents txtCountryPopulation As System.Windows.Forms.TextBox
    Friend WithEvents txtCBSACountyCode As System.Windows.Forms.TextBox
    Friend WithEvents txtPMSACountyCode As System.Windows.Forms.TextBox
    Friend WithEvents txtMSACountyCode As System.Windows.Forms.TextBox
    Friend WithEvents txtFIPSCountyCode As System.Windows.Forms.TextBox
    Friend WithEvents txtRCHorizontal As System.Windows.Forms.TextBox
    Friend WithEvents txtRCVertical As System.Windows.Forms.TextBox
    Friend WithEvents txtSwitchCLLI As System.Windows.Forms.TextBox
    Friend WithEvents txtRateCenter As System.Windows.Forms.TextBox
    Friend WithEvents txtNXXIntroVersion As System.Windows.Forms.TextBox
    Friend WithEvents txtNewNPA As System.Windows.Forms.TextBox
    Friend WithEvents txtZIPCodeFrequency As System.Windows.Forms.TextBox
    Friend WithEvents txtNXXUseType As System.Windows.Forms.TextBox
    Friend WithEvents txtObservesDST As System.Windows.Forms.TextBox
    Friend WithEvents txtZIPCodeCount As System.Windows.Forms.TextBox
    Friend WithEvents txtZIPPostal As System.Windows.Forms.TextBox

End Class
