' Declares the main ribbon window's controls and the form-level state its event code shares. The
' ribbon's tabs hold buttons for record navigation, editing, capture, reports, configuration and
' help. Docking tab pages hold picture boxes in sizers, person-detail text and masked boxes,
' classic WinForms toolbars with filter inputs, a flex grid with a BindingSource and typed table
' adapter, and an input panel of transmitter fields. Each control is declared WithEvents, so
' handlers in the other part of this partial class can attach with Handles clauses. With Option
' Strict and Option Explicit on, every variable must be declared and narrowing conversions need
' explicit casts.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Ribbon host for the tabs and groups declared below; the form inherits C1RibbonForm, the base
    ''' the C1 ribbon is designed to share the window frame with.
    ''' </summary>
    Friend WithEvents C1Ribbon1 As C1.Win.C1Ribbon.C1Ribbon
    ''' <summary>
    ''' Application menu, configuration toolbar and quick access toolbar are the standard fixed
    ''' parts of a C1Ribbon, apart from its tabs.
    ''' </summary>
    Friend WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    ''' <summary>
    ''' Ribbon tab that holds the record navigation, editing and capture groups; the other RibbonTab
    ''' fields each back one more tab.
    ''' </summary>
    Friend WithEvents rtabmain As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonGroup1 As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' First of the four navigation buttons (first, back, forward, last). Assigning a new instance
    ''' to any WithEvents field detaches Handles-clause handlers from the old object and attaches
    ''' them to the new one.
    ''' </summary>
    Friend WithEvents cmdmainfirst As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rtabcheckfile As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents rtabconfiguration As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents rtabhelp As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonSeparator1 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdmainback As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdmainforward As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator11 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdmainlast As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator111 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator112 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonGroup11 As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' Add, edit, update and search share one group; only their declarations appear here, so any
    ''' enabling order between them lives in the handlers.
    ''' </summary>
    Friend WithEvents cmdmainadd As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdmainedit As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdmainupdate As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdmainsearch As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents rtabcustomer As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents rtabreports As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonGroup4 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonGroup111 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdcheckfileupdate As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup112 As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' Start and stop are separate buttons, so each needs its own handler; neither is a toggle.
    ''' </summary>
    Friend WithEvents cmdmainstart As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator122 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdmainstop As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator1142 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdmainsave As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator11212 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdmaindeleteimage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator11312 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonGroup1121 As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' Buttons for the cash-check and ID-scan actions, grouped apart from the save and delete-image
    ''' buttons.
    ''' </summary>
    Friend WithEvents cmdmaincashcheck As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdmainscanid As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator11313 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator1112 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonGroup5 As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' Report buttons on the reports tab; each is an independent RibbonButton with its own Click
    ''' event.
    ''' </summary>
    Friend WithEvents cmdreportsdailyreport As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator21 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdreportscustomerreport As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator22 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdreportsftbreport As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' Configuration tab buttons; every one is a plain RibbonButton, so none keeps a pressed state
    ''' between clicks.
    ''' </summary>
    Friend WithEvents cmdconfigurationsetup As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdconfigurationtest As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup41 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdconfigurationlocation As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdconfigurationcheckcasher As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdconfigurationtransmitter As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdconfigurationfeetable As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents cmdconfigurationfingerscanner As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup1131 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents cmdcustomersupdate As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator4 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator6 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator5 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator7 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator8 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonGroup113 As C1.Win.C1Ribbon.RibbonGroup
    ''' <summary>
    ''' Help tab buttons; separators between them only affect layout.
    ''' </summary>
    Friend WithEvents cmdhelphowto As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator123 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdhelpsysteminformation As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator11112 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdhelpabout As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonSeparator1143 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents cmdhelponlinehelp As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' Container for the thirteen C1DockingTabPage fields declared in this class; the pages appear
    ''' as tabs in the order the designer adds them.
    ''' </summary>
    Friend WithEvents C1DockingTab1 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents C1DockingTabPage2 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage3 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage4 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage5 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage6 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents RibbonSeparator42 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents RibbonSeparator41 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents C1DockingTabPage1 As C1.Win.C1Command.C1DockingTabPage
    ''' <summary>
    ''' Each C1Sizer lays out its child picture boxes in a grid that resizes with the sizer, so box
    ''' sizes follow the window rather than fixed pixel values.
    ''' </summary>
    Friend WithEvents C1Sizer2 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1PictureBox5 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox6 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox7 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox8 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1Sizer3 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1PictureBox9 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox10 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox11 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox12 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1Sizer4 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1PictureBox13 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1Sizer5 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1PictureBox17 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox18 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox19 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox20 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents cmdmainreset As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents C1Sizer7 As C1.Win.C1Sizer.C1Sizer
    Friend WithEvents C1PictureBox4 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox25 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox26 As C1.Win.C1Input.C1PictureBox
    Friend WithEvents C1PictureBox27 As C1.Win.C1Input.C1PictureBox
    ''' <summary>
    ''' Status bar at the bottom of the ribbon form; it is a C1Ribbon status bar rather than a
    ''' WinForms StatusStrip.
    ''' </summary>
    Friend WithEvents C1StatusBar1 As C1.Win.C1Ribbon.C1StatusBar
    Friend WithEvents C1DockingTabPage7 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage8 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage9 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage10 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage11 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage12 As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1DockingTabPage13 As C1.Win.C1Command.C1DockingTabPage
    ''' <summary>
    ''' Person-detail fields on a docking page; txtHeight is a MaskedTextBox while txtWeight is a
    ''' plain TextBox, so only height input is constrained by a mask.
    ''' </summary>
    Friend WithEvents lblTypeofIdentification As System.Windows.Forms.Label
    Friend WithEvents txtIdentificationNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblIdentificationNumber As System.Windows.Forms.Label
    Friend WithEvents txtTransactionAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblTransactionAmount As System.Windows.Forms.Label
    Friend WithEvents txtMiddleInitial As System.Windows.Forms.TextBox
    Friend WithEvents lblMiddleInitial As System.Windows.Forms.Label
    Friend WithEvents txtSuiteNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblSuiteNumber As System.Windows.Forms.Label
    Friend WithEvents txtClass As System.Windows.Forms.TextBox
    Friend WithEvents lblClass As System.Windows.Forms.Label
    Friend WithEvents txtSex As System.Windows.Forms.TextBox
    Friend WithEvents lblSex As System.Windows.Forms.Label
    Friend WithEvents lblHeight As System.Windows.Forms.Label
    Friend WithEvents txtWeight As System.Windows.Forms.TextBox
    Friend WithEvents lblWeight As System.Windows.Forms.Label
    Friend WithEvents lblECFrmStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Classic System.Windows.Forms toolbars: ToolBarButton has no Click event of its own, so
    ''' handlers must use the owning toolbar's ButtonClick event and test e.Button.
    ''' </summary>
    Friend WithEvents leftToolBar As System.Windows.Forms.ToolBar
    Friend WithEvents moveFirstButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents movePreviousButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents newButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents deleteButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents rightToolBar As System.Windows.Forms.ToolBar
    ''' <summary>
    ''' The OK and not-OK buttons sit on the right toolbar with next and last, so one ButtonClick
    ''' handler on rightToolBar must tell all four apart.
    ''' </summary>
    Friend WithEvents okButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents notOkButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents moveNextButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents moveLastButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents topToolBar As System.Windows.Forms.ToolBar
    ''' <summary>
    ''' Filter and All sit on the top toolbar together with two separator buttons, which also raise
    ''' nothing useful through ButtonClick.
    ''' </summary>
    Friend WithEvents Filter As System.Windows.Forms.ToolBarButton
    Friend WithEvents Seperator1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents Seperator2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents All As System.Windows.Forms.ToolBarButton
    ''' <summary>
    ''' Two combo boxes and a text box sit next to the Filter and All buttons as filter inputs.
    ''' </summary>
    Friend WithEvents cmbCondition As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSelect As System.Windows.Forms.ComboBox
    Friend WithEvents txtFilter As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ErrorProvider shows an icon beside any control passed to SetError with non-empty text;
    ''' passing an empty string clears it.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    ''' <summary>
    ''' A ToolBar shows button images by index from its ImageList property, so reordering images
    ''' here changes which picture each button displays.
    ''' </summary>
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Date picker whose Value is always a valid DateTime, so it never yields an empty date.
    ''' </summary>
    Friend WithEvents dtS As System.Windows.Forms.DateTimePicker
    Friend WithEvents C1FlexGrid1 As C1.Win.C1FlexGrid.C1FlexGrid
    ''' <summary>
    ''' A BindingSource keeps the current position, sort and Filter for its data; every control
    ''' bound to it sees changes made through it.
    ''' </summary>
    Friend WithEvents DetailsAmountsBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Generated typed-DataSet table adapter; its Fill and Update methods work on the matching
    ''' DataTable of that DataSet, independently of the SqlClient fields declared below.
    ''' </summary>
    Friend WithEvents DetailsAmountsTableAdapter As ObviVik.CustomerDataSQLDataSetTableAdapters.DetailsAmountsTableAdapter
    Friend WithEvents cmdcancel As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' Verify, Enroll and Identify are standard WinForms buttons, so they raise Click and can be
    ''' disabled through Enabled independently of the ribbon.
    ''' </summary>
    Friend WithEvents VerifyButton As System.Windows.Forms.Button
    Friend WithEvents EnrollButton As System.Windows.Forms.Button
    Friend WithEvents cmdshowall As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents IdentifyButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Ribbon labels display text only and raise no click action, so updating them is done by
    ''' setting Text from code.
    ''' </summary>
    Friend WithEvents recordLabel As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents RibbonSeparator9 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents FingerStatus As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents RibbonSeparator10 As C1.Win.C1Ribbon.RibbonSeparator
    Friend WithEvents Initialize As C1.Win.C1Ribbon.RibbonLabel
    ''' <summary>
    ''' Print preview control; it shows whatever document is assigned to its preview, so it stays
    ''' blank until one is set.
    ''' </summary>
    Friend WithEvents C1PrintPreviewControl1 As C1.Win.C1Preview.C1PrintPreviewControl
    Friend WithEvents cmdMainDelete As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' Masked boxes: what Text returns depends on TextMaskFormat, which decides whether prompt and
    ''' literal characters are included, and MaskCompleted reports whether every required position
    ''' is filled.
    ''' </summary>
    Friend WithEvents txtBirthDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtZipCode As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtSocial As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtHeight As System.Windows.Forms.MaskedTextBox
    ''' <summary>
    ''' Ribbon menu holding the visual-style toggle group with blue, silver and black buttons.
    ''' </summary>
    Friend WithEvents RibbonMenu1 As C1.Win.C1Ribbon.RibbonMenu
    Friend WithEvents visualStyleToggleGroup As C1.Win.C1Ribbon.RibbonToggleGroup
    Friend WithEvents blueStyleButton As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents silverStyleButton As C1.Win.C1Ribbon.RibbonToggleButton
    Friend WithEvents blackStyleButton As C1.Win.C1Ribbon.RibbonToggleButton
    ''' <summary>
    ''' Input* items are elements of a C1InputPanel's item collection rather than standalone
    ''' WinForms controls, so they appear only inside an input panel.
    ''' </summary>
    Friend WithEvents txtTypeofBusiness As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblStreetAddress As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtStreetAddress As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblSuiteNumber1 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtSuiteNumber1 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCity2 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCity2 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblState2 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtState2 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblZipCode2 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtZipCode2 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblPhoneNumber As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtPhoneNumber As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblTrans_Name As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtTrans_Name As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCompanyName1 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCompanyName1 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblLastName1 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtLastName1 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblFirstName1 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtFirstName1 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblextension As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtextension As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblsequence As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtsequence As C1.Win.C1InputPanel.InputTextBox
    ''' <summary>
    ''' Input panel holding the transmitter header, data navigator, add button and separator
    ''' declared after it.
    ''' </summary>
    Friend WithEvents C1InputPanel3 As C1.Win.C1InputPanel.C1InputPanel
    Friend WithEvents hdrTransmitter As C1.Win.C1InputPanel.InputGroupHeader
    ''' <summary>
    ''' An InputDataNavigator moves through the records of the data source it is given, so the
    ''' fields shown change with its position.
    ''' </summary>
    Friend WithEvents navTransmitter As C1.Win.C1InputPanel.InputDataNavigator
    Friend WithEvents cmdtransadd As C1.Win.C1InputPanel.InputButton
    Friend WithEvents sepLine2 As C1.Win.C1InputPanel.InputSeparator
    Friend WithEvents lblID2 As C1.Win.C1InputPanel.InputLabel
    ''' <summary>
    ''' Numeric input item; its value is a number, so reading it as text or assigning text to it
    ''' requires conversion under Option Strict.
    ''' </summary>
    Friend WithEvents numID2 As C1.Win.C1InputPanel.InputNumericBox
    Friend WithEvents lblRecordType1 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtRecordType1 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblFEIN1 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtFEIN1 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblTransmitterName As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtTransmitterName As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblTransmitterName2 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtTransmitterName2 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCompanyName2 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCompanyName2 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCompanyName21 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCompanyName21 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblMailingAddress As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtMailingAddress As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblSuiteNumber2 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtSuiteNumber2 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblCity3 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtCity3 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblState3 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtState3 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblZipCode3 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtZipCode3 As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblContactPersonsLastName As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtContactPersonsLastName As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblContactPersonsFirstName As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtContactPersonsFirstName As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblContactPhone As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtContactPhone As C1.Win.C1InputPanel.InputTextBox
    Friend WithEvents lblSequence1 As C1.Win.C1InputPanel.InputLabel
    Friend WithEvents txtSequence1 As C1.Win.C1InputPanel.InputTextBox

    ''' <summary>
    ''' Kept in a field so one instance can be reused; a form shown with Show is disposed when
    ''' closed and must be recreated, while one shown with ShowDialog is not disposed.
    ''' </summary>
    Private OptionsForm1 As OptionsForm

    'add vars for Enroll & Identify 
    Private myUtil As Util
    ''' <summary>
    ''' Declared As Object, so under Option Strict any member access or typed use needs CType or
    ''' DirectCast first.
    ''' </summary>
    Private arrKey As Object

    ''' <summary>
    ''' Class-level Dim fields are Private and start at 0; they keep their values between handler
    ''' calls until code resets them.
    ''' </summary>
    Dim recCount As Integer 'count the record on CheckBK table
    Dim fldCount As Integer  'count the fields on CheckBK table
    ''' <summary>
    ''' Both start at 0, so code reading them before assignment sees 0, not an error.
    ''' </summary>
    Dim x As Integer  'using for first in date1.value
    Dim y As Integer  'using for first in date2.value
    ''' <summary>
    ''' In VB.NET both names are String. They start as Nothing; VB's = operator treats Nothing and
    ''' "" as equal, but calling a member such as Length on Nothing throws.
    ''' </summary>
    Dim firstRec0, lastRec0 As String 'using for record date1.value and date2.value

    ''' <summary>
    ''' One shared SQL string; each handler that builds a command overwrites what the previous one
    ''' left.
    ''' </summary>
    Dim strSQL As String 'hold sql statement
    ''' <summary>
    ''' Command, connection and reader are shared fields, so a reader left open blocks other
    ''' commands on SQLCnx, since a SqlConnection allows one open reader at a time unless multiple
    ''' active result sets are enabled.
    ''' </summary>
    Dim SQLCmd As SqlCommand 'using for DB command
    Dim SQLCnx As SqlConnection  'using for DB connection
    Dim SQLDtR As SqlDataReader 'using for DB Data Reader
    ''' <summary>
    ''' Nothing until filled, so code using its Length or contents must handle that case first.
    ''' </summary>
    Dim binaryData As Byte() ' array for binary txtPicture field

    'add for Enroll 
    Dim CmdResults As Integer
    ''' <summary>
    ''' Starts as Nothing, not an empty string, until code assigns it.
    ''' </summary>
    Private Condition As String
    ''' <summary>
    ''' Starts False; it keeps whatever value the last handler set until reset.
    ''' </summary>
    Private recordSaved As Boolean
    ''' <summary>
    ''' Field so the same instance lasts between handler calls; it is Nothing until assigned.
    ''' </summary>
    Private myCam As iCam

End Class
