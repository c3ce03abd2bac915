Partial Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar
        Me.RibbonMenu1 = New C1.Win.C1Ribbon.RibbonMenu
        Me.visualStyleToggleGroup = New C1.Win.C1Ribbon.RibbonToggleGroup
        Me.blueStyleButton = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.silverStyleButton = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.blackStyleButton = New C1.Win.C1Ribbon.RibbonToggleButton
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat
        Me.rtabmain = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup11 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdmainadd = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdcancel = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdmainedit = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdmainupdate = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdmainsearch = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdmainscanid = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdMainDelete = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator11313 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup
        Me.RibbonSeparator1 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdmainfirst = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator1112 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdmainback = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator111 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdmainforward = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator11 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdmainlast = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator112 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdshowall = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup1121 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdmaincashcheck = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonGroup112 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdmainstart = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator122 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdmainstop = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator1142 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdmainsave = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator11212 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdmainreset = New C1.Win.C1Ribbon.RibbonButton
        Me.cmdmaindeleteimage = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator11312 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.rtabcustomer = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup1131 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdcustomersupdate = New C1.Win.C1Ribbon.RibbonButton
        Me.rtabcheckfile = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup111 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdcheckfileupdate = New C1.Win.C1Ribbon.RibbonButton
        Me.rtabreports = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup5 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdreportscustomerreport = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator21 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdreportsdailyreport = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator22 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdreportsftbreport = New C1.Win.C1Ribbon.RibbonButton
        Me.rtabconfiguration = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup41 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdconfigurationlocation = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator42 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdconfigurationcheckcasher = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator41 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdconfigurationtransmitter = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator4 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdconfigurationfingerscanner = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator6 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdconfigurationfeetable = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator5 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.RibbonGroup4 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdconfigurationsetup = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator7 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdconfigurationtest = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator8 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.rtabhelp = New C1.Win.C1Ribbon.RibbonTab
        Me.RibbonGroup113 = New C1.Win.C1Ribbon.RibbonGroup
        Me.cmdhelphowto = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator123 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdhelpsysteminformation = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator11112 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdhelpabout = New C1.Win.C1Ribbon.RibbonButton
        Me.RibbonSeparator1143 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.cmdhelponlinehelp = New C1.Win.C1Ribbon.RibbonButton
        Me.C1DockingTab1 = New C1.Win.C1Command.C1DockingTab
        Me.C1DockingTabPage1 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1Sizer1 = New C1.Win.C1Sizer.C1Sizer
        Me.lblClass = New System.Windows.Forms.Label
        Me.lblIdentificationNumber = New System.Windows.Forms.Label
        Me.lblLastName = New System.Windows.Forms.Label
        Me.lblMiddleInitial = New System.Windows.Forms.Label
        Me.Picthumbsup = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtHeight = New System.Windows.Forms.MaskedTextBox
        Me.txtPhone = New System.Windows.Forms.MaskedTextBox
        Me.txtSocial = New System.Windows.Forms.MaskedTextBox
        Me.txtBirthDate = New System.Windows.Forms.MaskedTextBox
        Me.txtZipCode = New System.Windows.Forms.MaskedTextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LogList = New System.Windows.Forms.ListBox
        Me.EnrollButton = New System.Windows.Forms.Button
        Me.C1FlexGrid1 = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.DetailsAmountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSQLDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSQLDataSet = New ObviVik.CustomerDataSQLDataSet
        Me.dtS = New System.Windows.Forms.DateTimePicker
        Me.topToolBar = New System.Windows.Forms.ToolBar
        Me.Filter = New System.Windows.Forms.ToolBarButton
        Me.Seperator1 = New System.Windows.Forms.ToolBarButton
        Me.Seperator2 = New System.Windows.Forms.ToolBarButton
        Me.All = New System.Windows.Forms.ToolBarButton
        Me.cmbCondition = New System.Windows.Forms.ComboBox
        Me.cmbSelect = New System.Windows.Forms.ComboBox
        Me.leftToolBar = New System.Windows.Forms.ToolBar
        Me.moveFirstButton = New System.Windows.Forms.ToolBarButton
        Me.movePreviousButton = New System.Windows.Forms.ToolBarButton
        Me.newButton = New System.Windows.Forms.ToolBarButton
        Me.deleteButton = New System.Windows.Forms.ToolBarButton
        Me.rightToolBar = New System.Windows.Forms.ToolBar
        Me.okButton = New System.Windows.Forms.ToolBarButton
        Me.notOkButton = New System.Windows.Forms.ToolBarButton
        Me.moveNextButton = New System.Windows.Forms.ToolBarButton
        Me.moveLastButton = New System.Windows.Forms.ToolBarButton
        Me.txtIDCust = New System.Windows.Forms.TextBox
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.lblBirthDate = New System.Windows.Forms.Label
        Me.lblPhone = New System.Windows.Forms.Label
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.lblAddress = New System.Windows.Forms.Label
        Me.txtCity = New System.Windows.Forms.TextBox
        Me.lblCity = New System.Windows.Forms.Label
        Me.txtState = New System.Windows.Forms.TextBox
        Me.lblState = New System.Windows.Forms.Label
        Me.lblZipCode = New System.Windows.Forms.Label
        Me.lblSocial = New System.Windows.Forms.Label
        Me.txtGoodStanding = New System.Windows.Forms.CheckBox
        Me.lblGoodStanding = New System.Windows.Forms.Label
        Me.txtComments = New System.Windows.Forms.TextBox
        Me.lblComments = New System.Windows.Forms.Label
        Me.txtPicture = New System.Windows.Forms.TextBox
        Me.lblPicture = New System.Windows.Forms.Label
        Me.txtStateID = New System.Windows.Forms.TextBox
        Me.lblStateID = New System.Windows.Forms.Label
        Me.txtFingerID = New System.Windows.Forms.TextBox
        Me.lblFingerID = New System.Windows.Forms.Label
        Me.txtTypeofIdentification = New System.Windows.Forms.TextBox
        Me.lblTypeofIdentification = New System.Windows.Forms.Label
        Me.txtIdentificationNumber = New System.Windows.Forms.TextBox
        Me.txtTransactionAmount = New System.Windows.Forms.TextBox
        Me.lblTransactionAmount = New System.Windows.Forms.Label
        Me.txtSuiteNumber = New System.Windows.Forms.TextBox
        Me.lblSuiteNumber = New System.Windows.Forms.Label
        Me.txtClass = New System.Windows.Forms.TextBox
        Me.txtSex = New System.Windows.Forms.TextBox
        Me.lblSex = New System.Windows.Forms.Label
        Me.lblHeight = New System.Windows.Forms.Label
        Me.txtWeight = New System.Windows.Forms.TextBox
        Me.lblWeight = New System.Windows.Forms.Label
        Me.lblECFrmStatus = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.picOutput1 = New System.Windows.Forms.PictureBox
        Me.ckAutoExtract = New System.Windows.Forms.CheckBox
        Me.ckBoxAutoIdentify = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.AxGrFingerXCtrl1 = New AxGrFingerXLib.AxGrFingerXCtrl
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.txtLastName = New System.Windows.Forms.TextBox
        Me.txtMiddleInitial = New System.Windows.Forms.TextBox
        Me.IdentifyButton = New System.Windows.Forms.Button
        Me.VerifyButton = New System.Windows.Forms.Button
        Me.ExtractButton = New System.Windows.Forms.Button
        Me.txtFilter = New System.Windows.Forms.TextBox
        Me.C1DockingTabPage2 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1Sizer2 = New C1.Win.C1Sizer.C1Sizer
        Me.C1TrueDBGridCustomer1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.CustDataBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustomerDataSQLDataSet1 = New ObviVik.CustomerDataSQLDataSet1
        Me.C1PictureBox5 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox6 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox7 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox8 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage3 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1Sizer3 = New C1.Win.C1Sizer.C1Sizer
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid
        Me.CheckMaintananceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1PictureBox9 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox10 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox11 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox12 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage4 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1Sizer4 = New C1.Win.C1Sizer.C1Sizer
        Me.C1PrintPreviewControl1 = New C1.Win.C1Preview.C1PrintPreviewControl
        Me.C1PictureBox13 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage5 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1Sizer5 = New C1.Win.C1Sizer.C1Sizer
        Me.Label72 = New System.Windows.Forms.Label
        Me.C1PictureBox17 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox18 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox19 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox20 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage6 = New C1.Win.C1Command.C1DockingTabPage
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.C1DockingTabPage7 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1InputPanel1 = New C1.Win.C1InputPanel.C1InputPanel
        Me.LocationInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrLocationInfo = New C1.Win.C1InputPanel.InputGroupHeader
        Me.navLocationInfo = New C1.Win.C1InputPanel.InputDataNavigator
        Me.cmdLocAdd = New C1.Win.C1InputPanel.InputButton
        Me.sepLine = New C1.Win.C1InputPanel.InputSeparator
        Me.lblID = New C1.Win.C1InputPanel.InputLabel
        Me.numID = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblCompanyName = New C1.Win.C1InputPanel.InputLabel
        Me.txtCompanyName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblAddress1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtAddress1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCity1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtCity1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblState1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtState1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblZipCode1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtZipCode1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblPayTo = New C1.Win.C1InputPanel.InputLabel
        Me.txtPayTo = New C1.Win.C1InputPanel.InputTextBox
        Me.lblBankName = New C1.Win.C1InputPanel.InputLabel
        Me.txtBankName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblAccountNumber = New C1.Win.C1InputPanel.InputLabel
        Me.txtAccountNumber = New C1.Win.C1InputPanel.InputTextBox
        Me.lblDeposit = New C1.Win.C1InputPanel.InputLabel
        Me.txtDeposit = New C1.Win.C1InputPanel.InputTextBox
        Me.lblLocationName = New C1.Win.C1InputPanel.InputLabel
        Me.txtLocationName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblLocationNameTwo = New C1.Win.C1InputPanel.InputLabel
        Me.txtLocationNameTwo = New C1.Win.C1InputPanel.InputTextBox
        Me.lblRoutingNumber = New C1.Win.C1InputPanel.InputLabel
        Me.txtRoutingNumber = New C1.Win.C1InputPanel.InputTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.C1PictureBox28 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox29 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox30 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage8 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1InputPanel2 = New C1.Win.C1InputPanel.C1InputPanel
        Me.CheckCasherBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrCheck_Casher = New C1.Win.C1InputPanel.InputGroupHeader
        Me.navCheck_Casher = New C1.Win.C1InputPanel.InputDataNavigator
        Me.cmdcasheradd = New C1.Win.C1InputPanel.InputButton
        Me.sepLine1 = New C1.Win.C1InputPanel.InputSeparator
        Me.lblID1 = New C1.Win.C1InputPanel.InputLabel
        Me.numID1 = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblRecordType = New C1.Win.C1InputPanel.InputLabel
        Me.txtRecordType = New C1.Win.C1InputPanel.InputTextBox
        Me.lblFEIN = New C1.Win.C1InputPanel.InputLabel
        Me.txtFEIN = New C1.Win.C1InputPanel.InputTextBox
        Me.lblSEIN = New C1.Win.C1InputPanel.InputLabel
        Me.txtSEIN = New C1.Win.C1InputPanel.InputTextBox
        Me.lblPermitNumber = New C1.Win.C1InputPanel.InputLabel
        Me.txtPermitNumber = New C1.Win.C1InputPanel.InputTextBox
        Me.lblTypeofBusiness = New C1.Win.C1InputPanel.InputLabel
        Me.txtTypeofBusiness = New C1.Win.C1InputPanel.InputTextBox
        Me.lblStreetAddress = New C1.Win.C1InputPanel.InputLabel
        Me.txtStreetAddress = New C1.Win.C1InputPanel.InputTextBox
        Me.lblSuiteNumber1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtSuiteNumber1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCity2 = New C1.Win.C1InputPanel.InputLabel
        Me.txtCity2 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblState2 = New C1.Win.C1InputPanel.InputLabel
        Me.txtState2 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblZipCode2 = New C1.Win.C1InputPanel.InputLabel
        Me.txtZipCode2 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblPhoneNumber = New C1.Win.C1InputPanel.InputLabel
        Me.txtPhoneNumber = New C1.Win.C1InputPanel.InputTextBox
        Me.lblTrans_Name = New C1.Win.C1InputPanel.InputLabel
        Me.txtTrans_Name = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCompanyName1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtCompanyName1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblLastName1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtLastName1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblFirstName1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtFirstName1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblextension = New C1.Win.C1InputPanel.InputLabel
        Me.txtextension = New C1.Win.C1InputPanel.InputTextBox
        Me.lblsequence = New C1.Win.C1InputPanel.InputLabel
        Me.txtsequence = New C1.Win.C1InputPanel.InputTextBox
        Me.C1PictureBox31 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox32 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox33 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage9 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1InputPanel3 = New C1.Win.C1InputPanel.C1InputPanel
        Me.TransmitterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.hdrTransmitter = New C1.Win.C1InputPanel.InputGroupHeader
        Me.navTransmitter = New C1.Win.C1InputPanel.InputDataNavigator
        Me.cmdtransadd = New C1.Win.C1InputPanel.InputButton
        Me.sepLine2 = New C1.Win.C1InputPanel.InputSeparator
        Me.lblID2 = New C1.Win.C1InputPanel.InputLabel
        Me.numID2 = New C1.Win.C1InputPanel.InputNumericBox
        Me.lblRecordType1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtRecordType1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblFEIN1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtFEIN1 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblTransmitterName = New C1.Win.C1InputPanel.InputLabel
        Me.txtTransmitterName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblTransmitterName2 = New C1.Win.C1InputPanel.InputLabel
        Me.txtTransmitterName2 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCompanyName2 = New C1.Win.C1InputPanel.InputLabel
        Me.txtCompanyName2 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCompanyName21 = New C1.Win.C1InputPanel.InputLabel
        Me.txtCompanyName21 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblMailingAddress = New C1.Win.C1InputPanel.InputLabel
        Me.txtMailingAddress = New C1.Win.C1InputPanel.InputTextBox
        Me.lblSuiteNumber2 = New C1.Win.C1InputPanel.InputLabel
        Me.txtSuiteNumber2 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblCity3 = New C1.Win.C1InputPanel.InputLabel
        Me.txtCity3 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblState3 = New C1.Win.C1InputPanel.InputLabel
        Me.txtState3 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblZipCode3 = New C1.Win.C1InputPanel.InputLabel
        Me.txtZipCode3 = New C1.Win.C1InputPanel.InputTextBox
        Me.lblContactPersonsLastName = New C1.Win.C1InputPanel.InputLabel
        Me.txtContactPersonsLastName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblContactPersonsFirstName = New C1.Win.C1InputPanel.InputLabel
        Me.txtContactPersonsFirstName = New C1.Win.C1InputPanel.InputTextBox
        Me.lblContactPhone = New C1.Win.C1InputPanel.InputLabel
        Me.txtContactPhone = New C1.Win.C1InputPanel.InputTextBox
        Me.lblSequence1 = New C1.Win.C1InputPanel.InputLabel
        Me.txtSequence1 = New C1.Win.C1InputPanel.InputTextBox
        Me.C1PictureBox34 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox35 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox36 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage10 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1PictureBox37 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox38 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox39 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage11 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1PictureBox40 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox41 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox42 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage12 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1PictureBox43 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox44 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox45 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage13 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1PictureBox46 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox47 = New C1.Win.C1Input.C1PictureBox
        Me.C1StatusBar8 = New C1.Win.C1Ribbon.C1StatusBar
        Me.C1PictureBox48 = New C1.Win.C1Input.C1PictureBox
        Me.C1DockingTabPage14 = New C1.Win.C1Command.C1DockingTabPage
        Me.C1PictureBox49 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox50 = New C1.Win.C1Input.C1PictureBox
        Me.C1StatusBar9 = New C1.Win.C1Ribbon.C1StatusBar
        Me.C1PictureBox51 = New C1.Win.C1Input.C1PictureBox
        Me.LocationInfoBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1Sizer7 = New C1.Win.C1Sizer.C1Sizer
        Me.C1PictureBox4 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox25 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox26 = New C1.Win.C1Input.C1PictureBox
        Me.C1PictureBox27 = New C1.Win.C1Input.C1PictureBox
        Me.C1StatusBar1 = New C1.Win.C1Ribbon.C1StatusBar
        Me.recordLabel = New C1.Win.C1Ribbon.RibbonLabel
        Me.RibbonSeparator10 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.Initialize = New C1.Win.C1Ribbon.RibbonLabel
        Me.RibbonSeparator9 = New C1.Win.C1Ribbon.RibbonSeparator
        Me.FingerStatus = New C1.Win.C1Ribbon.RibbonLabel
        Me.CustDataTableAdapter = New ObviVik.CustomerDataSQLDataSetTableAdapters.CustDataTableAdapter
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.DetailsAmountsTableAdapter = New ObviVik.CustomerDataSQLDataSetTableAdapters.DetailsAmountsTableAdapter
        Me.TransmitterTableAdapter = New ObviVik.CustomerDataSQLDataSetTableAdapters.TransmitterTableAdapter
        Me.CheckMaintananceTableAdapter = New ObviVik.CustomerDataSQLDataSetTableAdapters.CheckMaintananceTableAdapter
        Me.CheckMaintananceBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Check_CasherTableAdapter = New ObviVik.CustomerDataSQLDataSetTableAdapters.Check_CasherTableAdapter
        Me.LocationInfoTableAdapter = New ObviVik.CustomerDataSQLDataSetTableAdapters.LocationInfoTableAdapter
        Me.C1SizerLight1 = New C1.Win.C1Sizer.C1SizerLight(Me.components)
        Me.CustDataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CustDataTableAdapter1 = New ObviVik.CustomerDataSQLDataSet1TableAdapters.CustDataTableAdapter
        Me.CustomerReport = New C1.C1Report.C1Report
        Me.CheckReport = New C1.C1Report.C1Report
        CType(Me.C1Ribbon1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1DockingTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab1.SuspendLayout()
        Me.C1DockingTabPage1.SuspendLayout()
        CType(Me.C1Sizer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer1.SuspendLayout()
        CType(Me.Picthumbsup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1FlexGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsAmountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSQLDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSQLDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOutput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxGrFingerXCtrl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage2.SuspendLayout()
        CType(Me.C1Sizer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer2.SuspendLayout()
        CType(Me.C1TrueDBGridCustomer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustDataBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerDataSQLDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage3.SuspendLayout()
        CType(Me.C1Sizer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer3.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckMaintananceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage4.SuspendLayout()
        CType(Me.C1Sizer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer4.SuspendLayout()
        CType(Me.C1PrintPreviewControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PrintPreviewControl1.PreviewPane, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1PrintPreviewControl1.SuspendLayout()
        CType(Me.C1PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage5.SuspendLayout()
        CType(Me.C1Sizer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer5.SuspendLayout()
        CType(Me.C1PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage6.SuspendLayout()
        Me.C1DockingTabPage7.SuspendLayout()
        CType(Me.C1InputPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage8.SuspendLayout()
        CType(Me.C1InputPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckCasherBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage9.SuspendLayout()
        CType(Me.C1InputPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransmitterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage10.SuspendLayout()
        CType(Me.C1PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage11.SuspendLayout()
        CType(Me.C1PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage12.SuspendLayout()
        CType(Me.C1PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage13.SuspendLayout()
        CType(Me.C1PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1StatusBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTabPage14.SuspendLayout()
        CType(Me.C1PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1StatusBar9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationInfoBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1Sizer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1Sizer7.SuspendLayout()
        CType(Me.C1PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckMaintananceBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1SizerLight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustDataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckReport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1Ribbon1
        '
        Me.C1Ribbon1.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.C1Ribbon1.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.C1Ribbon1.Location = New System.Drawing.Point(0, 0)
        Me.C1Ribbon1.Name = "C1Ribbon1"
        Me.C1Ribbon1.QatHolder = Me.RibbonQat1
        Me.C1Ribbon1.Size = New System.Drawing.Size(1202, 141)
        Me.C1Ribbon1.TabIndex = 0
        Me.C1Ribbon1.Tabs.Add(Me.rtabmain)
        Me.C1Ribbon1.Tabs.Add(Me.rtabcustomer)
        Me.C1Ribbon1.Tabs.Add(Me.rtabcheckfile)
        Me.C1Ribbon1.Tabs.Add(Me.rtabreports)
        Me.C1Ribbon1.Tabs.Add(Me.rtabconfiguration)
        Me.C1Ribbon1.Tabs.Add(Me.rtabhelp)
        '
        'RibbonApplicationMenu1
        '
        Me.RibbonApplicationMenu1.ID = "RibbonApplicationMenu1"
        Me.RibbonApplicationMenu1.LargeImage = CType(resources.GetObject("RibbonApplicationMenu1.LargeImage"), System.Drawing.Image)
        '
        'RibbonConfigToolBar1
        '
        Me.RibbonConfigToolBar1.ID = "RibbonConfigToolBar1"
        Me.RibbonConfigToolBar1.Items.Add(Me.RibbonMenu1)
        '
        'RibbonMenu1
        '
        Me.RibbonMenu1.ID = "RibbonMenu1"
        Me.RibbonMenu1.Items.Add(Me.visualStyleToggleGroup)
        Me.RibbonMenu1.SmallImage = CType(resources.GetObject("RibbonMenu1.SmallImage"), System.Drawing.Image)
        Me.RibbonMenu1.Text = "Style"
        Me.RibbonMenu1.ToolTip = "Color Scheme"
        '
        'visualStyleToggleGroup
        '
        Me.visualStyleToggleGroup.AllowAllButtonsUp = False
        Me.visualStyleToggleGroup.ID = "visualStyleToggleGroup"
        Me.visualStyleToggleGroup.Items.Add(Me.blueStyleButton)
        Me.visualStyleToggleGroup.Items.Add(Me.silverStyleButton)
        Me.visualStyleToggleGroup.Items.Add(Me.blackStyleButton)
        '
        'blueStyleButton
        '
        Me.blueStyleButton.ID = "blueStyleButton"
        Me.blueStyleButton.Text = "Blue"
        '
        'silverStyleButton
        '
        Me.silverStyleButton.ID = "silverStyleButton"
        Me.silverStyleButton.Text = "Silver"
        '
        'blackStyleButton
        '
        Me.blackStyleButton.ID = "blackStyleButton"
        Me.blackStyleButton.Text = "Black"
        '
        'RibbonQat1
        '
        Me.RibbonQat1.ID = "RibbonQat1"
        '
        'rtabmain
        '
        Me.rtabmain.Groups.Add(Me.RibbonGroup11)
        Me.rtabmain.Groups.Add(Me.RibbonGroup1)
        Me.rtabmain.Groups.Add(Me.RibbonGroup1121)
        Me.rtabmain.Groups.Add(Me.RibbonGroup112)
        Me.rtabmain.ID = "rtabmain"
        Me.rtabmain.Text = "Main"
        '
        'RibbonGroup11
        '
        Me.RibbonGroup11.ID = "RibbonGroup11"
        Me.RibbonGroup11.Items.Add(Me.cmdmainadd)
        Me.RibbonGroup11.Items.Add(Me.cmdcancel)
        Me.RibbonGroup11.Items.Add(Me.cmdmainedit)
        Me.RibbonGroup11.Items.Add(Me.cmdmainupdate)
        Me.RibbonGroup11.Items.Add(Me.cmdmainsearch)
        Me.RibbonGroup11.Items.Add(Me.cmdmainscanid)
        Me.RibbonGroup11.Items.Add(Me.cmdMainDelete)
        Me.RibbonGroup11.Items.Add(Me.RibbonSeparator11313)
        Me.RibbonGroup11.Text = "Record"
        '
        'cmdmainadd
        '
        Me.cmdmainadd.ID = "cmdmainadd"
        Me.cmdmainadd.LargeImage = CType(resources.GetObject("cmdmainadd.LargeImage"), System.Drawing.Image)
        Me.cmdmainadd.SmallImage = CType(resources.GetObject("cmdmainadd.SmallImage"), System.Drawing.Image)
        Me.cmdmainadd.Text = "   Add [F1]"
        Me.cmdmainadd.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'cmdcancel
        '
        Me.cmdcancel.ID = "cmdcancel"
        Me.cmdcancel.LargeImage = CType(resources.GetObject("cmdcancel.LargeImage"), System.Drawing.Image)
        Me.cmdcancel.SmallImage = CType(resources.GetObject("cmdcancel.SmallImage"), System.Drawing.Image)
        Me.cmdcancel.Text = "Cancel [F2]"
        Me.cmdcancel.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'cmdmainedit
        '
        Me.cmdmainedit.ID = "cmdmainedit"
        Me.cmdmainedit.LargeImage = CType(resources.GetObject("cmdmainedit.LargeImage"), System.Drawing.Image)
        Me.cmdmainedit.SmallImage = CType(resources.GetObject("cmdmainedit.SmallImage"), System.Drawing.Image)
        Me.cmdmainedit.Text = "   Edit [F3]"
        Me.cmdmainedit.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'cmdmainupdate
        '
        Me.cmdmainupdate.ID = "cmdmainupdate"
        Me.cmdmainupdate.LargeImage = CType(resources.GetObject("cmdmainupdate.LargeImage"), System.Drawing.Image)
        Me.cmdmainupdate.SmallImage = CType(resources.GetObject("cmdmainupdate.SmallImage"), System.Drawing.Image)
        Me.cmdmainupdate.Text = "Update [F4]"
        Me.cmdmainupdate.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'cmdmainsearch
        '
        Me.cmdmainsearch.ID = "cmdmainsearch"
        Me.cmdmainsearch.LargeImage = CType(resources.GetObject("cmdmainsearch.LargeImage"), System.Drawing.Image)
        Me.cmdmainsearch.SmallImage = CType(resources.GetObject("cmdmainsearch.SmallImage"), System.Drawing.Image)
        Me.cmdmainsearch.Text = "Search [F5]"
        Me.cmdmainsearch.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'cmdmainscanid
        '
        Me.cmdmainscanid.ID = "cmdmainscanid"
        Me.cmdmainscanid.LargeImage = CType(resources.GetObject("cmdmainscanid.LargeImage"), System.Drawing.Image)
        Me.cmdmainscanid.SmallImage = CType(resources.GetObject("cmdmainscanid.SmallImage"), System.Drawing.Image)
        Me.cmdmainscanid.Text = "Scan ID  [F6]  "
        Me.cmdmainscanid.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'cmdMainDelete
        '
        Me.cmdMainDelete.ID = "cmdMainDelete"
        Me.cmdMainDelete.LargeImage = CType(resources.GetObject("cmdMainDelete.LargeImage"), System.Drawing.Image)
        Me.cmdMainDelete.SmallImage = CType(resources.GetObject("cmdMainDelete.SmallImage"), System.Drawing.Image)
        Me.cmdMainDelete.Text = "Delete"
        Me.cmdMainDelete.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        Me.cmdMainDelete.ToolTip = "Delete Current Record"
        '
        'RibbonSeparator11313
        '
        Me.RibbonSeparator11313.ID = "RibbonSeparator11313"
        '
        'RibbonGroup1
        '
        Me.RibbonGroup1.ID = "RibbonGroup1"
        Me.RibbonGroup1.Items.Add(Me.RibbonSeparator1)
        Me.RibbonGroup1.Items.Add(Me.cmdmainfirst)
        Me.RibbonGroup1.Items.Add(Me.RibbonSeparator1112)
        Me.RibbonGroup1.Items.Add(Me.cmdmainback)
        Me.RibbonGroup1.Items.Add(Me.RibbonSeparator111)
        Me.RibbonGroup1.Items.Add(Me.cmdmainforward)
        Me.RibbonGroup1.Items.Add(Me.RibbonSeparator11)
        Me.RibbonGroup1.Items.Add(Me.cmdmainlast)
        Me.RibbonGroup1.Items.Add(Me.RibbonSeparator112)
        Me.RibbonGroup1.Items.Add(Me.cmdshowall)
        Me.RibbonGroup1.Text = "Navigation"
        '
        'RibbonSeparator1
        '
        Me.RibbonSeparator1.ID = "RibbonSeparator1"
        '
        'cmdmainfirst
        '
        Me.cmdmainfirst.ID = "cmdmainfirst"
        Me.cmdmainfirst.LargeImage = CType(resources.GetObject("cmdmainfirst.LargeImage"), System.Drawing.Image)
        Me.cmdmainfirst.SmallImage = CType(resources.GetObject("cmdmainfirst.SmallImage"), System.Drawing.Image)
        '
        'RibbonSeparator1112
        '
        Me.RibbonSeparator1112.ID = "RibbonSeparator1112"
        '
        'cmdmainback
        '
        Me.cmdmainback.ID = "cmdmainback"
        Me.cmdmainback.LargeImage = CType(resources.GetObject("cmdmainback.LargeImage"), System.Drawing.Image)
        Me.cmdmainback.SmallImage = CType(resources.GetObject("cmdmainback.SmallImage"), System.Drawing.Image)
        '
        'RibbonSeparator111
        '
        Me.RibbonSeparator111.ID = "RibbonSeparator111"
        '
        'cmdmainforward
        '
        Me.cmdmainforward.ID = "cmdmainforward"
        Me.cmdmainforward.LargeImage = CType(resources.GetObject("cmdmainforward.LargeImage"), System.Drawing.Image)
        Me.cmdmainforward.SmallImage = CType(resources.GetObject("cmdmainforward.SmallImage"), System.Drawing.Image)
        '
        'RibbonSeparator11
        '
        Me.RibbonSeparator11.ID = "RibbonSeparator11"
        '
        'cmdmainlast
        '
        Me.cmdmainlast.ID = "cmdmainlast"
        Me.cmdmainlast.LargeImage = CType(resources.GetObject("cmdmainlast.LargeImage"), System.Drawing.Image)
        Me.cmdmainlast.SmallImage = CType(resources.GetObject("cmdmainlast.SmallImage"), System.Drawing.Image)
        '
        'RibbonSeparator112
        '
        Me.RibbonSeparator112.ID = "RibbonSeparator112"
        '
        'cmdshowall
        '
        Me.cmdshowall.ID = "cmdshowall"
        Me.cmdshowall.LargeImage = CType(resources.GetObject("cmdshowall.LargeImage"), System.Drawing.Image)
        Me.cmdshowall.SmallImage = CType(resources.GetObject("cmdshowall.SmallImage"), System.Drawing.Image)
        Me.cmdshowall.Text = "All"
        Me.cmdshowall.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'RibbonGroup1121
        '
        Me.RibbonGroup1121.ID = "RibbonGroup1121"
        Me.RibbonGroup1121.Items.Add(Me.cmdmaincashcheck)
        Me.RibbonGroup1121.Text = "Check"
        '
        'cmdmaincashcheck
        '
        Me.cmdmaincashcheck.ID = "cmdmaincashcheck"
        Me.cmdmaincashcheck.LargeImage = CType(resources.GetObject("cmdmaincashcheck.LargeImage"), System.Drawing.Image)
        Me.cmdmaincashcheck.SmallImage = CType(resources.GetObject("cmdmaincashcheck.SmallImage"), System.Drawing.Image)
        Me.cmdmaincashcheck.Text = "Cash Check [F7]"
        Me.cmdmaincashcheck.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'RibbonGroup112
        '
        Me.RibbonGroup112.ID = "RibbonGroup112"
        Me.RibbonGroup112.Items.Add(Me.cmdmainstart)
        Me.RibbonGroup112.Items.Add(Me.RibbonSeparator122)
        Me.RibbonGroup112.Items.Add(Me.cmdmainstop)
        Me.RibbonGroup112.Items.Add(Me.RibbonSeparator1142)
        Me.RibbonGroup112.Items.Add(Me.cmdmainsave)
        Me.RibbonGroup112.Items.Add(Me.RibbonSeparator11212)
        Me.RibbonGroup112.Items.Add(Me.cmdmainreset)
        Me.RibbonGroup112.Items.Add(Me.cmdmaindeleteimage)
        Me.RibbonGroup112.Items.Add(Me.RibbonSeparator11312)
        Me.RibbonGroup112.Text = "Imaging"
        '
        'cmdmainstart
        '
        Me.cmdmainstart.ID = "cmdmainstart"
        Me.cmdmainstart.LargeImage = CType(resources.GetObject("cmdmainstart.LargeImage"), System.Drawing.Image)
        Me.cmdmainstart.SmallImage = CType(resources.GetObject("cmdmainstart.SmallImage"), System.Drawing.Image)
        Me.cmdmainstart.Text = "Start"
        Me.cmdmainstart.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'RibbonSeparator122
        '
        Me.RibbonSeparator122.ID = "RibbonSeparator122"
        '
        'cmdmainstop
        '
        Me.cmdmainstop.ID = "cmdmainstop"
        Me.cmdmainstop.LargeImage = CType(resources.GetObject("cmdmainstop.LargeImage"), System.Drawing.Image)
        Me.cmdmainstop.SmallImage = CType(resources.GetObject("cmdmainstop.SmallImage"), System.Drawing.Image)
        Me.cmdmainstop.Text = "Stop"
        Me.cmdmainstop.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'RibbonSeparator1142
        '
        Me.RibbonSeparator1142.ID = "RibbonSeparator1142"
        '
        'cmdmainsave
        '
        Me.cmdmainsave.ID = "cmdmainsave"
        Me.cmdmainsave.LargeImage = CType(resources.GetObject("cmdmainsave.LargeImage"), System.Drawing.Image)
        Me.cmdmainsave.SmallImage = CType(resources.GetObject("cmdmainsave.SmallImage"), System.Drawing.Image)
        Me.cmdmainsave.Text = "Save"
        Me.cmdmainsave.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'RibbonSeparator11212
        '
        Me.RibbonSeparator11212.ID = "RibbonSeparator11212"
        '
        'cmdmainreset
        '
        Me.cmdmainreset.ID = "cmdmainreset"
        Me.cmdmainreset.LargeImage = CType(resources.GetObject("cmdmainreset.LargeImage"), System.Drawing.Image)
        Me.cmdmainreset.SmallImage = CType(resources.GetObject("cmdmainreset.SmallImage"), System.Drawing.Image)
        Me.cmdmainreset.Text = "Reset"
        Me.cmdmainreset.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'cmdmaindeleteimage
        '
        Me.cmdmaindeleteimage.ID = "cmdmaindeleteimage"
        Me.cmdmaindeleteimage.LargeImage = CType(resources.GetObject("cmdmaindeleteimage.LargeImage"), System.Drawing.Image)
        Me.cmdmaindeleteimage.SmallImage = CType(resources.GetObject("cmdmaindeleteimage.SmallImage"), System.Drawing.Image)
        Me.cmdmaindeleteimage.Text = "Delete"
        Me.cmdmaindeleteimage.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'RibbonSeparator11312
        '
        Me.RibbonSeparator11312.ID = "RibbonSeparator11312"
        '
        'rtabcustomer
        '
        Me.rtabcustomer.Groups.Add(Me.RibbonGroup1131)
        Me.rtabcustomer.ID = "rtabcustomer"
        Me.rtabcustomer.Text = "Customers"
        '
        'RibbonGroup1131
        '
        Me.RibbonGroup1131.ID = "RibbonGroup1131"
        Me.RibbonGroup1131.Items.Add(Me.cmdcustomersupdate)
        Me.RibbonGroup1131.Text = "Customer"
        '
        'cmdcustomersupdate
        '
        Me.cmdcustomersupdate.ID = "cmdcustomersupdate"
        Me.cmdcustomersupdate.LargeImage = CType(resources.GetObject("cmdcustomersupdate.LargeImage"), System.Drawing.Image)
        Me.cmdcustomersupdate.SmallImage = CType(resources.GetObject("cmdcustomersupdate.SmallImage"), System.Drawing.Image)
        Me.cmdcustomersupdate.Text = "Update"
        Me.cmdcustomersupdate.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'rtabcheckfile
        '
        Me.rtabcheckfile.Groups.Add(Me.RibbonGroup111)
        Me.rtabcheckfile.ID = "rtabcheckfile"
        Me.rtabcheckfile.Text = "Check File"
        '
        'RibbonGroup111
        '
        Me.RibbonGroup111.ID = "RibbonGroup111"
        Me.RibbonGroup111.Items.Add(Me.cmdcheckfileupdate)
        Me.RibbonGroup111.Text = "Checking Account Settings"
        '
        'cmdcheckfileupdate
        '
        Me.cmdcheckfileupdate.ID = "cmdcheckfileupdate"
        Me.cmdcheckfileupdate.LargeImage = CType(resources.GetObject("cmdcheckfileupdate.LargeImage"), System.Drawing.Image)
        Me.cmdcheckfileupdate.SmallImage = CType(resources.GetObject("cmdcheckfileupdate.SmallImage"), System.Drawing.Image)
        Me.cmdcheckfileupdate.Text = "Update"
        Me.cmdcheckfileupdate.TextImageRelation = C1.Win.C1Ribbon.TextImageRelation.ImageAboveText
        '
        'rtabreports
        '
        Me.rtabreports.Groups.Add(Me.RibbonGroup5)
        Me.rtabreports.ID = "rtabreports"
        Me.rtabreports.Text = "Reports"
        '
        'RibbonGroup5
        '
        Me.RibbonGroup5.ID = "RibbonGroup5"
        Me.RibbonGroup5.Items.Add(Me.cmdreportscustomerreport)
        Me.RibbonGroup5.Items.Add(Me.RibbonSeparator21)
        Me.RibbonGroup5.Items.Add(Me.cmdreportsdailyreport)
        Me.RibbonGroup5.Items.Add(Me.RibbonSeparator22)
        Me.RibbonGroup5.Items.Add(Me.cmdreportsftbreport)
        Me.RibbonGroup5.Text = resources.GetString("RibbonGroup5.Text")
        '
        'cmdreportscustomerreport
        '
        Me.cmdreportscustomerreport.ID = "cmdreportscustomerreport"
        Me.cmdreportscustomerreport.LargeImage = CType(resources.GetObject("cmdreportscustomerreport.LargeImage"), System.Drawing.Image)
        Me.cmdreportscustomerreport.SmallImage = CType(resources.GetObject("cmdreportscustomerreport.SmallImage"), System.Drawing.Image)
        Me.cmdreportscustomerreport.Text = "               Customer Report              "
        '
        'RibbonSeparator21
        '
        Me.RibbonSeparator21.ID = "RibbonSeparator21"
        '
        'cmdreportsdailyreport
        '
        Me.cmdreportsdailyreport.ID = "cmdreportsdailyreport"
        Me.cmdreportsdailyreport.LargeImage = CType(resources.GetObject("cmdreportsdailyreport.LargeImage"), System.Drawing.Image)
        Me.cmdreportsdailyreport.SmallImage = CType(resources.GetObject("cmdreportsdailyreport.SmallImage"), System.Drawing.Image)
        Me.cmdreportsdailyreport.Text = "               Checks Report              "
        '
        'RibbonSeparator22
        '
        Me.RibbonSeparator22.ID = "RibbonSeparator22"
        '
        'cmdreportsftbreport
        '
        Me.cmdreportsftbreport.ID = "cmdreportsftbreport"
        Me.cmdreportsftbreport.LargeImage = CType(resources.GetObject("cmdreportsftbreport.LargeImage"), System.Drawing.Image)
        Me.cmdreportsftbreport.SmallImage = CType(resources.GetObject("cmdreportsftbreport.SmallImage"), System.Drawing.Image)
        Me.cmdreportsftbreport.Text = "              FTB Report               "
        '
        'rtabconfiguration
        '
        Me.rtabconfiguration.Groups.Add(Me.RibbonGroup41)
        Me.rtabconfiguration.Groups.Add(Me.RibbonGroup4)
        Me.rtabconfiguration.ID = "rtabconfiguration"
        Me.rtabconfiguration.Text = "Configuration"
        '
        'RibbonGroup41
        '
        Me.RibbonGroup41.ID = "RibbonGroup41"
        Me.RibbonGroup41.Items.Add(Me.cmdconfigurationlocation)
        Me.RibbonGroup41.Items.Add(Me.RibbonSeparator42)
        Me.RibbonGroup41.Items.Add(Me.cmdconfigurationcheckcasher)
        Me.RibbonGroup41.Items.Add(Me.RibbonSeparator41)
        Me.RibbonGroup41.Items.Add(Me.cmdconfigurationtransmitter)
        Me.RibbonGroup41.Items.Add(Me.RibbonSeparator4)
        Me.RibbonGroup41.Items.Add(Me.cmdconfigurationfingerscanner)
        Me.RibbonGroup41.Items.Add(Me.RibbonSeparator6)
        Me.RibbonGroup41.Items.Add(Me.cmdconfigurationfeetable)
        Me.RibbonGroup41.Items.Add(Me.RibbonSeparator5)
        Me.RibbonGroup41.Text = "Location Setup"
        '
        'cmdconfigurationlocation
        '
        Me.cmdconfigurationlocation.ID = "cmdconfigurationlocation"
        Me.cmdconfigurationlocation.LargeImage = CType(resources.GetObject("cmdconfigurationlocation.LargeImage"), System.Drawing.Image)
        Me.cmdconfigurationlocation.SmallImage = CType(resources.GetObject("cmdconfigurationlocation.SmallImage"), System.Drawing.Image)
        Me.cmdconfigurationlocation.Text = "Location"
        '
        'RibbonSeparator42
        '
        Me.RibbonSeparator42.ID = "RibbonSeparator42"
        '
        'cmdconfigurationcheckcasher
        '
        Me.cmdconfigurationcheckcasher.ID = "cmdconfigurationcheckcasher"
        Me.cmdconfigurationcheckcasher.LargeImage = CType(resources.GetObject("cmdconfigurationcheckcasher.LargeImage"), System.Drawing.Image)
        Me.cmdconfigurationcheckcasher.SmallImage = CType(resources.GetObject("cmdconfigurationcheckcasher.SmallImage"), System.Drawing.Image)
        Me.cmdconfigurationcheckcasher.Text = "Check Casher"
        '
        'RibbonSeparator41
        '
        Me.RibbonSeparator41.ID = "RibbonSeparator41"
        '
        'cmdconfigurationtransmitter
        '
        Me.cmdconfigurationtransmitter.ID = "cmdconfigurationtransmitter"
        Me.cmdconfigurationtransmitter.LargeImage = CType(resources.GetObject("cmdconfigurationtransmitter.LargeImage"), System.Drawing.Image)
        Me.cmdconfigurationtransmitter.SmallImage = CType(resources.GetObject("cmdconfigurationtransmitter.SmallImage"), System.Drawing.Image)
        Me.cmdconfigurationtransmitter.Text = "Transmitter"
        '
        'RibbonSeparator4
        '
        Me.RibbonSeparator4.ID = "RibbonSeparator4"
        '
        'cmdconfigurationfingerscanner
        '
        Me.cmdconfigurationfingerscanner.ID = "cmdconfigurationfingerscanner"
        Me.cmdconfigurationfingerscanner.LargeImage = CType(resources.GetObject("cmdconfigurationfingerscanner.LargeImage"), System.Drawing.Image)
        Me.cmdconfigurationfingerscanner.SmallImage = CType(resources.GetObject("cmdconfigurationfingerscanner.SmallImage"), System.Drawing.Image)
        Me.cmdconfigurationfingerscanner.Text = "Finger Scanner"
        '
        'RibbonSeparator6
        '
        Me.RibbonSeparator6.ID = "RibbonSeparator6"
        '
        'cmdconfigurationfeetable
        '
        Me.cmdconfigurationfeetable.ID = "cmdconfigurationfeetable"
        Me.cmdconfigurationfeetable.LargeImage = CType(resources.GetObject("cmdconfigurationfeetable.LargeImage"), System.Drawing.Image)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
