Partial Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    'Requires the Microsoft Windows Forms Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        '
        'C1DockingTabPage6
        '
        Me.C1DockingTabPage6.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage6.TabIndex = 5
        Me.C1DockingTabPage6.TabStop = False
        Me.C1DockingTabPage6.TabVisible = False
        Me.C1DockingTabPage6.Text = "Help"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1185, 606)
        Me.WebBrowser1.TabIndex = 0
        '
        'C1DockingTabPage7
        '
        Me.C1DockingTabPage7.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DockingTabPage7.Controls.Add(Me.C1InputPanel1)
        Me.C1DockingTabPage7.Controls.Add(Me.Label2)
        Me.C1DockingTabPage7.Controls.Add(Me.C1PictureBox28)
        Me.C1DockingTabPage7.Controls.Add(Me.C1PictureBox29)
        Me.C1DockingTabPage7.Controls.Add(Me.C1PictureBox30)
        Me.C1DockingTabPage7.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage7.Name = "C1DockingTabPage7"
        Me.C1DockingTabPage7.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage7.TabIndex = 6
        Me.C1DockingTabPage7.TabStop = False
        Me.C1DockingTabPage7.TabVisible = False
        Me.C1DockingTabPage7.Text = "Location"
        '
        'C1InputPanel1
        '
        Me.C1InputPanel1.DataSource = Me.LocationInfoBindingSource
        Me.C1InputPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel1.Items.Add(Me.hdrLocationInfo)
        Me.C1InputPanel1.Items.Add(Me.navLocationInfo)
        Me.C1InputPanel1.Items.Add(Me.cmdLocAdd)
        Me.C1InputPanel1.Items.Add(Me.sepLine)
        Me.C1InputPanel1.Items.Add(Me.lblID)
        Me.C1InputPanel1.Items.Add(Me.numID)
        Me.C1InputPanel1.Items.Add(Me.lblCompanyName)
        Me.C1InputPanel1.Items.Add(Me.txtCompanyName)
        Me.C1InputPanel1.Items.Add(Me.lblAddress1)
        Me.C1InputPanel1.Items.Add(Me.txtAddress1)
        Me.C1InputPanel1.Items.Add(Me.lblCity1)
        Me.C1InputPanel1.Items.Add(Me.txtCity1)
        Me.C1InputPanel1.Items.Add(Me.lblState1)
        Me.C1InputPanel1.Items.Add(Me.txtState1)
        Me.C1InputPanel1.Items.Add(Me.lblZipCode1)
        Me.C1InputPanel1.Items.Add(Me.txtZipCode1)
        Me.C1InputPanel1.Items.Add(Me.lblPayTo)
        Me.C1InputPanel1.Items.Add(Me.txtPayTo)
        Me.C1InputPanel1.Items.Add(Me.lblBankName)
        Me.C1InputPanel1.Items.Add(Me.txtBankName)
        Me.C1InputPanel1.Items.Add(Me.lblAccountNumber)
        Me.C1InputPanel1.Items.Add(Me.txtAccountNumber)
        Me.C1InputPanel1.Items.Add(Me.lblDeposit)
        Me.C1InputPanel1.Items.Add(Me.txtDeposit)
        Me.C1InputPanel1.Items.Add(Me.lblLocationName)
        Me.C1InputPanel1.Items.Add(Me.txtLocationName)
        Me.C1InputPanel1.Items.Add(Me.lblLocationNameTwo)
        Me.C1InputPanel1.Items.Add(Me.txtLocationNameTwo)
        Me.C1InputPanel1.Items.Add(Me.lblRoutingNumber)
        Me.C1InputPanel1.Items.Add(Me.txtRoutingNumber)
        Me.C1InputPanel1.Location = New System.Drawing.Point(98, 13)
        Me.C1InputPanel1.Name = "C1InputPanel1"
        Me.C1InputPanel1.Size = New System.Drawing.Size(969, 593)
        Me.C1InputPanel1.TabIndex = 129
        '
        'LocationInfoBindingSource
        '
        Me.LocationInfoBindingSource.DataMember = "LocationInfo"
        Me.LocationInfoBindingSource.DataSource = Me.CustomerDataSQLDataSetBindingSource
        '
        'hdrLocationInfo
        '
        Me.hdrLocationInfo.Name = "hdrLocationInfo"
        Me.hdrLocationInfo.Text = "&LocationInfo"
        '
        'navLocationInfo
        '
        Me.navLocationInfo.AddNewImage = CType(resources.GetObject("navLocationInfo.AddNewImage"), System.Drawing.Image)
        Me.navLocationInfo.AddNewToolTip = "Add New"
        Me.navLocationInfo.ApplyImage = CType(resources.GetObject("navLocationInfo.ApplyImage"), System.Drawing.Image)
        Me.navLocationInfo.ApplyToolTip = "Apply Changes"
        Me.navLocationInfo.Break = C1.Win.C1InputPanel.BreakType.None
        Me.navLocationInfo.CancelImage = CType(resources.GetObject("navLocationInfo.CancelImage"), System.Drawing.Image)
        Me.navLocationInfo.CancelToolTip = "Cancel Changes"
        Me.navLocationInfo.DataSource = Me.LocationInfoBindingSource
        Me.navLocationInfo.DeleteImage = CType(resources.GetObject("navLocationInfo.DeleteImage"), System.Drawing.Image)
        Me.navLocationInfo.DeleteToolTip = "Delete"
        Me.navLocationInfo.MoveFirstImage = CType(resources.GetObject("navLocationInfo.MoveFirstImage"), System.Drawing.Image)
        Me.navLocationInfo.MoveFirstToolTip = "Move First"
        Me.navLocationInfo.MoveLastImage = CType(resources.GetObject("navLocationInfo.MoveLastImage"), System.Drawing.Image)
        Me.navLocationInfo.MoveLastToolTip = "Move Last"
        Me.navLocationInfo.MoveNextImage = CType(resources.GetObject("navLocationInfo.MoveNextImage"), System.Drawing.Image)
        Me.navLocationInfo.MoveNextToolTip = "Move Next"
        Me.navLocationInfo.MovePreviousImage = CType(resources.GetObject("navLocationInfo.MovePreviousImage"), System.Drawing.Image)
        Me.navLocationInfo.MovePreviousToolTip = "Move Previous"
        Me.navLocationInfo.Name = "navLocationInfo"
        Me.navLocationInfo.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        '
        'cmdLocAdd
        '
        Me.cmdLocAdd.Image = CType(resources.GetObject("cmdLocAdd.Image"), System.Drawing.Image)
        Me.cmdLocAdd.Name = "cmdLocAdd"
        Me.cmdLocAdd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.cmdLocAdd.Text = "Update"
        '
        'sepLine
        '
        Me.sepLine.Height = 11
        Me.sepLine.Name = "sepLine"
        Me.sepLine.Width = 350
        '
        'lblID
        '
        Me.lblID.Name = "lblID"
        Me.lblID.Text = "&ID:"
        Me.lblID.Width = 102
        '
        'numID
        '
        Me.numID.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "ID", True))
        Me.numID.Format = "0"
        Me.numID.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numID.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numID.Name = "numID"
        Me.numID.ReadOnly = True
        '
        'lblCompanyName
        '
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Text = "&Company Name:"
        Me.lblCompanyName.Width = 102
        '
        'txtCompanyName
        '
        Me.txtCompanyName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "CompanyName", True))
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Width = 200
        '
        'lblAddress1
        '
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Text = "&Address:"
        Me.lblAddress1.Width = 102
        '
        'txtAddress1
        '
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Address", True))
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Width = 200
        '
        'lblCity1
        '
        Me.lblCity1.Name = "lblCity1"
        Me.lblCity1.Text = "Ci&ty:"
        Me.lblCity1.Width = 102
        '
        'txtCity1
        '
        Me.txtCity1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "City", True))
        Me.txtCity1.Name = "txtCity1"
        Me.txtCity1.Width = 200
        '
        'lblState1
        '
        Me.lblState1.Name = "lblState1"
        Me.lblState1.Text = "&State:"
        Me.lblState1.Width = 102
        '
        'txtState1
        '
        Me.txtState1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "State", True))
        Me.txtState1.Name = "txtState1"
        Me.txtState1.Width = 200
        '
        'lblZipCode1
        '
        Me.lblZipCode1.Name = "lblZipCode1"
        Me.lblZipCode1.Text = "&Zip Code:"
        Me.lblZipCode1.Width = 102
        '
        'txtZipCode1
        '
        Me.txtZipCode1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "ZipCode", True))
        Me.txtZipCode1.Name = "txtZipCode1"
        Me.txtZipCode1.Width = 200
        '
        'lblPayTo
        '
        Me.lblPayTo.Name = "lblPayTo"
        Me.lblPayTo.Text = "&Pay To:"
        Me.lblPayTo.Width = 102
        '
        'txtPayTo
        '
        Me.txtPayTo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "PayTo", True))
        Me.txtPayTo.Name = "txtPayTo"
        Me.txtPayTo.Width = 200
        '
        'lblBankName
        '
        Me.lblBankName.Name = "lblBankName"
        Me.lblBankName.Text = "&Bank Name:"
        Me.lblBankName.Width = 102
        '
        'txtBankName
        '
        Me.txtBankName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "BankName", True))
        Me.txtBankName.Name = "txtBankName"
        Me.txtBankName.Width = 200
        '
        'lblAccountNumber
        '
        Me.lblAccountNumber.Name = "lblAccountNumber"
        Me.lblAccountNumber.Text = "Account &Number:"
        Me.lblAccountNumber.Width = 102
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "AccountNumber", True))
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Width = 200
        '
        'lblDeposit
        '
        Me.lblDeposit.Name = "lblDeposit"
        Me.lblDeposit.Text = "&Deposit:"
        Me.lblDeposit.Width = 102
        '
        'txtDeposit
        '
        Me.txtDeposit.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "Deposit", True))
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.Width = 200
        '
        'lblLocationName
        '
        Me.lblLocationName.Name = "lblLocationName"
        Me.lblLocationName.Text = "L&ocation Name:"
        Me.lblLocationName.Width = 102
        '
        'txtLocationName
        '
        Me.txtLocationName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "LocationName", True))
        Me.txtLocationName.Name = "txtLocationName"
        Me.txtLocationName.Width = 200
        '
        'lblLocationNameTwo
        '
        Me.lblLocationNameTwo.Name = "lblLocationNameTwo"
        Me.lblLocationNameTwo.Text = "Location Na&me Two:"
        Me.lblLocationNameTwo.Width = 102
        '
        'txtLocationNameTwo
        '
        Me.txtLocationNameTwo.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "LocationNameTwo", True))
        Me.txtLocationNameTwo.Name = "txtLocationNameTwo"
        Me.txtLocationNameTwo.Width = 200
        '
        'lblRoutingNumber
        '
        Me.lblRoutingNumber.Name = "lblRoutingNumber"
        Me.lblRoutingNumber.Text = "&Routing Number:"
        Me.lblRoutingNumber.Width = 102
        '
        'txtRoutingNumber
        '
        Me.txtRoutingNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.LocationInfoBindingSource, "RoutingNumber", True))
        Me.txtRoutingNumber.Name = "txtRoutingNumber"
        Me.txtRoutingNumber.Width = 200
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(104, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(302, 33)
        Me.Label2.TabIndex = 128
        Me.Label2.Text = "LOCATION INFORMATION"
        '
        'C1PictureBox28
        '
        Me.C1PictureBox28.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox28.BackgroundImage = CType(resources.GetObject("C1PictureBox28.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox28.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox28.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox28.Name = "C1PictureBox28"
        Me.C1PictureBox28.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox28.TabIndex = 9
        Me.C1PictureBox28.TabStop = False
        '
        'C1PictureBox29
        '
        Me.C1PictureBox29.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox29.BackgroundImage = CType(resources.GetObject("C1PictureBox29.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox29.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox29.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox29.Name = "C1PictureBox29"
        Me.C1PictureBox29.Size = New System.Drawing.Size(118, 606)
        Me.C1PictureBox29.TabIndex = 8
        Me.C1PictureBox29.TabStop = False
        '
        'C1PictureBox30
        '
        Me.C1PictureBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox30.BackgroundImage = CType(resources.GetObject("C1PictureBox30.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox30.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox30.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox30.Name = "C1PictureBox30"
        Me.C1PictureBox30.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox30.TabIndex = 6
        Me.C1PictureBox30.TabStop = False
        '
        'C1DockingTabPage8
        '
        Me.C1DockingTabPage8.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DockingTabPage8.Controls.Add(Me.C1InputPanel2)
        Me.C1DockingTabPage8.Controls.Add(Me.C1PictureBox31)
        Me.C1DockingTabPage8.Controls.Add(Me.C1PictureBox32)
        Me.C1DockingTabPage8.Controls.Add(Me.C1PictureBox33)
        Me.C1DockingTabPage8.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage8.Name = "C1DockingTabPage8"
        Me.C1DockingTabPage8.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage8.TabIndex = 7
        Me.C1DockingTabPage8.TabStop = False
        Me.C1DockingTabPage8.TabVisible = False
        Me.C1DockingTabPage8.Text = "Check Casher"
        '
        'C1InputPanel2
        '
        Me.C1InputPanel2.DataSource = Me.CheckCasherBindingSource
        Me.C1InputPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel2.Items.Add(Me.hdrCheck_Casher)
        Me.C1InputPanel2.Items.Add(Me.navCheck_Casher)
        Me.C1InputPanel2.Items.Add(Me.cmdcasheradd)
        Me.C1InputPanel2.Items.Add(Me.sepLine1)
        Me.C1InputPanel2.Items.Add(Me.lblID1)
        Me.C1InputPanel2.Items.Add(Me.numID1)
        Me.C1InputPanel2.Items.Add(Me.lblRecordType)
        Me.C1InputPanel2.Items.Add(Me.txtRecordType)
        Me.C1InputPanel2.Items.Add(Me.lblFEIN)
        Me.C1InputPanel2.Items.Add(Me.txtFEIN)
        Me.C1InputPanel2.Items.Add(Me.lblSEIN)
        Me.C1InputPanel2.Items.Add(Me.txtSEIN)
        Me.C1InputPanel2.Items.Add(Me.lblPermitNumber)
        Me.C1InputPanel2.Items.Add(Me.txtPermitNumber)
        Me.C1InputPanel2.Items.Add(Me.lblTypeofBusiness)
        Me.C1InputPanel2.Items.Add(Me.txtTypeofBusiness)
        Me.C1InputPanel2.Items.Add(Me.lblStreetAddress)
        Me.C1InputPanel2.Items.Add(Me.txtStreetAddress)
        Me.C1InputPanel2.Items.Add(Me.lblSuiteNumber1)
        Me.C1InputPanel2.Items.Add(Me.txtSuiteNumber1)
        Me.C1InputPanel2.Items.Add(Me.lblCity2)
        Me.C1InputPanel2.Items.Add(Me.txtCity2)
        Me.C1InputPanel2.Items.Add(Me.lblState2)
        Me.C1InputPanel2.Items.Add(Me.txtState2)
        Me.C1InputPanel2.Items.Add(Me.lblZipCode2)
        Me.C1InputPanel2.Items.Add(Me.txtZipCode2)
        Me.C1InputPanel2.Items.Add(Me.lblPhoneNumber)
        Me.C1InputPanel2.Items.Add(Me.txtPhoneNumber)
        Me.C1InputPanel2.Items.Add(Me.lblTrans_Name)
        Me.C1InputPanel2.Items.Add(Me.txtTrans_Name)
        Me.C1InputPanel2.Items.Add(Me.lblCompanyName1)
        Me.C1InputPanel2.Items.Add(Me.txtCompanyName1)
        Me.C1InputPanel2.Items.Add(Me.lblLastName1)
        Me.C1InputPanel2.Items.Add(Me.txtLastName1)
        Me.C1InputPanel2.Items.Add(Me.lblFirstName1)
        Me.C1InputPanel2.Items.Add(Me.txtFirstName1)
        Me.C1InputPanel2.Items.Add(Me.lblextension)
        Me.C1InputPanel2.Items.Add(Me.txtextension)
        Me.C1InputPanel2.Items.Add(Me.lblsequence)
        Me.C1InputPanel2.Items.Add(Me.txtsequence)
        Me.C1InputPanel2.Location = New System.Drawing.Point(98, 13)
        Me.C1InputPanel2.Name = "C1InputPanel2"
        Me.C1InputPanel2.Size = New System.Drawing.Size(969, 593)
        Me.C1InputPanel2.TabIndex = 10
        '
        'CheckCasherBindingSource
        '
        Me.CheckCasherBindingSource.DataMember = "Check_Casher"
        Me.CheckCasherBindingSource.DataSource = Me.CustomerDataSQLDataSetBindingSource
        '
        'hdrCheck_Casher
        '
        Me.hdrCheck_Casher.Name = "hdrCheck_Casher"
        Me.hdrCheck_Casher.Text = "C&heck_Casher"
        '
        'navCheck_Casher
        '
        Me.navCheck_Casher.AddNewImage = CType(resources.GetObject("navCheck_Casher.AddNewImage"), System.Drawing.Image)
        Me.navCheck_Casher.AddNewToolTip = "Add New"
        Me.navCheck_Casher.ApplyImage = CType(resources.GetObject("navCheck_Casher.ApplyImage"), System.Drawing.Image)
        Me.navCheck_Casher.ApplyToolTip = "Apply Changes"
        Me.navCheck_Casher.Break = C1.Win.C1InputPanel.BreakType.None
        Me.navCheck_Casher.CancelImage = CType(resources.GetObject("navCheck_Casher.CancelImage"), System.Drawing.Image)
        Me.navCheck_Casher.CancelToolTip = "Cancel Changes"
        Me.navCheck_Casher.DataSource = Me.CheckCasherBindingSource
        Me.navCheck_Casher.DeleteImage = CType(resources.GetObject("navCheck_Casher.DeleteImage"), System.Drawing.Image)
        Me.navCheck_Casher.DeleteToolTip = "Delete"
        Me.navCheck_Casher.MoveFirstImage = CType(resources.GetObject("navCheck_Casher.MoveFirstImage"), System.Drawing.Image)
        Me.navCheck_Casher.MoveFirstToolTip = "Move First"
        Me.navCheck_Casher.MoveLastImage = CType(resources.GetObject("navCheck_Casher.MoveLastImage"), System.Drawing.Image)
        Me.navCheck_Casher.MoveLastToolTip = "Move Last"
        Me.navCheck_Casher.MoveNextImage = CType(resources.GetObject("navCheck_Casher.MoveNextImage"), System.Drawing.Image)
        Me.navCheck_Casher.MoveNextToolTip = "Move Next"
        Me.navCheck_Casher.MovePreviousImage = CType(resources.GetObject("navCheck_Casher.MovePreviousImage"), System.Drawing.Image)
        Me.navCheck_Casher.MovePreviousToolTip = "Move Previous"
        Me.navCheck_Casher.Name = "navCheck_Casher"
        Me.navCheck_Casher.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        '
        'cmdcasheradd
        '
        Me.cmdcasheradd.Image = CType(resources.GetObject("cmdcasheradd.Image"), System.Drawing.Image)
        Me.cmdcasheradd.Name = "cmdcasheradd"
        Me.cmdcasheradd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.cmdcasheradd.Text = "Update"
        '
        'sepLine1
        '
        Me.sepLine1.Height = 11
        Me.sepLine1.Name = "sepLine1"
        Me.sepLine1.Width = 350
        '
        'lblID1
        '
        Me.lblID1.Name = "lblID1"
        Me.lblID1.Text = "ID:"
        Me.lblID1.Width = 87
        '
        'numID1
        '
        Me.numID1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "ID", True))
        Me.numID1.Format = "0"
        Me.numID1.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numID1.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numID1.Name = "numID1"
        Me.numID1.ReadOnly = True
        '
        'lblRecordType
        '
        Me.lblRecordType.Name = "lblRecordType"
        Me.lblRecordType.Text = "R&ecord Type:"
        Me.lblRecordType.Width = 87
        '
        'txtRecordType
        '
        Me.txtRecordType.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "RecordType", True))
        Me.txtRecordType.Name = "txtRecordType"
        Me.txtRecordType.Width = 200
        '
        'lblFEIN
        '
        Me.lblFEIN.Name = "lblFEIN"
        Me.lblFEIN.Text = "&FEIN:"
        Me.lblFEIN.Width = 87
        '
        'txtFEIN
        '
        Me.txtFEIN.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "FEIN", True))
        Me.txtFEIN.Name = "txtFEIN"
        Me.txtFEIN.Width = 200
        '
        'lblSEIN
        '
        Me.lblSEIN.Name = "lblSEIN"
        Me.lblSEIN.Text = "SEIN:"
        Me.lblSEIN.Width = 87
        '
        'txtSEIN
        '
        Me.txtSEIN.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "SEIN", True))
        Me.txtSEIN.Name = "txtSEIN"
        Me.txtSEIN.Width = 200
        '
        'lblPermitNumber
        '
        Me.lblPermitNumber.Name = "lblPermitNumber"
        Me.lblPermitNumber.Text = "Permit N&umber:"
        Me.lblPermitNumber.Width = 87
        '
        'txtPermitNumber
        '
        Me.txtPermitNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "PermitNumber", True))
        Me.txtPermitNumber.Name = "txtPermitNumber"
        Me.txtPermitNumber.Width = 200
        '
        'lblTypeofBusiness
        '
        Me.lblTypeofBusiness.Name = "lblTypeofBusiness"
        Me.lblTypeofBusiness.Text = "T&ypeof Business:"
        Me.lblTypeofBusiness.Width = 87
        '
        'txtTypeofBusiness
        '
        Me.txtTypeofBusiness.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "TypeofBusiness", True))
        Me.txtTypeofBusiness.Name = "txtTypeofBusiness"
        Me.txtTypeofBusiness.Width = 200
        '
        'lblStreetAddress
        '
        Me.lblStreetAddress.Name = "lblStreetAddress"
        Me.lblStreetAddress.Text = "Street Address:"
        Me.lblStreetAddress.Width = 87
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "StreetAddress", True))
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Width = 200
        '
        'lblSuiteNumber1
        '
        Me.lblSuiteNumber1.Name = "lblSuiteNumber1"
        Me.lblSuiteNumber1.Text = "Suite Number:"
        Me.lblSuiteNumber1.Width = 87
        '
        'txtSuiteNumber1
        '
        Me.txtSuiteNumber1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "SuiteNumber", True))
        Me.txtSuiteNumber1.Name = "txtSuiteNumber1"
        Me.txtSuiteNumber1.Width = 200
        '
        'lblCity2
        '
        Me.lblCity2.Name = "lblCity2"
        Me.lblCity2.Text = "City:"
        Me.lblCity2.Width = 87
        '
        'txtCity2
        '
        Me.txtCity2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "City", True))
        Me.txtCity2.Name = "txtCity2"
        Me.txtCity2.Width = 200
        '
        'lblState2
        '
        Me.lblState2.Name = "lblState2"
        Me.lblState2.Text = "State:"
        Me.lblState2.Width = 87
        '
        'txtState2
        '
        Me.txtState2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "State", True))
        Me.txtState2.Name = "txtState2"
        Me.txtState2.Width = 200
        '
        'lblZipCode2
        '
        Me.lblZipCode2.Name = "lblZipCode2"
        Me.lblZipCode2.Text = "Zip Code:"
        Me.lblZipCode2.Width = 87
        '
        'txtZipCode2
        '
        Me.txtZipCode2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "ZipCode", True))
        Me.txtZipCode2.Name = "txtZipCode2"
        Me.txtZipCode2.Width = 200
        '
        'lblPhoneNumber
        '
        Me.lblPhoneNumber.Name = "lblPhoneNumber"
        Me.lblPhoneNumber.Text = "Phone Number:"
        Me.lblPhoneNumber.Width = 87
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "PhoneNumber", True))
        Me.txtPhoneNumber.Name = "txtPhoneNumber"
        Me.txtPhoneNumber.Width = 200
        '
        'lblTrans_Name
        '
        Me.lblTrans_Name.Name = "lblTrans_Name"
        Me.lblTrans_Name.Text = "Trans Name:"
        Me.lblTrans_Name.Width = 87
        '
        'txtTrans_Name
        '
        Me.txtTrans_Name.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "Trans_Name", True))
        Me.txtTrans_Name.Name = "txtTrans_Name"
        Me.txtTrans_Name.Width = 200
        '
        'lblCompanyName1
        '
        Me.lblCompanyName1.Name = "lblCompanyName1"
        Me.lblCompanyName1.Text = "Company Name:"
        Me.lblCompanyName1.Width = 87
        '
        'txtCompanyName1
        '
        Me.txtCompanyName1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "CompanyName", True))
        Me.txtCompanyName1.Name = "txtCompanyName1"
        Me.txtCompanyName1.Width = 200
        '
        'lblLastName1
        '
        Me.lblLastName1.Name = "lblLastName1"
        Me.lblLastName1.Text = "Last Name:"
        Me.lblLastName1.Width = 87
        '
        'txtLastName1
        '
        Me.txtLastName1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "LastName", True))
        Me.txtLastName1.Name = "txtLastName1"
        Me.txtLastName1.Width = 200
        '
        'lblFirstName1
        '
        Me.lblFirstName1.Name = "lblFirstName1"
        Me.lblFirstName1.Text = "First Name:"
        Me.lblFirstName1.Width = 87
        '
        'txtFirstName1
        '
        Me.txtFirstName1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "FirstName", True))
        Me.txtFirstName1.Name = "txtFirstName1"
        Me.txtFirstName1.Width = 200
        '
        'lblextension
        '
        Me.lblextension.Name = "lblextension"
        Me.lblextension.Text = "e&xtension:"
        Me.lblextension.Width = 87
        '
        'txtextension
        '
        Me.txtextension.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "extension", True))
        Me.txtextension.Name = "txtextension"
        Me.txtextension.Width = 200
        '
        'lblsequence
        '
        Me.lblsequence.Name = "lblsequence"
        Me.lblsequence.Text = "se&quence:"
        Me.lblsequence.Width = 87
        '
        'txtsequence
        '
        Me.txtsequence.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.CheckCasherBindingSource, "sequence", True))
        Me.txtsequence.Name = "txtsequence"
        Me.txtsequence.Width = 200
        '
        'C1PictureBox31
        '
        Me.C1PictureBox31.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox31.BackgroundImage = CType(resources.GetObject("C1PictureBox31.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox31.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox31.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox31.Name = "C1PictureBox31"
        Me.C1PictureBox31.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox31.TabIndex = 9
        Me.C1PictureBox31.TabStop = False
        '
        'C1PictureBox32
        '
        Me.C1PictureBox32.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox32.BackgroundImage = CType(resources.GetObject("C1PictureBox32.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox32.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox32.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox32.Name = "C1PictureBox32"
        Me.C1PictureBox32.Size = New System.Drawing.Size(118, 606)
        Me.C1PictureBox32.TabIndex = 8
        Me.C1PictureBox32.TabStop = False
        '
        'C1PictureBox33
        '
        Me.C1PictureBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox33.BackgroundImage = CType(resources.GetObject("C1PictureBox33.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox33.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox33.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox33.Name = "C1PictureBox33"
        Me.C1PictureBox33.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox33.TabIndex = 6
        Me.C1PictureBox33.TabStop = False
        '
        'C1DockingTabPage9
        '
        Me.C1DockingTabPage9.BackColor = System.Drawing.Color.Gainsboro
        Me.C1DockingTabPage9.Controls.Add(Me.C1InputPanel3)
        Me.C1DockingTabPage9.Controls.Add(Me.C1PictureBox34)
        Me.C1DockingTabPage9.Controls.Add(Me.C1PictureBox35)
        Me.C1DockingTabPage9.Controls.Add(Me.C1PictureBox36)
        Me.C1DockingTabPage9.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage9.Name = "C1DockingTabPage9"
        Me.C1DockingTabPage9.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage9.TabIndex = 8
        Me.C1DockingTabPage9.TabStop = False
        Me.C1DockingTabPage9.TabVisible = False
        Me.C1DockingTabPage9.Text = "Transmitter"
        '
        'C1InputPanel3
        '
        Me.C1InputPanel3.DataSource = Me.TransmitterBindingSource
        Me.C1InputPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1InputPanel3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.C1InputPanel3.Items.Add(Me.hdrTransmitter)
        Me.C1InputPanel3.Items.Add(Me.navTransmitter)
        Me.C1InputPanel3.Items.Add(Me.cmdtransadd)
        Me.C1InputPanel3.Items.Add(Me.sepLine2)
        Me.C1InputPanel3.Items.Add(Me.lblID2)
        Me.C1InputPanel3.Items.Add(Me.numID2)
        Me.C1InputPanel3.Items.Add(Me.lblRecordType1)
        Me.C1InputPanel3.Items.Add(Me.txtRecordType1)
        Me.C1InputPanel3.Items.Add(Me.lblFEIN1)
        Me.C1InputPanel3.Items.Add(Me.txtFEIN1)
        Me.C1InputPanel3.Items.Add(Me.lblTransmitterName)
        Me.C1InputPanel3.Items.Add(Me.txtTransmitterName)
        Me.C1InputPanel3.Items.Add(Me.lblTransmitterName2)
        Me.C1InputPanel3.Items.Add(Me.txtTransmitterName2)
        Me.C1InputPanel3.Items.Add(Me.lblCompanyName2)
        Me.C1InputPanel3.Items.Add(Me.txtCompanyName2)
        Me.C1InputPanel3.Items.Add(Me.lblCompanyName21)
        Me.C1InputPanel3.Items.Add(Me.txtCompanyName21)
        Me.C1InputPanel3.Items.Add(Me.lblMailingAddress)
        Me.C1InputPanel3.Items.Add(Me.txtMailingAddress)
        Me.C1InputPanel3.Items.Add(Me.lblSuiteNumber2)
        Me.C1InputPanel3.Items.Add(Me.txtSuiteNumber2)
        Me.C1InputPanel3.Items.Add(Me.lblCity3)
        Me.C1InputPanel3.Items.Add(Me.txtCity3)
        Me.C1InputPanel3.Items.Add(Me.lblState3)
        Me.C1InputPanel3.Items.Add(Me.txtState3)
        Me.C1InputPanel3.Items.Add(Me.lblZipCode3)
        Me.C1InputPanel3.Items.Add(Me.txtZipCode3)
        Me.C1InputPanel3.Items.Add(Me.lblContactPersonsLastName)
        Me.C1InputPanel3.Items.Add(Me.txtContactPersonsLastName)
        Me.C1InputPanel3.Items.Add(Me.lblContactPersonsFirstName)
        Me.C1InputPanel3.Items.Add(Me.txtContactPersonsFirstName)
        Me.C1InputPanel3.Items.Add(Me.lblContactPhone)
        Me.C1InputPanel3.Items.Add(Me.txtContactPhone)
        Me.C1InputPanel3.Items.Add(Me.lblSequence1)
        Me.C1InputPanel3.Items.Add(Me.txtSequence1)
        Me.C1InputPanel3.Location = New System.Drawing.Point(98, 13)
        Me.C1InputPanel3.Name = "C1InputPanel3"
        Me.C1InputPanel3.Size = New System.Drawing.Size(969, 593)
        Me.C1InputPanel3.TabIndex = 10
        '
        'TransmitterBindingSource
        '
        Me.TransmitterBindingSource.DataMember = "Transmitter"
        Me.TransmitterBindingSource.DataSource = Me.CustomerDataSQLDataSet
        '
        'hdrTransmitter
        '
        Me.hdrTransmitter.Name = "hdrTransmitter"
        Me.hdrTransmitter.Text = "Transmitter"
        '
        'navTransmitter
        '
        Me.navTransmitter.AddNewImage = CType(resources.GetObject("navTransmitter.AddNewImage"), System.Drawing.Image)
        Me.navTransmitter.AddNewToolTip = "Add New"
        Me.navTransmitter.ApplyImage = CType(resources.GetObject("navTransmitter.ApplyImage"), System.Drawing.Image)
        Me.navTransmitter.ApplyToolTip = "Apply Changes"
        Me.navTransmitter.Break = C1.Win.C1InputPanel.BreakType.None
        Me.navTransmitter.CancelImage = CType(resources.GetObject("navTransmitter.CancelImage"), System.Drawing.Image)
        Me.navTransmitter.CancelToolTip = "Cancel Changes"
        Me.navTransmitter.DataSource = Me.TransmitterBindingSource
        Me.navTransmitter.DeleteImage = CType(resources.GetObject("navTransmitter.DeleteImage"), System.Drawing.Image)
        Me.navTransmitter.DeleteToolTip = "Delete"
        Me.navTransmitter.MoveFirstImage = CType(resources.GetObject("navTransmitter.MoveFirstImage"), System.Drawing.Image)
        Me.navTransmitter.MoveFirstToolTip = "Move First"
        Me.navTransmitter.MoveLastImage = CType(resources.GetObject("navTransmitter.MoveLastImage"), System.Drawing.Image)
        Me.navTransmitter.MoveLastToolTip = "Move Last"
        Me.navTransmitter.MoveNextImage = CType(resources.GetObject("navTransmitter.MoveNextImage"), System.Drawing.Image)
        Me.navTransmitter.MoveNextToolTip = "Move Next"
        Me.navTransmitter.MovePreviousImage = CType(resources.GetObject("navTransmitter.MovePreviousImage"), System.Drawing.Image)
        Me.navTransmitter.MovePreviousToolTip = "Move Previous"
        Me.navTransmitter.Name = "navTransmitter"
        Me.navTransmitter.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        '
        'cmdtransadd
        '
        Me.cmdtransadd.Image = CType(resources.GetObject("cmdtransadd.Image"), System.Drawing.Image)
        Me.cmdtransadd.Name = "cmdtransadd"
        Me.cmdtransadd.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.cmdtransadd.Text = "Update"
        '
        'sepLine2
        '
        Me.sepLine2.Height = 11
        Me.sepLine2.Name = "sepLine2"
        Me.sepLine2.Width = 350
        '
        'lblID2
        '
        Me.lblID2.Name = "lblID2"
        Me.lblID2.Text = "ID:"
        Me.lblID2.Width = 142
        '
        'numID2
        '
        Me.numID2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "ID", True))
        Me.numID2.Format = "0"
        Me.numID2.Maximum = New Decimal(New Integer() {2147483647, 0, 0, 0})
        Me.numID2.Minimum = New Decimal(New Integer() {-2147483648, 0, 0, -2147483648})
        Me.numID2.Name = "numID2"
        Me.numID2.ReadOnly = True
        '
        'lblRecordType1
        '
        Me.lblRecordType1.Name = "lblRecordType1"
        Me.lblRecordType1.Text = "Record Type:"
        Me.lblRecordType1.Width = 142
        '
        'txtRecordType1
        '
        Me.txtRecordType1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "RecordType", True))
        Me.txtRecordType1.Name = "txtRecordType1"
        Me.txtRecordType1.Width = 200
        '
        'lblFEIN1
        '
        Me.lblFEIN1.Name = "lblFEIN1"
        Me.lblFEIN1.Text = "FEIN:"
        Me.lblFEIN1.Width = 142
        '
        'txtFEIN1
        '
        Me.txtFEIN1.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "FEIN", True))
        Me.txtFEIN1.Name = "txtFEIN1"
        Me.txtFEIN1.Width = 200
        '
        'lblTransmitterName
        '
        Me.lblTransmitterName.Name = "lblTransmitterName"
        Me.lblTransmitterName.Text = "Transmitter Name:"
        Me.lblTransmitterName.Width = 142
        '
        'txtTransmitterName
        '
        Me.txtTransmitterName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "TransmitterName", True))
        Me.txtTransmitterName.Name = "txtTransmitterName"
        Me.txtTransmitterName.Width = 200
        '
        'lblTransmitterName2
        '
        Me.lblTransmitterName2.Name = "lblTransmitterName2"
        Me.lblTransmitterName2.Text = "Transmitter Name2:"
        Me.lblTransmitterName2.Width = 142
        '
        'txtTransmitterName2
        '
        Me.txtTransmitterName2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "TransmitterName2", True))
        Me.txtTransmitterName2.Name = "txtTransmitterName2"
        Me.txtTransmitterName2.Width = 200
        '
        'lblCompanyName2
        '
        Me.lblCompanyName2.Name = "lblCompanyName2"
        Me.lblCompanyName2.Text = "Company Name:"
        Me.lblCompanyName2.Width = 142
        '
        'txtCompanyName2
        '
        Me.txtCompanyName2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "CompanyName", True))
        Me.txtCompanyName2.Name = "txtCompanyName2"
        Me.txtCompanyName2.Width = 200
        '
        'lblCompanyName21
        '
        Me.lblCompanyName21.Name = "lblCompanyName21"
        Me.lblCompanyName21.Text = "Company Name2:"
        Me.lblCompanyName21.Width = 142
        '
        'txtCompanyName21
        '
        Me.txtCompanyName21.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "CompanyName2", True))
        Me.txtCompanyName21.Name = "txtCompanyName21"
        Me.txtCompanyName21.Width = 200
        '
        'lblMailingAddress
        '
        Me.lblMailingAddress.Name = "lblMailingAddress"
        Me.lblMailingAddress.Text = "Mailin&g Address:"
        Me.lblMailingAddress.Width = 142
        '
        'txtMailingAddress
        '
        Me.txtMailingAddress.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "MailingAddress", True))
        Me.txtMailingAddress.Name = "txtMailingAddress"
        Me.txtMailingAddress.Width = 200
        '
        'lblSuiteNumber2
        '
        Me.lblSuiteNumber2.Name = "lblSuiteNumber2"
        Me.lblSuiteNumber2.Text = "Suite Number:"
        Me.lblSuiteNumber2.Width = 142
        '
        'txtSuiteNumber2
        '
        Me.txtSuiteNumber2.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "SuiteNumber", True))
        Me.txtSuiteNumber2.Name = "txtSuiteNumber2"
        Me.txtSuiteNumber2.Width = 200
        '
        'lblCity3
        '
        Me.lblCity3.Name = "lblCity3"
        Me.lblCity3.Text = "City:"
        Me.lblCity3.Width = 142
        '
        'txtCity3
        '
        Me.txtCity3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "City", True))
        Me.txtCity3.Name = "txtCity3"
        Me.txtCity3.Width = 200
        '
        'lblState3
        '
        Me.lblState3.Name = "lblState3"
        Me.lblState3.Text = "State:"
        Me.lblState3.Width = 142
        '
        'txtState3
        '
        Me.txtState3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "State", True))
        Me.txtState3.Name = "txtState3"
        Me.txtState3.Width = 200
        '
        'lblZipCode3
        '
        Me.lblZipCode3.Name = "lblZipCode3"
        Me.lblZipCode3.Text = "Zip Code:"
        Me.lblZipCode3.Width = 142
        '
        'txtZipCode3
        '
        Me.txtZipCode3.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "ZipCode", True))
        Me.txtZipCode3.Name = "txtZipCode3"
        Me.txtZipCode3.Width = 200
        '
        'lblContactPersonsLastName
        '
        Me.lblContactPersonsLastName.Name = "lblContactPersonsLastName"
        Me.lblContactPersonsLastName.Text = "Contact Persons Last Name:"
        Me.lblContactPersonsLastName.Width = 142
        '
        'txtContactPersonsLastName
        '
        Me.txtContactPersonsLastName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "ContactPersonsLastName", True))
        Me.txtContactPersonsLastName.Name = "txtContactPersonsLastName"
        Me.txtContactPersonsLastName.Width = 200
        '
        'lblContactPersonsFirstName
        '
        Me.lblContactPersonsFirstName.Name = "lblContactPersonsFirstName"
        Me.lblContactPersonsFirstName.Text = "Contact Persons First Name:"
        Me.lblContactPersonsFirstName.Width = 142
        '
        'txtContactPersonsFirstName
        '
        Me.txtContactPersonsFirstName.DataBindings.Add(New System.Windows.Forms.Binding("BoundValue", Me.TransmitterBindingSource, "ContactPersonsFirstName", True))
        Me.txtContactPersonsFirstName.Name = "txtContactPersonsFirstName"
        Me.txtContactPersonsFirstName.Width = 200
        '
        'lblContactPhone
        '
        Me.lblContactPhone.Name = "lblContactPhone"
        Me.lblContactPhone.Text = "Contact Phone:"
        Me.lblContactPhone.Width = 142
    End Sub

End Class
