Imports System.Configuration
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.IO
Imports System.IO.Ports
Imports System.Text
Imports SQL
Imports System.Data
Imports System.Data.SqlClient
Imports Factory


Imports C1.Win.C1Ribbon
Partial Public Class FrmMain
    Inherits C1RibbonForm


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        '
        'lblWeight
        '
        Me.lblWeight.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblECFrmStatus
        '
        Me.lblECFrmStatus.BackColor = System.Drawing.Color.Cyan
        Me.lblECFrmStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblECFrmStatus.Location = New System.Drawing.Point(22, 561)
        Me.lblECFrmStatus.Name = "lblECFrmStatus"
        Me.lblECFrmStatus.Size = New System.Drawing.Size(49, 26)
        Me.lblECFrmStatus.TabIndex = 106
        Me.lblECFrmStatus.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label74.Location = New System.Drawing.Point(779, 30)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(299, 33)
        Me.Label74.TabIndex = 55
        Me.Label74.Text = "PAYMENT INFORMATION"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Label73.Location = New System.Drawing.Point(262, 30)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(315, 33)
        Me.Label73.TabIndex = 54
        Me.Label73.Text = "CUSTOMER INFORMATION"
        '
        'picOutput1
        '
        Me.picOutput1.BackColor = System.Drawing.Color.Black
        Me.picOutput1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picOutput1.Location = New System.Drawing.Point(118, 334)
        Me.picOutput1.Name = "picOutput1"
        Me.picOutput1.Size = New System.Drawing.Size(226, 209)
        Me.picOutput1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picOutput1.TabIndex = 48
        Me.picOutput1.TabStop = False
        '
        'ckAutoExtract
        '
        Me.ckAutoExtract.Checked = True
        Me.ckAutoExtract.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckAutoExtract.Location = New System.Drawing.Point(4, 139)
        Me.ckAutoExtract.Name = "ckAutoExtract"
        Me.ckAutoExtract.Size = New System.Drawing.Size(67, 23)
        Me.ckAutoExtract.TabIndex = 12
        Me.ckAutoExtract.Text = "Auto Extract"
        Me.ckAutoExtract.Visible = False
        '
        'ckBoxAutoIdentify
        '
        Me.ckBoxAutoIdentify.Checked = True
        Me.ckBoxAutoIdentify.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckBoxAutoIdentify.Location = New System.Drawing.Point(4, 166)
        Me.ckBoxAutoIdentify.Name = "ckBoxAutoIdentify"
        Me.ckBoxAutoIdentify.Size = New System.Drawing.Size(67, 14)
        Me.ckBoxAutoIdentify.TabIndex = 11
        Me.ckBoxAutoIdentify.Text = "Auto identify"
        Me.ckBoxAutoIdentify.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(116, 299)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(144, 23)
        Me.Label21.TabIndex = 47
        Me.Label21.Text = "Customer Image:"
        '
        'AxGrFingerXCtrl1
        '
        Me.AxGrFingerXCtrl1.Enabled = True
        Me.AxGrFingerXCtrl1.Location = New System.Drawing.Point(39, 112)
        Me.AxGrFingerXCtrl1.Name = "AxGrFingerXCtrl1"
        Me.AxGrFingerXCtrl1.OcxState = CType(resources.GetObject("AxGrFingerXCtrl1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxGrFingerXCtrl1.Size = New System.Drawing.Size(32, 32)
        Me.AxGrFingerXCtrl1.TabIndex = 51
        Me.AxGrFingerXCtrl1.Visible = False
        '
        'txtFirstName
        '
        Me.txtFirstName.BackColor = System.Drawing.SystemColors.Window
        Me.txtFirstName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstName.Location = New System.Drawing.Point(295, 112)
        Me.txtFirstName.MaxLength = 100
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFirstName.Size = New System.Drawing.Size(121, 14)
        Me.txtFirstName.TabIndex = 1
        '
        'txtLastName
        '
        Me.txtLastName.BackColor = System.Drawing.SystemColors.Window
        Me.txtLastName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastName.Location = New System.Drawing.Point(510, 112)
        Me.txtLastName.MaxLength = 100
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLastName.Size = New System.Drawing.Size(134, 14)
        Me.txtLastName.TabIndex = 3
        '
        'txtMiddleInitial
        '
        Me.txtMiddleInitial.BackColor = System.Drawing.SystemColors.Window
        Me.txtMiddleInitial.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMiddleInitial.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMiddleInitial.Location = New System.Drawing.Point(420, 112)
        Me.txtMiddleInitial.MaxLength = 100
        Me.txtMiddleInitial.Name = "txtMiddleInitial"
        Me.txtMiddleInitial.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMiddleInitial.Size = New System.Drawing.Size(46, 14)
        Me.txtMiddleInitial.TabIndex = 2
        '
        'IdentifyButton
        '
        Me.IdentifyButton.Location = New System.Drawing.Point(155, 347)
        Me.IdentifyButton.Name = "IdentifyButton"
        Me.IdentifyButton.Size = New System.Drawing.Size(67, 34)
        Me.IdentifyButton.TabIndex = 120
        Me.IdentifyButton.Text = "Identify"
        '
        'VerifyButton
        '
        Me.VerifyButton.Enabled = False
        Me.VerifyButton.Location = New System.Drawing.Point(155, 398)
        Me.VerifyButton.Name = "VerifyButton"
        Me.VerifyButton.Size = New System.Drawing.Size(67, 40)
        Me.VerifyButton.TabIndex = 119
        Me.VerifyButton.Text = "Verify"
        '
        'ExtractButton
        '
        Me.ExtractButton.Enabled = False
        Me.ExtractButton.Location = New System.Drawing.Point(155, 442)
        Me.ExtractButton.Name = "ExtractButton"
        Me.ExtractButton.Size = New System.Drawing.Size(67, 7)
        Me.ExtractButton.TabIndex = 52
        Me.ExtractButton.Text = "Extract template"
        '
        'txtFilter
        '
        Me.txtFilter.Location = New System.Drawing.Point(175, 367)
        Me.txtFilter.Name = "txtFilter"
        Me.txtFilter.Size = New System.Drawing.Size(31, 23)
        Me.txtFilter.TabIndex = 114
        '
        'C1DockingTabPage2
        '
        Me.C1DockingTabPage2.Controls.Add(Me.C1Sizer2)
        Me.C1DockingTabPage2.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage2.Name = "C1DockingTabPage2"
        Me.C1DockingTabPage2.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage2.TabIndex = 1
        Me.C1DockingTabPage2.TabStop = False
        Me.C1DockingTabPage2.TabVisible = False
        Me.C1DockingTabPage2.Text = "Customers"
        '
        'C1Sizer2
        '
        Me.C1Sizer2.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer2.BackColor = System.Drawing.Color.Gainsboro
        Me.C1Sizer2.Controls.Add(Me.C1TrueDBGridCustomer1)
        Me.C1Sizer2.Controls.Add(Me.C1PictureBox5)
        Me.C1Sizer2.Controls.Add(Me.C1PictureBox6)
        Me.C1Sizer2.Controls.Add(Me.C1PictureBox7)
        Me.C1Sizer2.Controls.Add(Me.C1PictureBox8)
        Me.C1Sizer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer2.GridDefinition = "98.6798679867987:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.3248945147679:False:False;"
        Me.C1Sizer2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer2.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer2.Name = "C1Sizer2"
        Me.C1Sizer2.Size = New System.Drawing.Size(1185, 606)
        Me.C1Sizer2.TabIndex = 1
        Me.C1Sizer2.TabStop = False
        '
        'C1TrueDBGridCustomer1
        '
        Me.C1TrueDBGridCustomer1.AllowUpdate = False
        Me.C1TrueDBGridCustomer1.AlternatingRows = True
        Me.C1TrueDBGridCustomer1.DataSource = Me.CustDataBindingSource1
        Me.C1TrueDBGridCustomer1.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGridCustomer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGridCustomer1.FilterBar = True
        Me.C1TrueDBGridCustomer1.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGridCustomer1.Images.Add(CType(resources.GetObject("C1TrueDBGridCustomer1.Images"), System.Drawing.Image))
        Me.C1TrueDBGridCustomer1.Location = New System.Drawing.Point(98, 13)
        Me.C1TrueDBGridCustomer1.Name = "C1TrueDBGridCustomer1"
        Me.C1TrueDBGridCustomer1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGridCustomer1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGridCustomer1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGridCustomer1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGridCustomer1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGridCustomer1.Size = New System.Drawing.Size(969, 580)
        Me.C1TrueDBGridCustomer1.TabIndex = 7
        Me.C1TrueDBGridCustomer1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGridCustomer1.PropBag = resources.GetString("C1TrueDBGridCustomer1.PropBag")
        '
        'CustDataBindingSource1
        '
        Me.CustDataBindingSource1.DataMember = "CustData"
        Me.CustDataBindingSource1.DataSource = Me.CustomerDataSQLDataSet1
        '
        'CustomerDataSQLDataSet1
        '
        Me.CustomerDataSQLDataSet1.DataSetName = "CustomerDataSQLDataSet1"
        Me.CustomerDataSQLDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C1PictureBox5
        '
        Me.C1PictureBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox5.BackgroundImage = CType(resources.GetObject("C1PictureBox5.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.C1PictureBox5.Location = New System.Drawing.Point(98, 593)
        Me.C1PictureBox5.Name = "C1PictureBox5"
        Me.C1PictureBox5.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox5.TabIndex = 6
        Me.C1PictureBox5.TabStop = False
        '
        'C1PictureBox6
        '
        Me.C1PictureBox6.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox6.BackgroundImage = CType(resources.GetObject("C1PictureBox6.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox6.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox6.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox6.Name = "C1PictureBox6"
        Me.C1PictureBox6.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox6.TabIndex = 5
        Me.C1PictureBox6.TabStop = False
        '
        'C1PictureBox7
        '
        Me.C1PictureBox7.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox7.BackgroundImage = CType(resources.GetObject("C1PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox7.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox7.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox7.Name = "C1PictureBox7"
        Me.C1PictureBox7.Size = New System.Drawing.Size(118, 606)
        Me.C1PictureBox7.TabIndex = 2
        Me.C1PictureBox7.TabStop = False
        '
        'C1PictureBox8
        '
        Me.C1PictureBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox8.BackgroundImage = CType(resources.GetObject("C1PictureBox8.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox8.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox8.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox8.Name = "C1PictureBox8"
        Me.C1PictureBox8.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox8.TabIndex = 1
        Me.C1PictureBox8.TabStop = False
        '
        'C1DockingTabPage3
        '
        Me.C1DockingTabPage3.Controls.Add(Me.C1Sizer3)
        Me.C1DockingTabPage3.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage3.Name = "C1DockingTabPage3"
        Me.C1DockingTabPage3.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage3.TabIndex = 2
        Me.C1DockingTabPage3.TabStop = False
        Me.C1DockingTabPage3.TabVisible = False
        Me.C1DockingTabPage3.Text = "Check File"
        '
        'C1Sizer3
        '
        Me.C1Sizer3.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer3.BackColor = System.Drawing.Color.Gainsboro
        Me.C1Sizer3.Controls.Add(Me.C1TrueDBGrid2)
        Me.C1Sizer3.Controls.Add(Me.C1PictureBox9)
        Me.C1Sizer3.Controls.Add(Me.C1PictureBox10)
        Me.C1Sizer3.Controls.Add(Me.C1PictureBox11)
        Me.C1Sizer3.Controls.Add(Me.C1PictureBox12)
        Me.C1Sizer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer3.GridDefinition = "98.6798679867987:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.3248945147679:False:False;"
        Me.C1Sizer3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer3.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer3.Name = "C1Sizer3"
        Me.C1Sizer3.Size = New System.Drawing.Size(1185, 606)
        Me.C1Sizer3.TabIndex = 2
        Me.C1Sizer3.TabStop = False
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.AlternatingRows = True
        Me.C1TrueDBGrid2.DataSource = Me.CheckMaintananceBindingSource
        Me.C1TrueDBGrid2.DataView = C1.Win.C1TrueDBGrid.DataViewEnum.GroupBy
        Me.C1TrueDBGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1TrueDBGrid2.FilterBar = True
        Me.C1TrueDBGrid2.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(98, 13)
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(969, 580)
        Me.C1TrueDBGrid2.TabIndex = 7
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'CheckMaintananceBindingSource
        '
        Me.CheckMaintananceBindingSource.DataMember = "CheckMaintanance"
        Me.CheckMaintananceBindingSource.DataSource = Me.CustomerDataSQLDataSetBindingSource
        '
        'C1PictureBox9
        '
        Me.C1PictureBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox9.BackgroundImage = CType(resources.GetObject("C1PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.C1PictureBox9.Location = New System.Drawing.Point(98, 593)
        Me.C1PictureBox9.Name = "C1PictureBox9"
        Me.C1PictureBox9.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox9.TabIndex = 6
        Me.C1PictureBox9.TabStop = False
        '
        'C1PictureBox10
        '
        Me.C1PictureBox10.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox10.BackgroundImage = CType(resources.GetObject("C1PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox10.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox10.Location = New System.Drawing.Point(98, 0)
        Me.C1PictureBox10.Name = "C1PictureBox10"
        Me.C1PictureBox10.Size = New System.Drawing.Size(969, 13)
        Me.C1PictureBox10.TabIndex = 5
        Me.C1PictureBox10.TabStop = False
        '
        'C1PictureBox11
        '
        Me.C1PictureBox11.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox11.BackgroundImage = CType(resources.GetObject("C1PictureBox11.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox11.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox11.Location = New System.Drawing.Point(1067, 0)
        Me.C1PictureBox11.Name = "C1PictureBox11"
        Me.C1PictureBox11.Size = New System.Drawing.Size(118, 606)
        Me.C1PictureBox11.TabIndex = 2
        Me.C1PictureBox11.TabStop = False
        '
        'C1PictureBox12
        '
        Me.C1PictureBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox12.BackgroundImage = CType(resources.GetObject("C1PictureBox12.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox12.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox12.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox12.Name = "C1PictureBox12"
        Me.C1PictureBox12.Size = New System.Drawing.Size(98, 606)
        Me.C1PictureBox12.TabIndex = 1
        Me.C1PictureBox12.TabStop = False
        '
        'C1DockingTabPage4
        '
        Me.C1DockingTabPage4.Controls.Add(Me.C1Sizer4)
        Me.C1DockingTabPage4.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage4.Name = "C1DockingTabPage4"
        Me.C1DockingTabPage4.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage4.TabIndex = 3
        Me.C1DockingTabPage4.TabStop = False
        Me.C1DockingTabPage4.TabVisible = False
        Me.C1DockingTabPage4.Text = "Reports"
        '
        'C1Sizer4
        '
        Me.C1Sizer4.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer4.BackColor = System.Drawing.Color.Gainsboro
        Me.C1Sizer4.Controls.Add(Me.C1PrintPreviewControl1)
        Me.C1Sizer4.Controls.Add(Me.C1PictureBox13)
        Me.C1Sizer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer4.GridDefinition = "98.6798679867987:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.3248945147679:False:False;"
        Me.C1Sizer4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer4.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer4.Name = "C1Sizer4"
        Me.C1Sizer4.Size = New System.Drawing.Size(1185, 606)
        Me.C1Sizer4.TabIndex = 2
        Me.C1Sizer4.TabStop = False
        '
        'C1PrintPreviewControl1
        '
        Me.C1PrintPreviewControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.ImageSet = C1.Win.C1Preview.ImageSetEnum.Ribbon
        Me.C1PrintPreviewControl1.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.Name = "C1PrintPreviewControl1"
        Me.C1PrintPreviewControl1.PreviewOutlineView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewOutlineView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewOutlineView.Name = "OutlineView"
        Me.C1PrintPreviewControl1.PreviewOutlineView.Size = New System.Drawing.Size(165, 427)
        Me.C1PrintPreviewControl1.PreviewOutlineView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewPane.IntegrateExternalTools = True
        Me.C1PrintPreviewControl1.PreviewPane.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Location = New System.Drawing.Point(530, 0)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.MinimumSize = New System.Drawing.Size(200, 240)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Name = "PreviewTextSearchPanel"
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Size = New System.Drawing.Size(200, 453)
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewTextSearchPanel.Visible = False
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1PrintPreviewControl1.PreviewThumbnailView.HideSelection = False
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Name = "ThumbnailView"
        Me.C1PrintPreviewControl1.PreviewThumbnailView.OwnerDraw = True
        Me.C1PrintPreviewControl1.PreviewThumbnailView.Size = New System.Drawing.Size(165, 520)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.TabIndex = 0
        Me.C1PrintPreviewControl1.PreviewThumbnailView.ThumbnailSize = New System.Drawing.Size(96, 96)
        Me.C1PrintPreviewControl1.PreviewThumbnailView.UseImageAsThumbnail = False
        Me.C1PrintPreviewControl1.Size = New System.Drawing.Size(1185, 593)
        Me.C1PrintPreviewControl1.TabIndex = 7
        Me.C1PrintPreviewControl1.Text = "C1PrintPreviewControl1"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Open.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Name = "btnFileOpen"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Open.Tag = "C1PreviewActionEnum.FileOpen"
        Me.C1PrintPreviewControl1.ToolBars.File.Open.ToolTipText = "Open File"
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.PageSetup.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Name = "btnPageSetup"
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.Tag = "C1PreviewActionEnum.PageSetup"
        Me.C1PrintPreviewControl1.ToolBars.File.PageSetup.ToolTipText = "Page Setup"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Print.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Print.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Name = "btnPrint"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Print.Tag = "C1PreviewActionEnum.Print"
        Me.C1PrintPreviewControl1.ToolBars.File.Print.ToolTipText = "Print"
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Reflow.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Name = "btnReflow"
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.Tag = "C1PreviewActionEnum.Reflow"
        Me.C1PrintPreviewControl1.ToolBars.File.Reflow.ToolTipText = "Reflow"
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.File.Save.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.File.Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Name = "btnFileSave"
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.File.Save.Tag = "C1PreviewActionEnum.FileSave"
        Me.C1PrintPreviewControl1.ToolBars.File.Save.ToolTipText = "Save File"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Name = "btnGoFirst"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.Tag = "C1PreviewActionEnum.GoFirst"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoFirst.ToolTipText = "Go To First Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Name = "btnGoLast"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.Tag = "C1PreviewActionEnum.GoLast"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoLast.ToolTipText = "Go To Last Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Name = "btnGoNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.Tag = "C1PreviewActionEnum.GoNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoNext.ToolTipText = "Go To Next Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Name = "btnGoPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.Tag = "C1PreviewActionEnum.GoPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.GoPrev.ToolTipText = "Go To Previous Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Name = "btnHistoryNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.Tag = "C1PreviewActionEnum.HistoryNext"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryNext.ToolTipText = "Next View"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Name = "btnHistoryPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.Tag = "C1PreviewActionEnum.HistoryPrev"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.HistoryPrev.ToolTipText = "Previous View"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Name = "lblOfPages"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Size = New System.Drawing.Size(26, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Tag = "C1PreviewActionEnum.GoPageCount"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblOfPages.Text = "of 0"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Name = "lblPage"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Size = New System.Drawing.Size(31, 22)
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Tag = "C1PreviewActionEnum.GoPageLabel"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.LblPage.Text = "Page"
        Me.C1PrintPreviewControl1.ToolBars.Navigation.ToolTipPageNo = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Checked = True
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Page.Continuous.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Name = "btnPageContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.Tag = "C1PreviewActionEnum.PageContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.Continuous.ToolTipText = "Continuous View"
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Page.Facing.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Name = "btnPageFacing"
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.Tag = "C1PreviewActionEnum.PageFacing"
        Me.C1PrintPreviewControl1.ToolBars.Page.Facing.ToolTipText = "Pages Facing View"
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Name = "btnPageFacingContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.Tag = "C1PreviewActionEnum.PageFacingContinuous"
        Me.C1PrintPreviewControl1.ToolBars.Page.FacingContinuous.ToolTipText = "Pages Facing Continuous View"
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Page.Single.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Name = "btnPageSingle"
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.Tag = "C1PreviewActionEnum.PageSingle"
        Me.C1PrintPreviewControl1.ToolBars.Page.Single.ToolTipText = "Single Page View"
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Text.Find.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Name = "btnFind"
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.Tag = "C1PreviewActionEnum.Find"
        Me.C1PrintPreviewControl1.ToolBars.Text.Find.ToolTipText = "Find Text"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Checked = True
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.CheckState = System.Windows.Forms.CheckState.Checked
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Text.Hand.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Name = "btnHandTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.Tag = "C1PreviewActionEnum.HandTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.Hand.ToolTipText = "Hand Tool"
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Text.SelectText.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Name = "btnSelectTextTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.Tag = "C1PreviewActionEnum.SelectTextTool"
        Me.C1PrintPreviewControl1.ToolBars.Text.SelectText.ToolTipText = "Text Select Tool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Name = "dropZoomFactor"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Size = New System.Drawing.Size(13, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.DropZoomFactor.Tag = "C1PreviewActionEnum.ZoomFactor"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ToolTipZoomFactor = Nothing
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Name = "btnZoomIn"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.Tag = "C1PreviewActionEnum.ZoomIn"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomIn.ToolTipText = "Zoom In"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Name = "btnZoomOut"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Size = New System.Drawing.Size(23, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.Tag = "C1PreviewActionEnum.ZoomOut"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOut.ToolTipText = "Zoom Out"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomInTool, Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomOutTool})
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Image = CType(resources.GetObject("C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Image"), System.Drawing.Image)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Name = "btnZoomTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Size = New System.Drawing.Size(32, 22)
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.Tag = "C1PreviewActionEnum.ZoomInTool"
        Me.C1PrintPreviewControl1.ToolBars.Zoom.ZoomTool.ToolTipText = "Zoom In Tool"
        '
        'C1PictureBox13
        '
        Me.C1PictureBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox13.BackgroundImage = CType(resources.GetObject("C1PictureBox13.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox13.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.C1PictureBox13.Location = New System.Drawing.Point(0, 593)
        Me.C1PictureBox13.Name = "C1PictureBox13"
        Me.C1PictureBox13.Size = New System.Drawing.Size(1185, 13)
        Me.C1PictureBox13.TabIndex = 6
        Me.C1PictureBox13.TabStop = False
        '
        'C1DockingTabPage5
        '
        Me.C1DockingTabPage5.Controls.Add(Me.C1Sizer5)
        Me.C1DockingTabPage5.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage5.Name = "C1DockingTabPage5"
        Me.C1DockingTabPage5.Size = New System.Drawing.Size(1185, 606)
        Me.C1DockingTabPage5.TabIndex = 4
        Me.C1DockingTabPage5.TabStop = False
        Me.C1DockingTabPage5.TabVisible = False
        Me.C1DockingTabPage5.Text = "Configuration"
        '
        'C1Sizer5
        '
        Me.C1Sizer5.AutoSizeMode = C1.Win.C1Sizer.AutoSizeEnum.None
        Me.C1Sizer5.BackColor = System.Drawing.Color.Gainsboro
        Me.C1Sizer5.Controls.Add(Me.Label72)
        Me.C1Sizer5.Controls.Add(Me.C1PictureBox17)
        Me.C1Sizer5.Controls.Add(Me.C1PictureBox18)
        Me.C1Sizer5.Controls.Add(Me.C1PictureBox19)
        Me.C1Sizer5.Controls.Add(Me.C1PictureBox20)
        Me.C1Sizer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1Sizer5.GridDefinition = "98.6798679867987:False:False;" & Global.Microsoft.VisualBasic.ChrW(9) & "99.3248945147679:False:False;"
        Me.C1Sizer5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.C1Sizer5.Location = New System.Drawing.Point(0, 0)
        Me.C1Sizer5.Name = "C1Sizer5"
        Me.C1Sizer5.Size = New System.Drawing.Size(1185, 606)
        Me.C1Sizer5.TabIndex = 2
        Me.C1Sizer5.TabStop = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Calibri", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(331, 393)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(546, 72)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "To update any configuration options please" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "choose from the menu selection above " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'C1PictureBox17
        '
        Me.C1PictureBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox17.BackgroundImage = CType(resources.GetObject("C1PictureBox17.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox17.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.C1PictureBox17.Location = New System.Drawing.Point(90, 597)
        Me.C1PictureBox17.Name = "C1PictureBox17"
        Me.C1PictureBox17.Size = New System.Drawing.Size(981, 9)
        Me.C1PictureBox17.TabIndex = 6
        Me.C1PictureBox17.TabStop = False
        '
        'C1PictureBox18
        '
        Me.C1PictureBox18.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox18.BackgroundImage = CType(resources.GetObject("C1PictureBox18.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox18.Dock = System.Windows.Forms.DockStyle.Top
        Me.C1PictureBox18.Location = New System.Drawing.Point(90, 0)
        Me.C1PictureBox18.Name = "C1PictureBox18"
        Me.C1PictureBox18.Size = New System.Drawing.Size(981, 9)
        Me.C1PictureBox18.TabIndex = 5
        Me.C1PictureBox18.TabStop = False
        '
        'C1PictureBox19
        '
        Me.C1PictureBox19.BackColor = System.Drawing.Color.Gray
        Me.C1PictureBox19.BackgroundImage = CType(resources.GetObject("C1PictureBox19.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox19.Dock = System.Windows.Forms.DockStyle.Right
        Me.C1PictureBox19.Location = New System.Drawing.Point(1071, 0)
        Me.C1PictureBox19.Name = "C1PictureBox19"
        Me.C1PictureBox19.Size = New System.Drawing.Size(114, 606)
        Me.C1PictureBox19.TabIndex = 2
        Me.C1PictureBox19.TabStop = False
        '
        'C1PictureBox20
        '
        Me.C1PictureBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.C1PictureBox20.BackgroundImage = CType(resources.GetObject("C1PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.C1PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.C1PictureBox20.Dock = System.Windows.Forms.DockStyle.Left
        Me.C1PictureBox20.Location = New System.Drawing.Point(0, 0)
        Me.C1PictureBox20.Name = "C1PictureBox20"
        Me.C1PictureBox20.Size = New System.Drawing.Size(90, 606)
        Me.C1PictureBox20.TabIndex = 1
        Me.C1PictureBox20.TabStop = False
        '
        'C1DockingTabPage6
        '
        Me.C1DockingTabPage6.Controls.Add(Me.WebBrowser1)
        Me.C1DockingTabPage6.Location = New System.Drawing.Point(16, 1)
        Me.C1DockingTabPage6.Name = "C1DockingTabPage6"
    End Sub


#Region "Shared"


#End Region

#Region "Training Sample related functions"
#End Region

#Region "Check Maintanance related functions"


#End Region

#Region "Interface Setup Control Functions"

    ''' <summary>
    ''' InitializeComponent has to run first, because it creates and wires the binding sources whose
    ''' DataMember values are set again below.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' Mono drops the DataMember of a BindingSource whose DataSource is another BindingSource
        ' still initializing, so the nested ones get theirs again once both are initialized.
        Me.DetailsAmountsBindingSource.DataMember = "DetailsAmounts"
        Me.CheckMaintananceBindingSource.DataMember = "CheckMaintanance"
        Me.LocationInfoBindingSource.DataMember = "LocationInfo"
        Me.CheckCasherBindingSource.DataMember = "Check_Casher"
    End Sub

    ''' <summary>
    ''' The combo boxes are filled and the fingerprint reader is started before the database is
    ''' touched, so the form is usable even when no connection string is found.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CL = New ClassLibrary.Func
        myCam = New iCam
        FillComboBoxes()
        InitializeBiometrics()
        Me.C1DockingTab1.Visible = True
        rtabmain_Select(Me, e)
        strSQLCnxn = ConnectionString.GetConnectionString()
        ' Without a connection string, the table fills and CancelAction are skipped, so no
        ' customer keys are loaded and recCount keeps its prior value.
        If strSQLCnxn Is Nothing Then Exit Sub
        ' These three tables are filled here, while customer rows are read key by key through
        ' GetDataSet and PopulateRecord.
        Me.LocationInfoTableAdapter.Fill(Me.CustomerDataSQLDataSet.LocationInfo)
        Me.Check_CasherTableAdapter.Fill(Me.CustomerDataSQLDataSet.Check_Casher)
        Me.TransmitterTableAdapter.Fill(Me.CustomerDataSQLDataSet.Transmitter)
        ' CancelAction loads the keys and shows a customer read-only. At start it falls back to
        ' FirstRecord when nothing in txtIDCust matches.
        CancelAction()
    End Sub

#End Region

#Region "Custom Funtions"

    ''' <summary>
    ''' Loads the IDCust keys of CustData, under the search condition in strSQL when one is set,
    ''' into arrKey(0, n).
    ''' </summary>
    Private Sub GetDataSet()
        Dim keys As New ArrayList
        SQLCnx = New SqlConnection(strSQLCnxn)
        SQLCmd = New SqlCommand
        With SQLCmd
            .Connection = SQLCnx
            .CommandType = CommandType.Text
            ' strSQL is placed verbatim after WHERE, so it must already be a valid condition.
            ' Ordering by IDCust makes First, Previous, Next and Last follow ascending keys.
            .CommandText = "SELECT [IDCust] FROM [dbo].[CustData]" & IIf(strSQL = "", "", " WHERE " & strSQL) & " ORDER BY [IDCust]"
            Try
                SQLCnx.Open()
                ' With CloseConnection, closing the reader also closes SQLCnx. The Close in
                ' Finally covers the paths where the reader was never opened.
                SQLDtR = .ExecuteReader(CommandBehavior.CloseConnection)
                While SQLDtR.Read()
                    keys.Add(SQLDtR("IDCust"))
                End While
                SQLDtR.Close()
            Catch ex As SqlException
                ' After an SQL error, the keys read before it are still used below, so the list
                ' may be partial or empty.
                MsgBox(ex.Message, vbCritical, "SQL Error")
            Finally
                SQLCmd = Nothing
                SQLCnx.Close()
            End Try
        End With
        recCount = keys.Count
        ' VB array bounds are upper indexes, so this holds recCount + 1 slots and the last one
        ' stays Nothing. For example, 3 keys give slots 0 to 3 with slot 3 unused.
        Dim arrKeys(0, recCount) As Object
        For i As Integer = 0 To recCount - 1
            arrKeys(0, i) = keys(i)
        Next
        arrKey = arrKeys
        ' The & "" turns each key into a string. For keys 5, 9 and 12 these give "5" and "12".
        firstRec0 = If(recCount > 0, arrKeys(0, 0) & "", "")
        lastRec0 = If(recCount > 0, arrKeys(0, recCount - 1) & "", "")
    End Sub

    ' All customers: the search condition is dropped.
    Private Sub GetAllDataSet()
        strSQL = ""
        GetDataSet()
    End Sub

    ' Position of searchKeyCustData0 in arrKey, -1 when it is not there.
    Private Function CurrentIndex() As Integer
        For i As Integer = 0 To recCount - 1
            ' Both sides are compared as strings, so the numeric key from the reader matches the
            ' same ID typed into txtIDCust. The search is linear over all loaded keys.
            If arrKey(0, i) & "" = searchKeyCustData0 & "" Then Return i
        Next
        Return -1
    End Function

    Private Sub MoveToRecord(ByVal index As Integer)
        ' The range check turns out-of-range moves into no-ops, such as Previous on the first
        ' record, Next on the last, or Last with no records (index -1).
        If index < 0 Or index >= recCount Then Exit Sub
        searchKeyCustData0 = arrKey(0, index)
        PopulateRecord()
        CurrentRecord()
    End Sub

    Private Sub FirstRecord()
        MoveToRecord(0)
    End Sub

    Private Sub PreviousRecord()
        ' If the shown customer is not in the list, CurrentIndex is -1. Previous then asks for -2
        ' and does nothing.
        MoveToRecord(CurrentIndex() - 1)
    End Sub

    Private Sub NextRecord()
        ' With CurrentIndex at -1, this asks for index 0, so Next jumps to the first record.
        MoveToRecord(CurrentIndex() + 1)
    End Sub

    Private Sub LastRecord()
        MoveToRecord(recCount - 1)
    End Sub

    Private Sub CurrentRecord()
        If recCount = 0 Then
            recordLabel.Text = "Record : 0 / 0"
        Else
            ' The label is 1-based. For a customer outside the loaded keys it reads "Record : 0 /
            ' n".
            recordLabel.Text = "Record : " & (CurrentIndex() + 1) & " / " & recCount
        End If
    End Sub

    ''' <summary>
    ''' Leaves Add or Edit mode and shows the saved customer again, read-only: the one in
    ''' txtIDCust when it is stored, else the one browsed before, else the first.
    ''' </summary>
    Private Sub CancelAction()
        ' Clearing the mode first puts the screen back in browse mode, which IdentifyButton_Click
        ' checks before moving records.
        scrMode_frmdbo_CustData = ""
        GetDataSet()
        ' The old key is kept so that a txtIDCust value not found in the reloaded keys (for
        ' example, an unsaved add) falls back to the customer browsed before.
        Dim oldKey As Object = searchKeyCustData0
        ' This must happen before ClearAction, which blanks txtIDCust.
        searchKeyCustData0 = txtIDCust.Text
        If CurrentIndex() < 0 Then searchKeyCustData0 = oldKey
        ClearAction()
        If CurrentIndex() < 0 Then
            FirstRecord()
        Else
            MoveToRecord(CurrentIndex())
        End If
        CurrentRecord()
        InputEnable(False)
    End Sub

    Private Sub ClearAction()
        For Each ctl As Control In CustomerFields()
            ctl.Text = ""
        Next
        txtIDCust.Text = ""
        txtPicture.Text = ""
        txtGoodStanding.Checked = False
        ' The image is disposed before the reference is dropped, so its bitmap resources are
        ' released at once.
        If picOutput1.Image IsNot Nothing Then
            picOutput1.Image.Dispose()
            picOutput1.Image = Nothing
        End If
        ' The detail rows of the previous customer are removed so they do not remain under an
        ' empty screen.
        Me.CustomerDataSQLDataSet.DetailsAmounts.Clear()
    End Sub

    Private Sub InputEnable(Optional ByVal bEnable As Boolean = True)
        For Each ctl As Control In CustomerFields()
            ctl.Enabled = bEnable
        Next
        txtGoodStanding.Enabled = bEnable
        ' A fingerprint is enrolled while the customer is being added or edited.
        EnrollButton.Visible = bEnable
    End Sub

    ''' <summary>
    ''' A new array is built on each call. ClearAction and InputEnable share it, so both act on the
    ''' same controls; txtIDCust, txtPicture and txtGoodStanding are handled on their own.
    ''' </summary>
    Private Function CustomerFields() As Control()
        Return New Control() {txtFirstName, txtLastName, txtBirthDate, txtPhone, txtAddress, txtCity, txtState, txtZipCode, txtSocial, txtComments, txtStateID, txtFingerID, txtTypeofIdentification, txtIdentificationNumber, txtTransactionAmount, txtMiddleInitial, txtSuiteNumber, txtClass, txtSex, txtHeight, txtWeight}
    End Function

#End Region

#Region "Functions related to Port Communication"


#End Region

#Region "Setup Items in Various Combo Boxes"

    Private Sub FillComboBoxes()
        cmbSelect.Items.AddRange(New Object() {"[Select]", "I D Cust", "First Name", "Last Name", "Birth Date", "Phone", "Address", "City", "State", "Zip Code", "Social", "Good Standing", "Comments", "Picture", "State I D", "Finger I D", "Typeof Identification", "Identification Number", "Transaction Amount", "Middle Initial", "Suite Number", "Class", "Sex", "Height", "Weight"})
        cmbCondition.Items.AddRange(New Object() {"=", "<>", ">", "<", ">=", "<=", "like", "not like", "[ALL]"})
        ' Index 0 selects the "[Select]" placeholder and "=" as the starting choices.
        cmbSelect.SelectedIndex = 0
        cmbCondition.SelectedIndex = 0
    End Sub

#End Region

#Region "ComboBox Events"

#End Region


#Region "Local Field Definitions - declare all global variables here"

    ' Mode of the customer screen: "Add", "Edit", "Delete" or "" while browsing.
    Dim scrMode_frmdbo_CustData As String = ""
    ' IDCust of the customer on screen, one of the keys loaded into arrKey.
    Dim searchKeyCustData0 As Object
    ' Column name that the caption chosen in cmbSelect maps to.
    Dim cmbSelectValue As String = "[Select]"
    Dim ident_Current, ident_Incr As Decimal
    ''' <summary>
    ''' Created in FrmMain_Load before anything else runs there.
    ''' </summary>
    Dim CL As ClassLibrary.Func

#End Region

#Region "CAS Declarations"

#End Region

#Region "Function to initialize the Biometrics Controls"

    ''' <summary>
    ''' Makes the fingerprint helper and starts the reader; the reader's SensorPlug event then
    ''' starts the capture.
    ''' </summary>
    Private Sub InitializeBiometrics()
        myUtil = New Util(LogList, PictureBox1, AxGrFingerXCtrl1)
        ' Only a result of zero or more is treated as a successful start, and only then is the
        ' status label set.
        If myUtil.InitializeGrFinger() >= 0 Then Initialize.Text = "Obvivik Initialized"
        ' Verify is enabled whatever the start result was.
        Me.VerifyButton.Enabled = True
    End Sub

#End Region

#Region "Fingerprint Control Functions"

    ''' <summary>
    ''' Stores the template of the last finger image for the customer in txtIDCust, and the image
    ''' as FingerScan\IDCust.jpg.
    ''' </summary>
    Private Sub EnrollButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnrollButton.Click
        If txtIDCust.Text = "" Then
            MsgBox(" No customer to enroll the fingerprint for. ", MsgBoxStyle.Exclamation, " Enroll ")
            Exit Sub
        End If
        ' CInt throws if txtIDCust holds text that is not a number. A message appears only when
        ' Enroll returns True.
        If myUtil.Enroll(CInt(txtIDCust.Text)) Then
            MsgBox(" Fingerprint enrolled for customer " & txtIDCust.Text & ". ", MsgBoxStyle.Information, " Success ")
        End If
    End Sub

    ''' <summary>
    ''' Finds the enrolled customer whose fingerprint matches the last image, shows its ID and
    ''' score in the status bar and, while browsing, moves to that customer.
    ''' </summary>
    Private Sub IdentifyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IdentifyButton.Click
        Dim score As Integer
        Dim id As Integer = myUtil.Identify(score)
        ' An ID of zero or less is treated as no match.
        If id <= 0 Then
            FingerStatus.Text = "Not identified"
            Exit Sub
        End If
        FingerStatus.Text = "ID: " & id & "  Score: " & score
        ' In Add, Edit or Delete mode only the status bar changes, so the fields being edited are
        ' not replaced.
        If scrMode_frmdbo_CustData <> "" Then Exit Sub
        searchKeyCustData0 = id
        If CurrentIndex() < 0 Then
            ' The customer is outside the current filter: every customer is loaded again.
            GetAllDataSet()
            searchKeyCustData0 = id
        End If
        ' The key is already set, so the record is populated directly. If the ID is still not
        ' among the keys, the label reads 0 / n.
        PopulateRecord()
        CurrentRecord()
    End Sub

    ''' <summary>
    ''' Checks the last finger image against the fingerprints enrolled for the customer in txtIDCust.
    ''' </summary>
    Private Sub VerifyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerifyButton.Click
        ' Nothing happens when no customer is on screen.
        If txtIDCust.Text = "" Then Exit Sub
        Dim score As Integer
        Dim ret As Integer = myUtil.Verify(CInt(txtIDCust.Text), score)
        ' Only a match or a non-match gives a message. Any other return code from Verify ends the
        ' click silently.
        If ret = GrFingerXLib.GRConstants.GR_MATCH Then
            MsgBox(" Fingerprint matches customer " & txtIDCust.Text & ". Score: " & score, MsgBoxStyle.Information, " Verify ")
        ElseIf ret = GrFingerXLib.GRConstants.GR_NOT_MATCH Then
            MsgBox(" Fingerprint does not match customer " & txtIDCust.Text & ". Score: " & score, MsgBoxStyle.Exclamation, " Verify ")
        End If
    End Sub

#End Region


#Region "Return Functions - Could be used for external dialogs to return to main app"
#End Region

#Region " Dealing with Hange Login Controls "

#End Region

#Region "Dealing with switching GUI functionality in Settings Page"

#End Region


End Class
