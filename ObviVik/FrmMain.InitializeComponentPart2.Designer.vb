Partial Public Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.cmdconfigurationfeetable.SmallImage = CType(resources.GetObject("cmdconfigurationfeetable.SmallImage"), System.Drawing.Image)
        Me.cmdconfigurationfeetable.Text = "Fee Table"
        Me.RibbonSeparator5.ID = "RibbonSeparator5"
        Me.RibbonGroup4.ID = "RibbonGroup4"
        Me.RibbonGroup4.Items.Add(Me.cmdconfigurationsetup)
        Me.RibbonGroup4.Items.Add(Me.RibbonSeparator7)
        Me.RibbonGroup4.Items.Add(Me.cmdconfigurationtest)
        Me.RibbonGroup4.Items.Add(Me.RibbonSeparator8)
        Me.RibbonGroup4.Text = "PC Charge"
        Me.cmdconfigurationsetup.ID = "cmdconfigurationsetup"
        Me.cmdconfigurationsetup.LargeImage = CType(resources.GetObject("cmdconfigurationsetup.LargeImage"), System.Drawing.Image)
        Me.cmdconfigurationsetup.SmallImage = CType(resources.GetObject("cmdconfigurationsetup.SmallImage"), System.Drawing.Image)
        Me.cmdconfigurationsetup.Text = "Setup"
        Me.RibbonSeparator7.ID = "RibbonSeparator7"
        Me.cmdconfigurationtest.ID = "cmdconfigurationtest"
        Me.cmdconfigurationtest.LargeImage = CType(resources.GetObject("cmdconfigurationtest.LargeImage"), System.Drawing.Image)
        Me.cmdconfigurationtest.SmallImage = CType(resources.GetObject("cmdconfigurationtest.SmallImage"), System.Drawing.Image)
        Me.cmdconfigurationtest.Text = "Test"
        Me.RibbonSeparator8.ID = "RibbonSeparator8"
        Me.rtabhelp.Groups.Add(Me.RibbonGroup113)
        Me.rtabhelp.ID = "rtabhelp"
        Me.rtabhelp.Text = "Help"
        Me.RibbonGroup113.ID = "RibbonGroup113"
        Me.RibbonGroup113.Items.Add(Me.cmdhelphowto)
        Me.RibbonGroup113.Items.Add(Me.RibbonSeparator123)
        Me.RibbonGroup113.Items.Add(Me.cmdhelpsysteminformation)
        Me.RibbonGroup113.Items.Add(Me.RibbonSeparator11112)
        Me.RibbonGroup113.Items.Add(Me.cmdhelpabout)
        Me.RibbonGroup113.Items.Add(Me.RibbonSeparator1143)
        Me.RibbonGroup113.Items.Add(Me.cmdhelponlinehelp)
        Me.RibbonGroup113.Text = "Information"
        Me.cmdhelphowto.ID = "cmdhelphowto"
        Me.cmdhelphowto.LargeImage = CType(resources.GetObject("cmdhelphowto.LargeImage"), System.Drawing.Image)
        Me.cmdhelphowto.SmallImage = CType(resources.GetObject("cmdhelphowto.SmallImage"), System.Drawing.Image)
        Me.cmdhelphowto.Text = "How To"
        Me.cmdhelphowto.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.Overlay
        Me.RibbonSeparator123.ID = "RibbonSeparator123"
        Me.cmdhelpsysteminformation.ID = "cmdhelpsysteminformation"
        Me.cmdhelpsysteminformation.LargeImage = CType(resources.GetObject("cmdhelpsysteminformation.LargeImage"), System.Drawing.Image)
        Me.cmdhelpsysteminformation.SmallImage = CType(resources.GetObject("cmdhelpsysteminformation.SmallImage"), System.Drawing.Image)
        Me.cmdhelpsysteminformation.Text = "System Information"
        Me.cmdhelpsysteminformation.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.Overlay
        Me.RibbonSeparator11112.ID = "RibbonSeparator11112"
        Me.cmdhelpabout.ID = "cmdhelpabout"
        Me.cmdhelpabout.LargeImage = CType(resources.GetObject("cmdhelpabout.LargeImage"), System.Drawing.Image)
        Me.cmdhelpabout.SmallImage = CType(resources.GetObject("cmdhelpabout.SmallImage"), System.Drawing.Image)
        Me.cmdhelpabout.Text = "About"
        Me.cmdhelpabout.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.Overlay
        Me.RibbonSeparator1143.ID = "RibbonSeparator1143"
        Me.cmdhelponlinehelp.ID = "cmdhelponlinehelp"
        Me.cmdhelponlinehelp.LargeImage = CType(resources.GetObject("cmdhelponlinehelp.LargeImage"), System.Drawing.Image)
        Me.cmdhelponlinehelp.SmallImage = CType(resources.GetObject("cmdhelponlinehelp.SmallImage"), System.Drawing.Image)
        Me.cmdhelponlinehelp.Text = "Online Help"
        Me.cmdhelponlinehelp.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.Overlay
        '
        'C1DockingTab1
        '
        Me.C1DockingTab1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.C1DockingTab1.AutoHiding = True
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage1)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage2)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage3)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage4)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage5)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage6)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage7)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage8)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage9)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage10)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage11)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage12)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage13)
        Me.C1DockingTab1.Controls.Add(Me.C1DockingTabPage14)
        Me.C1DockingTab1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab1.Indent = 0
        Me.C1DockingTab1.KeepClosedPages = False
        Me.C1DockingTab1.Location = New System.Drawing.Point(0, 141)
        Me.C1DockingTab1.Name = "C1DockingTab1"
        Me.C1DockingTab1.Padding = New System.Drawing.Point(0, 0)
        Me.C1DockingTab1.SelectedIndex = 14
        Me.C1DockingTab1.Size = New System.Drawing.Size(1202, 608)
        Me.C1DockingTab1.TabAreaSpacing = 0
        Me.C1DockingTab1.TabIndex = 1
        Me.C1DockingTab1.TabLook = C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1DockingTab1.TabsCanFocus = False
        Me.C1DockingTab1.TabsSpacing = 5
        Me.C1DockingTab1.TabStyle = C1.Win.C1Command.TabStyleEnum.ListView
        Me.C1DockingTab1.Visible = False
        Me.C1DockingTab1.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2003
        '
        'C1DockingTabPage1
        '
        Me.C1DockingTabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1DockingTabPage1.CaptionText = "Obvivik"
        Me.C1DockingTabPage1.Controls.Add(Me.C1Sizer1)
        Me.C1DockingTabPage1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1DockingTabPage1.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage1.Name = "C1DockingTabPage1"
        Me.C1DockingTabPage1.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage1.TabIndex = 0
        Me.C1DockingTabPage1.TabStop = False
        Me.C1DockingTabPage1.TabVisible = False
        '
        'C1Sizer1
        '
        Me.C1Sizer1.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer1.BackgroundImage = CType(resources.GetObject("C1Sizer1.BackgroundImage"), System.Drawing.Image)
        Me.C1Sizer1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1Sizer1.Controls.Add(Me.lblClass)
        Me.C1Sizer1.Controls.Add(Me.lblIdentificationNumber)
        Me.C1Sizer1.Controls.Add(Me.lblLastName)
        Me.C1Sizer1.Controls.Add(Me.lblMiddleInitial)
        Me.C1Sizer1.Controls.Add(Me.Picthumbsup)
        Me.C1Sizer1.Controls.Add(Me.Label1)
        Me.C1Sizer1.Controls.Add(Me.txtHeight)
        Me.C1Sizer1.Controls.Add(Me.txtPhone)
        Me.C1Sizer1.Controls.Add(Me.txtSocial)
        Me.C1Sizer1.Controls.Add(Me.txtBirthDate)
        Me.C1Sizer1.Controls.Add(Me.txtZipCode)
        Me.C1Sizer1.Controls.Add(Me.PictureBox1)
        Me.C1Sizer1.Controls.Add(Me.LogList)
        Me.C1Sizer1.Controls.Add(Me.EnrollButton)
        Me.C1Sizer1.Controls.Add(Me.C1FlexGrid1)
        Me.C1Sizer1.Controls.Add(Me.dtS)
        Me.C1Sizer1.Controls.Add(Me.topToolBar)
        Me.C1Sizer1.Controls.Add(Me.cmbCondition)
        Me.C1Sizer1.Controls.Add(Me.cmbSelect)
        Me.C1Sizer1.Controls.Add(Me.leftToolBar)
        Me.C1Sizer1.Controls.Add(Me.rightToolBar)
        Me.C1Sizer1.Controls.Add(Me.txtIDCust)
        Me.C1Sizer1.Controls.Add(Me.lblFirstName)
        Me.C1Sizer1.Controls.Add(Me.lblBirthDate)
        Me.C1Sizer1.Controls.Add(Me.lblPhone)
        Me.C1Sizer1.Controls.Add(Me.txtAddress)
        Me.C1Sizer1.Controls.Add(Me.lblAddress)
        Me.C1Sizer1.Controls.Add(Me.txtCity)
        Me.C1Sizer1.Controls.Add(Me.lblCity)
        Me.C1Sizer1.Controls.Add(Me.txtState)
        Me.C1Sizer1.Controls.Add(Me.lblState)
        Me.C1Sizer1.Controls.Add(Me.lblZipCode)
        Me.C1Sizer1.Controls.Add(Me.lblSocial)
        Me.C1Sizer1.Controls.Add(Me.txtGoodStanding)
        Me.C1Sizer1.Controls.Add(Me.lblGoodStanding)
        Me.C1Sizer1.Controls.Add(Me.txtComments)
        Me.C1Sizer1.Controls.Add(Me.lblComments)
        Me.C1Sizer1.Controls.Add(Me.txtPicture)
        Me.C1Sizer1.Controls.Add(Me.lblPicture)
        Me.C1Sizer1.Controls.Add(Me.txtStateID)
        Me.C1Sizer1.Controls.Add(Me.lblStateID)
        Me.C1Sizer1.Controls.Add(Me.txtFingerID)
        Me.C1Sizer1.Controls.Add(Me.lblFingerID)
        Me.C1Sizer1.Controls.Add(Me.txtTypeofIdentification)
        Me.C1Sizer1.Controls.Add(Me.lblTypeofIdentification)
        Me.C1Sizer1.Controls.Add(Me.txtIdentificationNumber)
        Me.C1Sizer1.Controls.Add(Me.txtTransactionAmount)
        Me.C1Sizer1.Controls.Add(Me.lblTransactionAmount)
        Me.C1Sizer1.Controls.Add(Me.txtSuiteNumber)
        Me.C1Sizer1.Controls.Add(Me.lblSuiteNumber)
        Me.C1Sizer1.Controls.Add(Me.txtClass)
        Me.C1Sizer1.Controls.Add(Me.txtSex)
        Me.C1Sizer1.Controls.Add(Me.lblSex)
        Me.C1Sizer1.Controls.Add(Me.lblHeight)
        Me.C1Sizer1.Controls.Add(Me.txtWeight)
        Me.C1Sizer1.Controls.Add(Me.lblWeight)
        Me.C1Sizer1.Controls.Add(Me.lblECFrmStatus)
        Me.C1Sizer1.Controls.Add(Me.Label74)
        Me.C1Sizer1.Controls.Add(Me.Label73)
        Me.C1Sizer1.Controls.Add(Me.picOutput1)
        Me.C1Sizer1.Controls.Add(Me.ckAutoExtract)
        Me.C1Sizer1.Controls.Add(Me.ckBoxAutoIdentify)
        Me.C1Sizer1.Controls.Add(Me.Label21)
        Me.C1Sizer1.Controls.Add(Me.AxGrFingerXCtrl1)
        Me.C1Sizer1.Controls.Add(Me.txtFirstName)
        Me.C1Sizer1.Controls.Add(Me.txtLastName)
        Me.C1Sizer1.Controls.Add(Me.txtMiddleInitial)
        Me.C1Sizer1.Controls.Add(Me.IdentifyButton)
        Me.C1Sizer1.Controls.Add(Me.VerifyButton)
        Me.C1Sizer1.Controls.Add(Me.ExtractButton)
        Me.C1Sizer1.Controls.Add(Me.txtFilter)
        Me.C1Sizer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer1.GridDefinition = "98.6798679867987:False:False;" & vbTab & "99.3248945147679:False:False;"
        Me.C1Sizer1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer1.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer1.Name = "C1Sizer1"
        Me.C1Sizer1.Size = New System.Drawing.Size(1185, 606)
        Me.C1Sizer1.TabIndex = 56
        Me.C1Sizer1.TabStop = False
        '
        'lblClass
        '
        Me.lblClass.BackColor = System.Drawing.Color.Transparent
        Me.lblClass.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClass.Location = New System.Drawing.Point(622, 376)
        Me.lblClass.Name = "lblClass"
        Me.lblClass.Size = New System.Drawing.Size(66, 14)
        Me.lblClass.TabIndex = 98
        Me.lblClass.Text = "Class"
        Me.lblClass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblIdentificationNumber
        '
        Me.lblIdentificationNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblIdentificationNumber.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIdentificationNumber.Location = New System.Drawing.Point(520, 376)
        Me.lblIdentificationNumber.Name = "lblIdentificationNumber"
        Me.lblIdentificationNumber.Size = New System.Drawing.Size(119, 14)
        Me.lblIdentificationNumber.TabIndex = 90
        Me.lblIdentificationNumber.Text = "I.D. Number"
        Me.lblIdentificationNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLastName
        '
        Me.lblLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblLastName.Location = New System.Drawing.Point(520, 88)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(101, 20)
        Me.lblLastName.TabIndex = 62
        Me.lblLastName.Text = "Last Name"
        Me.lblLastName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiddleInitial
        '
        Me.lblMiddleInitial.BackColor = System.Drawing.Color.Transparent
        Me.lblMiddleInitial.Location = New System.Drawing.Point(408, 88)
        Me.lblMiddleInitial.Name = "lblMiddleInitial"
        Me.lblMiddleInitial.Size = New System.Drawing.Size(126, 20)
        Me.lblMiddleInitial.TabIndex = 94
        Me.lblMiddleInitial.Text = "Middle Initial"
        Me.lblMiddleInitial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Picthumbsup
        '
        Me.Picthumbsup.BackColor = System.Drawing.Color.Transparent
        Me.Picthumbsup.BackgroundImage = CType(resources.GetObject("Picthumbsup.BackgroundImage"), System.Drawing.Image)
        Me.Picthumbsup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Picthumbsup.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picthumbsup.Location = New System.Drawing.Point(133, 139)
        Me.Picthumbsup.Name = "Picthumbsup"
        Me.Picthumbsup.Size = New System.Drawing.Size(155, 140)
        Me.Picthumbsup.TabIndex = 127
        Me.Picthumbsup.TabStop = False
        Me.Picthumbsup.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(842, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(205, 26)
        Me.Label1.TabIndex = 126
        Me.Label1.Text = "Cashed Checks History"
        '
        'txtHeight
        '
        Me.txtHeight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHeight.Location = New System.Drawing.Point(533, 453)
        Me.txtHeight.Mask = "0'00"""
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(42, 16)
        Me.txtHeight.TabIndex = 16
        '
        'txtPhone
        '
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPhone.Location = New System.Drawing.Point(420, 334)
        Me.txtPhone.Mask = "(999) 000-0000"
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(115, 16)
        Me.txtPhone.TabIndex = 11
        '
        'txtSocial
        '
        Me.txtSocial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSocial.Location = New System.Drawing.Point(518, 279)
        Me.txtSocial.Mask = "000-00-0000"
        Me.txtSocial.Name = "txtSocial"
        Me.txtSocial.Size = New System.Drawing.Size(120, 16)
        Me.txtSocial.TabIndex = 10
        '
        'txtBirthDate
        '
        Me.txtBirthDate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBirthDate.Location = New System.Drawing.Point(400, 279)
        Me.txtBirthDate.Mask = "00/00/00"
        Me.txtBirthDate.Name = "txtBirthDate"
        Me.txtBirthDate.Size = New System.Drawing.Size(66, 16)
        Me.txtBirthDate.TabIndex = 9
        Me.txtBirthDate.ValidatingType = GetType(Date)
        '
        'txtZipCode
        '
        Me.txtZipCode.BackColor = System.Drawing.Color.White
        Me.txtZipCode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtZipCode.Location = New System.Drawing.Point(593, 222)
        Me.txtZipCode.Mask = "00000-9999"
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Size = New System.Drawing.Size(80, 16)
        Me.txtZipCode.TabIndex = 8
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(7, 238)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 41)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 49
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'LogList
        '
        Me.LogList.ItemHeight = 15
        Me.LogList.Location = New System.Drawing.Point(4, 299)
        Me.LogList.Name = "LogList"
        Me.LogList.ScrollAlwaysVisible = True
        Me.LogList.Size = New System.Drawing.Size(67, 64)
        Me.LogList.TabIndex = 50
        Me.LogList.Visible = False
        '
        'EnrollButton
        '
        Me.EnrollButton.Location = New System.Drawing.Point(4, 222)
        Me.EnrollButton.Name = "EnrollButton"
        Me.EnrollButton.Size = New System.Drawing.Size(67, 12)
        Me.EnrollButton.TabIndex = 118
        Me.EnrollButton.Text = "Enroll"
        Me.EnrollButton.Visible = False
        '
        'C1FlexGrid1
        '
        Me.C1FlexGrid1.BackColor = System.Drawing.Color.Transparent
        Me.C1FlexGrid1.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.C1FlexGrid1.ColumnInfo = resources.GetString("C1FlexGrid1.ColumnInfo")
        Me.C1FlexGrid1.DataSource = Me.DetailsAmountsBindingSource
        Me.C1FlexGrid1.Location = New System.Drawing.Point(756, 121)
        Me.C1FlexGrid1.Name = "C1FlexGrid1"
        Me.C1FlexGrid1.Rows.Count = 1
        Me.C1FlexGrid1.Rows.DefaultSize = 20
        Me.C1FlexGrid1.Size = New System.Drawing.Size(337, 448)
        Me.C1FlexGrid1.StyleInfo = resources.GetString("C1FlexGrid1.StyleInfo")
        Me.C1FlexGrid1.TabIndex = 117
        '
        'DetailsAmountsBindingSource
        '
        Me.DetailsAmountsBindingSource.DataMember = "DetailsAmounts"
        Me.DetailsAmountsBindingSource.DataSource = Me.CustomerDataSQLDataSetBindingSource
        '
        'CustomerDataSQLDataSetBindingSource
        '
        Me.CustomerDataSQLDataSetBindingSource.DataSource = Me.CustomerDataSQLDataSet
        Me.CustomerDataSQLDataSetBindingSource.Position = 0
        '
        'CustomerDataSQLDataSet
        '
        Me.CustomerDataSQLDataSet.DataSetName = "CustomerDataSQLDataSet"
        Me.CustomerDataSQLDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtS
        '
        Me.dtS.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtS.Location = New System.Drawing.Point(4, 39)
        Me.dtS.Name = "dtS"
        Me.dtS.Size = New System.Drawing.Size(67, 23)
        Me.dtS.TabIndex = 116
        Me.dtS.Visible = False
        '
        'topToolBar
        '
        Me.topToolBar.AutoSize = False
        Me.topToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.Filter, Me.Seperator1, Me.Seperator2, Me.All})
        Me.topToolBar.Divider = False
        Me.topToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.topToolBar.DropDownArrows = True
        Me.topToolBar.Location = New System.Drawing.Point(4, 121)
        Me.topToolBar.Name = "topToolBar"
        Me.topToolBar.ShowToolTips = True
        Me.topToolBar.Size = New System.Drawing.Size(31, 14)
        Me.topToolBar.TabIndex = 115
        Me.topToolBar.Visible = False
        Me.topToolBar.Wrappable = False
        '
        'Filter
        '
        Me.Filter.ImageIndex = 9
        Me.Filter.Name = "Filter"
        Me.Filter.ToolTipText = " Filter records "
        '
        'Seperator1
        '
        Me.Seperator1.Name = "Seperator1"
        Me.Seperator1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'Seperator2
        '
        Me.Seperator2.Name = "Seperator2"
        Me.Seperator2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'All
        '
        Me.All.ImageIndex = 10
        Me.All.Name = "All"
        Me.All.ToolTipText = " All records "
        '
        'cmbCondition
        '
        Me.cmbCondition.BackColor = System.Drawing.SystemColors.Window
        Me.cmbCondition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCondition.ItemHeight = 15
        Me.cmbCondition.Location = New System.Drawing.Point(4, 48)
        Me.cmbCondition.MaxDropDownItems = 9
        Me.cmbCondition.Name = "cmbCondition"
        Me.cmbCondition.Size = New System.Drawing.Size(31, 23)
        Me.cmbCondition.TabIndex = 113
        Me.cmbCondition.Visible = False
        '
        'cmbSelect
        '
        Me.cmbSelect.BackColor = System.Drawing.SystemColors.Window
        Me.cmbSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelect.ItemHeight = 15
        Me.cmbSelect.Location = New System.Drawing.Point(4, 4)
        Me.cmbSelect.Name = "cmbSelect"
        Me.cmbSelect.Size = New System.Drawing.Size(67, 23)
        Me.cmbSelect.TabIndex = 112
        Me.cmbSelect.Visible = False
        '
        'leftToolBar
        '
        Me.leftToolBar.AutoSize = False
        Me.leftToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.moveFirstButton, Me.movePreviousButton, Me.newButton, Me.deleteButton})
        Me.leftToolBar.Divider = False
        Me.leftToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.leftToolBar.DropDownArrows = True
        Me.leftToolBar.Location = New System.Drawing.Point(4, 112)
        Me.leftToolBar.Name = "leftToolBar"
        Me.leftToolBar.ShowToolTips = True
        Me.leftToolBar.Size = New System.Drawing.Size(31, 5)
        Me.leftToolBar.TabIndex = 111
        Me.leftToolBar.Visible = False
        Me.leftToolBar.Wrappable = False
        '
        'moveFirstButton
        '
        Me.moveFirstButton.ImageIndex = 0
        Me.moveFirstButton.Name = "moveFirstButton"
        Me.moveFirstButton.ToolTipText = " Move to first "
        '
        'movePreviousButton
        '
        Me.movePreviousButton.ImageIndex = 1
        Me.movePreviousButton.Name = "movePreviousButton"
        Me.movePreviousButton.ToolTipText = " Move to previous "
        '
        'newButton
        '
        Me.newButton.ImageIndex = 2
        Me.newButton.Name = "newButton"
        Me.newButton.ToolTipText = " Add New "
        '
        'deleteButton
        '
        Me.deleteButton.ImageIndex = 3
        Me.deleteButton.Name = "deleteButton"
        Me.deleteButton.ToolTipText = " Delete "
        '
        'rightToolBar
        '
        Me.rightToolBar.AutoSize = False
        Me.rightToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.okButton, Me.notOkButton, Me.moveNextButton, Me.moveLastButton})
        Me.rightToolBar.Divider = False
        Me.rightToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.rightToolBar.DropDownArrows = True
        Me.rightToolBar.Location = New System.Drawing.Point(39, 66)
        Me.rightToolBar.Name = "rightToolBar"
        Me.rightToolBar.ShowToolTips = True
        Me.rightToolBar.Size = New System.Drawing.Size(32, 42)
        Me.rightToolBar.TabIndex = 110
        Me.rightToolBar.Visible = False
        Me.rightToolBar.Wrappable = False
        '
        'okButton
        '
        Me.okButton.ImageIndex = 4
        Me.okButton.Name = "okButton"
        Me.okButton.ToolTipText = " End current edit "
        '
        'notOkButton
        '
        Me.notOkButton.ImageIndex = 5
        Me.notOkButton.Name = "notOkButton"
        Me.notOkButton.ToolTipText = " Cancel current edit "
        '
        'moveNextButton
        '
        Me.moveNextButton.ImageIndex = 6
        Me.moveNextButton.Name = "moveNextButton"
        Me.moveNextButton.ToolTipText = " Move to next "
        '
        'moveLastButton
        '
        Me.moveLastButton.ImageIndex = 7
        Me.moveLastButton.Name = "moveLastButton"
        Me.moveLastButton.ToolTipText = " Move to last "
        '
        'txtIDCust
        '
        Me.txtIDCust.BackColor = System.Drawing.SystemColors.Window
        Me.txtIDCust.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIDCust.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIDCust.Location = New System.Drawing.Point(648, 334)
        Me.txtIDCust.Name = "txtIDCust"
        Me.txtIDCust.Size = New System.Drawing.Size(73, 14)
        Me.txtIDCust.TabIndex = 56
        Me.txtIDCust.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblFirstName
        '
        Me.lblFirstName.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstName.Location = New System.Drawing.Point(305, 88)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(139, 20)
        Me.lblFirstName.TabIndex = 60
        Me.lblFirstName.Text = "First Name"
        Me.lblFirstName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBirthDate
        '
        Me.lblBirthDate.BackColor = System.Drawing.Color.Transparent
        Me.lblBirthDate.Location = New System.Drawing.Point(397, 256)
        Me.lblBirthDate.Name = "lblBirthDate"
        Me.lblBirthDate.Size = New System.Drawing.Size(85, 19)
        Me.lblBirthDate.TabIndex = 64
        Me.lblBirthDate.Text = "Birth Date"
        Me.lblBirthDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPhone
        '
        Me.lblPhone.BackColor = System.Drawing.Color.Transparent
        Me.lblPhone.Location = New System.Drawing.Point(420, 316)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(62, 15)
        Me.lblPhone.TabIndex = 66
        Me.lblPhone.Text = "Phone"
        Me.lblPhone.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAddress
        '
        Me.txtAddress.BackColor = System.Drawing.SystemColors.Window
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress.Location = New System.Drawing.Point(337, 166)
        Me.txtAddress.MaxLength = 100
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddress.Size = New System.Drawing.Size(238, 14)
        Me.txtAddress.TabIndex = 4
        '
        'lblAddress
        '
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Location = New System.Drawing.Point(337, 139)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(75, 23)
        Me.lblAddress.TabIndex = 69
        Me.lblAddress.Text = "Address"
        Me.lblAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCity
        '
        Me.txtCity.BackColor = System.Drawing.SystemColors.Window
        Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCity.Location = New System.Drawing.Point(376, 222)
        Me.txtCity.MaxLength = 100
        Me.txtCity.Name = "txtCity"
        Me.txtCity.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCity.Size = New System.Drawing.Size(110, 14)
        Me.txtCity.TabIndex = 6
        '
        'lblCity
        '
        Me.lblCity.BackColor = System.Drawing.Color.Transparent
        Me.lblCity.Location = New System.Drawing.Point(373, 197)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(54, 21)
        Me.lblCity.TabIndex = 70
        Me.lblCity.Text = "City"
        Me.lblCity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtState
        '
        Me.txtState.BackColor = System.Drawing.SystemColors.Window
        Me.txtState.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtState.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtState.Location = New System.Drawing.Point(490, 222)
        Me.txtState.MaxLength = 100
        Me.txtState.Name = "txtState"
        Me.txtState.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtState.Size = New System.Drawing.Size(85, 14)
        Me.txtState.TabIndex = 7
        '
        'lblState
        '
        Me.lblState.BackColor = System.Drawing.Color.Transparent
        Me.lblState.Location = New System.Drawing.Point(490, 199)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(55, 17)
        Me.lblState.TabIndex = 72
        Me.lblState.Text = "State"
        Me.lblState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblZipCode
        '
        Me.lblZipCode.BackColor = System.Drawing.Color.Transparent
        Me.lblZipCode.Location = New System.Drawing.Point(590, 199)
        Me.lblZipCode.Name = "lblZipCode"
        Me.lblZipCode.Size = New System.Drawing.Size(112, 17)
        Me.lblZipCode.TabIndex = 74
        Me.lblZipCode.Text = "Zip Code"
        Me.lblZipCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSocial
        '
        Me.lblSocial.BackColor = System.Drawing.Color.Transparent
        Me.ErrorProvider1.SetIconAlignment(Me.lblSocial, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.lblSocial.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSocial.Location = New System.Drawing.Point(515, 256)
        Me.lblSocial.Name = "lblSocial"
        Me.lblSocial.Size = New System.Drawing.Size(170, 18)
        Me.lblSocial.TabIndex = 76
        Me.lblSocial.Text = "Social Security Number"
        Me.lblSocial.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtGoodStanding
        '
        Me.txtGoodStanding.BackColor = System.Drawing.Color.Transparent
        Me.txtGoodStanding.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGoodStanding.Location = New System.Drawing.Point(708, 486)
        Me.txtGoodStanding.Name = "txtGoodStanding"
        Me.txtGoodStanding.Size = New System.Drawing.Size(13, 21)
        Me.txtGoodStanding.TabIndex = 77
        Me.txtGoodStanding.UseVisualStyleBackColor = False
        '
        'lblGoodStanding
        '
        Me.lblGoodStanding.BackColor = System.Drawing.Color.Transparent
        Me.lblGoodStanding.Location = New System.Drawing.Point(579, 486)
        Me.lblGoodStanding.Name = "lblGoodStanding"
        Me.lblGoodStanding.Size = New System.Drawing.Size(117, 23)
        Me.lblGoodStanding.TabIndex = 78
        Me.lblGoodStanding.Text = "Good Standing"
        Me.lblGoodStanding.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtComments
        '
        Me.txtComments.BackColor = System.Drawing.SystemColors.Window
        Me.txtComments.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtComments.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments.Location = New System.Drawing.Point(457, 513)
        Me.txtComments.MaxLength = 1073741823
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.Size = New System.Drawing.Size(264, 44)
        Me.txtComments.TabIndex = 18
        '
        'lblComments
        '
        Me.lblComments.BackColor = System.Drawing.Color.Transparent
        Me.lblComments.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblComments.Location = New System.Drawing.Point(454, 486)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(112, 23)
        Me.lblComments.TabIndex = 80
        Me.lblComments.Text = "Comments"
        Me.lblComments.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtPicture
        '
        Me.txtPicture.BackColor = System.Drawing.SystemColors.Window
        Me.txtPicture.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPicture.Location = New System.Drawing.Point(39, 453)
        Me.txtPicture.MaxLength = 1073741823
        Me.txtPicture.Multiline = True
        Me.txtPicture.Name = "txtPicture"
        Me.txtPicture.ReadOnly = True
        Me.txtPicture.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPicture.Size = New System.Drawing.Size(32, 29)
        Me.txtPicture.TabIndex = 81
        Me.txtPicture.Visible = False
        '
        'lblPicture
        '
        Me.lblPicture.BackColor = System.Drawing.Color.Transparent
        Me.lblPicture.Location = New System.Drawing.Point(4, 453)
        Me.lblPicture.Name = "lblPicture"
        Me.lblPicture.Size = New System.Drawing.Size(31, 29)
        Me.lblPicture.TabIndex = 82
        Me.lblPicture.Text = "Picture"
        Me.lblPicture.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblPicture.Visible = False
        '
        'txtStateID
        '
        Me.txtStateID.BackColor = System.Drawing.SystemColors.Window
        Me.txtStateID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStateID.Location = New System.Drawing.Point(39, 486)
        Me.txtStateID.MaxLength = 100
        Me.txtStateID.Multiline = True
        Me.txtStateID.Name = "txtStateID"
        Me.txtStateID.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStateID.Size = New System.Drawing.Size(32, 23)
        Me.txtStateID.TabIndex = 83
        Me.txtStateID.Visible = False
        '
        'lblStateID
        '
        Me.lblStateID.BackColor = System.Drawing.Color.Transparent
        Me.lblStateID.Location = New System.Drawing.Point(4, 486)
        Me.lblStateID.Name = "lblStateID"
        Me.lblStateID.Size = New System.Drawing.Size(31, 23)
        Me.lblStateID.TabIndex = 84
        Me.lblStateID.Text = "State I D"
        Me.lblStateID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblStateID.Visible = False
        '
        'txtFingerID
        '
        Me.txtFingerID.BackColor = System.Drawing.SystemColors.Window
        Me.txtFingerID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFingerID.Location = New System.Drawing.Point(39, 513)
        Me.txtFingerID.MaxLength = 240
        Me.txtFingerID.Multiline = True
        Me.txtFingerID.Name = "txtFingerID"
        Me.txtFingerID.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFingerID.Size = New System.Drawing.Size(32, 19)
        Me.txtFingerID.TabIndex = 85
        Me.txtFingerID.Visible = False
        '
        'lblFingerID
        '
        Me.lblFingerID.BackColor = System.Drawing.Color.Transparent
        Me.lblFingerID.Location = New System.Drawing.Point(4, 513)
        Me.lblFingerID.Name = "lblFingerID"
        Me.lblFingerID.Size = New System.Drawing.Size(31, 19)
        Me.lblFingerID.TabIndex = 86
        Me.lblFingerID.Text = "Finger I D"
        Me.lblFingerID.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblFingerID.Visible = False
        '
        'txtTypeofIdentification
        '
        Me.txtTypeofIdentification.BackColor = System.Drawing.SystemColors.Window
        Me.txtTypeofIdentification.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTypeofIdentification.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTypeofIdentification.Location = New System.Drawing.Point(439, 398)
        Me.txtTypeofIdentification.MaxLength = 100
        Me.txtTypeofIdentification.Name = "txtTypeofIdentification"
        Me.txtTypeofIdentification.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTypeofIdentification.Size = New System.Drawing.Size(75, 14)
        Me.txtTypeofIdentification.TabIndex = 12
        '
        'lblTypeofIdentification
        '
        Me.lblTypeofIdentification.BackColor = System.Drawing.Color.Transparent
        Me.lblTypeofIdentification.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTypeofIdentification.Location = New System.Drawing.Point(439, 376)
        Me.lblTypeofIdentification.Name = "lblTypeofIdentification"
        Me.lblTypeofIdentification.Size = New System.Drawing.Size(106, 14)
        Me.lblTypeofIdentification.TabIndex = 88
        Me.lblTypeofIdentification.Text = "Type of I.D."
        Me.lblTypeofIdentification.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtIdentificationNumber
        '
        Me.txtIdentificationNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtIdentificationNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIdentificationNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIdentificationNumber.Location = New System.Drawing.Point(518, 398)
        Me.txtIdentificationNumber.MaxLength = 100
        Me.txtIdentificationNumber.Name = "txtIdentificationNumber"
        Me.txtIdentificationNumber.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIdentificationNumber.Size = New System.Drawing.Size(103, 14)
        Me.txtIdentificationNumber.TabIndex = 13
        '
        'txtTransactionAmount
        '
        Me.txtTransactionAmount.BackColor = System.Drawing.SystemColors.Window
        Me.txtTransactionAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransactionAmount.Location = New System.Drawing.Point(39, 536)
        Me.txtTransactionAmount.Name = "txtTransactionAmount"
        Me.txtTransactionAmount.Size = New System.Drawing.Size(32, 21)
        Me.txtTransactionAmount.TabIndex = 91
        Me.txtTransactionAmount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTransactionAmount.Visible = False
        '
        'lblTransactionAmount
        '
        Me.lblTransactionAmount.BackColor = System.Drawing.Color.Transparent
        Me.lblTransactionAmount.Location = New System.Drawing.Point(4, 536)
        Me.lblTransactionAmount.Name = "lblTransactionAmount"
        Me.lblTransactionAmount.Size = New System.Drawing.Size(31, 21)
        Me.lblTransactionAmount.TabIndex = 92
        Me.lblTransactionAmount.Text = "Transaction Amount"
        Me.lblTransactionAmount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTransactionAmount.Visible = False
        '
        'txtSuiteNumber
        '
        Me.txtSuiteNumber.BackColor = System.Drawing.SystemColors.Window
        Me.txtSuiteNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSuiteNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSuiteNumber.Location = New System.Drawing.Point(579, 166)
        Me.txtSuiteNumber.MaxLength = 100
        Me.txtSuiteNumber.Name = "txtSuiteNumber"
        Me.txtSuiteNumber.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSuiteNumber.Size = New System.Drawing.Size(96, 14)
        Me.txtSuiteNumber.TabIndex = 5
        '
        'lblSuiteNumber
        '
        Me.lblSuiteNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblSuiteNumber.Location = New System.Drawing.Point(590, 139)
        Me.lblSuiteNumber.Name = "lblSuiteNumber"
        Me.lblSuiteNumber.Size = New System.Drawing.Size(142, 23)
        Me.lblSuiteNumber.TabIndex = 96
        Me.lblSuiteNumber.Text = "Suite Number"
        Me.lblSuiteNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtClass
        '
        Me.txtClass.BackColor = System.Drawing.SystemColors.Window
        Me.txtClass.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtClass.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorProvider1.SetIconAlignment(Me.txtClass, System.Windows.Forms.ErrorIconAlignment.TopLeft)
        Me.txtClass.Location = New System.Drawing.Point(625, 398)
        Me.txtClass.MaxLength = 100
        Me.txtClass.Name = "txtClass"
        Me.txtClass.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtClass.Size = New System.Drawing.Size(96, 14)
        Me.txtClass.TabIndex = 14
        '
        'txtSex
        '
        Me.txtSex.BackColor = System.Drawing.SystemColors.Window
        Me.txtSex.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSex.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSex.Location = New System.Drawing.Point(439, 453)
        Me.txtSex.MaxLength = 100
        Me.txtSex.Name = "txtSex"
        Me.txtSex.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSex.Size = New System.Drawing.Size(75, 14)
        Me.txtSex.TabIndex = 15
        '
        'lblSex
        '
        Me.lblSex.BackColor = System.Drawing.Color.Transparent
        Me.lblSex.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSex.Location = New System.Drawing.Point(454, 432)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(63, 18)
        Me.lblSex.TabIndex = 100
        Me.lblSex.Text = "Sex"
        Me.lblSex.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeight
        '
        Me.lblHeight.BackColor = System.Drawing.Color.Transparent
        Me.lblHeight.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeight.Location = New System.Drawing.Point(530, 432)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.Size = New System.Drawing.Size(73, 18)
        Me.lblHeight.TabIndex = 102
        Me.lblHeight.Text = "Height"
        Me.lblHeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWeight
        '
        Me.txtWeight.BackColor = System.Drawing.SystemColors.Window
        Me.txtWeight.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWeight.Location = New System.Drawing.Point(648, 453)
        Me.txtWeight.MaxLength = 100
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtWeight.Size = New System.Drawing.Size(48, 14)
        Me.txtWeight.TabIndex = 17
        '
        'lblWeight
        '
        Me.lblWeight.BackColor = System.Drawing.Color.Transparent
        Me.lblWeight.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWeight.Location = New System.Drawing.Point(645, 432)
        Me.lblWeight.Name = "lblWeight"
        Me.lblWeight.Size = New System.Drawing.Size(72, 18)
        Me.lblWeight.TabIndex = 105
        Me.lblWeight.Text = "Weight"

    End Sub
End Class
