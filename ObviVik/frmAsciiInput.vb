Option Strict Off
Option Explicit On
Imports System.IO
Imports System
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Security.Cryptography
Friend Class frmAsciiInput
	Inherits System.Windows.Forms.Form

    Dim SQLConn As New SqlClient.SqlConnection
    Dim SQLCmd As SqlClient.SqlCommand
    Dim SQLDtr As SqlClient.SqlDataReader
    Dim cmdResults As Integer
	
    Private Sub cmdReport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdReport.Click
        ' Any runtime error stops the report: its message is shown and no file is written.
        On Error GoTo ReportError

        SQLConn = New SqlClient.SqlConnection(strSQLCnxn)
        SQLCmd = New SqlClient.SqlCommand

        'Read through the Header table to get the Transmitter information
        With SQLCmd
            .Connection = SQLConn
            .CommandText = "Select * from Transmitter"
            .CommandType = CommandType.Text
            SQLConn.Open()

            ' With CloseConnection, closing the reader also closes the connection it opened.
            SQLDtr = .ExecuteReader(CommandBehavior.CloseConnection)
        End With

        Dim strData, Hdr_record As String
        Hdr_record = ""
        ' strData is rebuilt for each row and taken only after the loop, so only the last
        ' Transmitter row becomes the header.
        Do While SQLDtr.Read()
            strData = ""
            ' Every record type pads out to 400 characters. Here that is 373 of fields, then 27
            ' spaces. If a field width changes, the trailing Space count must change with it.
            strData = strData & SetToSize(SQLDtr("RecordType"), 1)
            ' The tax year in the header comes from the ending date.
            strData = strData & SetToSize(TxtEnddate.Year, 4)
            strData = strData & SetToSize(SQLDtr("FEIN"), 9)
            strData = strData & SetToSize(SQLDtr("TransmitterName"), 40)
            strData = strData & SetToSize(SQLDtr("TransmitterName2"), 40)
            strData = strData & SetToSize(SQLDtr("CompanyName"), 40)
            strData = strData & SetToSize(SQLDtr("CompanyName2"), 40)
            strData = strData & SetToSize(SQLDtr("MailingAddress"), 40)
            strData = strData & SetToSize(SQLDtr("SuiteNumber"), 5)
            strData = strData & SetToSize(SQLDtr("City"), 40)
            strData = strData & SetToSize(SQLDtr("State"), 2)
            strData = strData & SetToSize(SQLDtr("ZipCode"), 9)
            strData = strData & SetToSize(SQLDtr("ContactPersonsLastName"), 40)
            strData = strData & SetToSize(SQLDtr("ContactPersonsFirstName"), 40)
            strData = strData & SetToSize(SQLDtr("ContactPhone"), 15)
            ' "1" and "2" fill the 8-character record sequence field of the two header records.
            ' Detail numbering therefore starts at 3.
            strData = strData & SetToSize("1", 8)
            strData = strData & Space(27)
        Loop

        Hdr_record = strData
        SQLDtr.Close()

        'Read through the second header table to get the Check Casher informaiton
        SQLConn = New SqlClient.SqlConnection(strSQLCnxn)
        SQLCmd = New SqlClient.SqlCommand

        With SQLCmd
            .Connection = SQLConn
            .CommandText = "Select * from Check_Casher"
            .CommandType = CommandType.Text
            SQLConn.Open()

            SQLDtr = .ExecuteReader(CommandBehavior.CloseConnection)
        End With

        ' Only the last Check_Casher row ends up appended as the second header.
        Do While SQLDtr.Read()
            strData = ""
            strData = strData & SetToSize(SQLDtr("RecordType"), 1)
            strData = strData & SetToSize(SQLDtr("CompanyName"), 40)
            strData = strData & SetToSize(SQLDtr("FEIN"), 9)
            strData = strData & SetToSize(SQLDtr("SEIN"), 8)
            strData = strData & SetToSize(SQLDtr("PermitNumber"), 7)
            strData = strData & SetToSize(SQLDtr("TypeofBusiness"), 1)
            strData = strData & SetToSize(SQLDtr("StreetAddress"), 40)
            strData = strData & SetToSize(SQLDtr("SuiteNumber"), 5)
            strData = strData & SetToSize(SQLDtr("City"), 40)
            strData = strData & SetToSize(SQLDtr("State"), 2)
            strData = strData & SetToSize(SQLDtr("ZipCode"), 9)
            strData = strData & SetToSize(SQLDtr("PhoneNumber"), 15)
            strData = strData & SetToSize("2", 8)
            strData = strData & Space(215)
        Loop
        Hdr_record = Hdr_record & System.Environment.NewLine & strData
        SQLDtr.Close()

        'Build the custData and detailAmount table based on the specs
        ' this is a complicated report however
        ' Basically we have to generate the custdata join with the details table for
        ' each of the transaction taking place on the check casher account and show that all in a
        ' read , The rows up to but not including the trailer record represent the detail record.
        ' The trailer is the last row
        ' there are 2 subtotals shown in the trailer record
        ' number of taxpayers represented by the detail records and the number of numbers of detail record.

        SQLConn = New SqlClient.SqlConnection(strSQLCnxn)
        SQLCmd = New SqlClient.SqlCommand

        ' Both Fill calls run this same query, so each table holds the full joined rows, and row
        ' cntr of either table is the same detail. The threshold subquery sums type 'B' amounts
        ' over all dates, not only the chosen range. The subtotal logic below expects rows of one
        ' customer to be adjacent, so they are ordered by customer.
        Dim sqlAdapter As SqlClient.SqlDataAdapter = New SqlClient.SqlDataAdapter("Select C.*, D.* From CustData C, DetailsAmounts D Where C.IDCust=D.CustID And D.TypeOfInstrument='B' And D.Date Between @StartDate and @EndDate And D.CustID In (select custID From DetailsAmounts Where TypeOfInstrument='B' Group By CustID Having Sum(Amount) >= 10000) Order By D.CustID", SQLConn)
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@StartDate", TxtStartDate.Value)
        sqlAdapter.SelectCommand.Parameters.AddWithValue("@EndDate", TxtEnddate.Value)

        Dim datSet As New DataSet
        sqlAdapter.Fill(datSet, "CustData")
        sqlAdapter.Fill(datSet, "DetailsAmounts")
        Dim detailRows As Integer = datSet.Tables("DetailsAmounts").Rows.Count

        Dim cntr As Integer
        ' The CustId of the previous detail row.
        Dim lastCustID As Integer

        Dim Amount As Integer
        Dim DetailNumber As Short
        Dim RecordNumber As Short
        cntr = 0
        ' DetailNumber and RecordNumber start at 3 because records 1 and 2 are the two header
        ' records.
        DetailNumber = 3
        RecordNumber = 3
        Dim TaxPayerCount As Short
        Dim Trailer_Data As String

        ' One pass per detail row, and one more that writes the last customer's C record.
        For cntrRow As Integer = 0 To detailRows
            ' The loop stops once all detailRows detail records have been written.
            If DetailNumber = (detailRows + 4) Then
                Exit For
            Else
                'first check the first row is not a generic record type to skip through
                If DetailNumber = 3 Then
                    ' no subtotoals to show on record type 3
                Else
                    ' if a new Taxpayer is found
                    ' write the Taxpayer subtotoal record Row Type =C
                    If lastCustID <> datSet.Tables("DetailsAmounts").Rows(cntr)("CustId") Or DetailNumber = detailRows + 3 Then
                        ' A C record is written when the CustId changes. cntr is first stepped
                        ' back one, so the name and Social come from the previous customer's last
                        ' row, and then it is restored.
                        Trailer_Data = "C"
                        If DetailNumber <> (detailRows + 3) Then
                            cntr = cntr - 1
                        End If
                        Trailer_Data = Trailer_Data & SetToSize(datSet.Tables("CustData").Rows(cntr)("LastName"), 40)
                        Trailer_Data = Trailer_Data & SetToSize(datSet.Tables("CustData").Rows(cntr)("FirstName"), 40)
                        Trailer_Data = Trailer_Data & Space(1)
                        Trailer_Data = Trailer_Data & SetToSize(datSet.Tables("CustData").Rows(cntr)("Social"), 9)
                        ' TaxPayerCount counts this customer's detail records and is reset after
                        ' each C record.
                        Trailer_Data = Trailer_Data & SetToSize(TaxPayerCount, 10)
                        Trailer_Data = Trailer_Data & SetToSize(Amount & "00", 10)
                        Trailer_Data = Trailer_Data & SetToSize(RecordNumber, 8)
                        Trailer_Data = Trailer_Data & Space(281)
                        ' add the record to the output block for transaction
                        Hdr_record = Hdr_record & System.Environment.NewLine & Trailer_Data
                        cntr = cntr + 1
                        TaxPayerCount = 0
                        Amount = 0
                        RecordNumber = RecordNumber + 1
                    End If
                End If

                'Generate the Detail record for this SO
                If DetailNumber = detailRows + 3 Then
                    Exit For
                End If
                lastCustID = datSet.Tables("DetailsAmounts").Rows(cntr)("CustId")
                strData = ""

                ' Record Type
                strData = strData & SetToSize("B", 1)
                'DATE
                strData = strData & SetToSize(Format(datSet.Tables("DetailsAmounts").Rows(cntr)("Date"), "MMddyyyy"), 8)
                strData = strData & SetToSize(datSet.Tables("CustData").Rows(cntr)("Social"), 9)
                ' Nullable columns are replaced with "" so the field comes out as blanks instead
                ' of converting DBNull to a string.
                strData = strData & SetToSize(IIf(IsDBNull(datSet.Tables("CustData").Rows(cntr)("TypeofIdentification")), "", datSet.Tables("CustData").Rows(cntr)("TypeofIdentification")), 1)
                strData = strData & SetToSize(IIf(IsDBNull(datSet.Tables("CustData").Rows(cntr)("IdentificationNumber")), "", datSet.Tables("CustData").Rows(cntr)("IdentificationNumber")), 20)
                strData = strData & SetToSize(datSet.Tables("DetailsAmounts").Rows(cntr)("TypeofInstrument"), 1)
                ' Amount
                strData = strData & SetToSize(Format(datSet.Tables("DetailsAmounts").Rows(cntr)("Amount"), "#") & "00", 15)

                strData = strData & SetToSize(datSet.Tables("CustData").Rows(cntr)("LastName"), 40)
                strData = strData & SetToSize(datSet.Tables("CustData").Rows(cntr)("FirstName"), 40)
                strData = strData & Space(1)
                strData = strData & SetToSize(datSet.Tables("CustData").Rows(cntr)("Address"), 40)
                strData = strData & SetToSize(IIf(IsDBNull(datSet.Tables("CustData").Rows(cntr)("SuiteNumber")), "", datSet.Tables("CustData").Rows(cntr)("SuiteNumber")), 5)
                strData = strData & SetToSize(datSet.Tables("CustData").Rows(cntr)("City"), 40)
                strData = strData & SetToSize(datSet.Tables("CustData").Rows(cntr)("State"), 2)
                strData = strData & SetToSize(datSet.Tables("CustData").Rows(cntr)("ZipCode"), 9)
                strData = strData & SetToSize(RecordNumber, 8)
                DetailNumber = DetailNumber + 1
                RecordNumber = RecordNumber + 1
                TaxPayerCount = TaxPayerCount + 1

                ' Val: an amount under one dollar formats as "" and adds 0.
                Amount = Amount + Val(Format(datSet.Tables("DetailsAmounts").Rows(cntr)("Amount"), "#"))
                strData = strData & Space(160)
                Hdr_record = Hdr_record & System.Environment.NewLine & strData
                cntr = cntr + 1
                If cntr >= datSet.Tables("CustData").Rows.Count Then
                    cntr = cntr - 1
                    lastCustID = datSet.Tables("DetailsAmounts").Rows(cntr)("CustId")
                End If
            End If
        Next

        strData = ""
        strData = strData & "F"
        strData = strData & SetToSize("1", 5)
        strData = strData & SetToSize(detailRows, 8)
        'form the detail amount to be transmited again
        strData = strData & SetToSize(RecordNumber - DetailNumber, 5)
        'form the taxpayer count
        strData = strData & SetToSize(RecordNumber, 8)
        'form the record count

        strData = strData & Space(373)

        Hdr_record = Hdr_record & System.Environment.NewLine & strData


        SQLConn.Close()

        ' The name uses only the two dates, so running the same range again replaces the earlier
        ' file. The Reports folder must already exist, or SaveTextToFile returns False.
        Dim strFileName As String = Application.StartupPath & "\Reports\" & Format(TxtStartDate.Value, "MMddyy") & "_" & Format(TxtEnddate.Value, "MMddyy") & ".txt"
        System.Console.WriteLine(strFileName)

        Dim strErrInfo As String = ""
        If Not SaveTextToFile(Hdr_record, strFileName, strErrInfo) Then
            MsgBox(strErrInfo, MsgBoxStyle.Critical, "Report")
            Exit Sub
        End If
        Dim intResult As Byte
        intResult = MsgBox("do you want to view the file", MsgBoxStyle.Question + MsgBoxStyle.YesNo)

        If intResult = vbYes Then
            Call Shell("notepad """ & strFileName & """", AppWinStyle.NormalFocus)

        End If
        Exit Sub

ReportError:
        SQLConn.Close()
        MsgBox(Err.Description, MsgBoxStyle.Critical, "Report")
    End Sub

    ''' <summary>
    ''' Pads on the right with spaces or cuts to fieldSize. For example, ("AB", 4) gives "AB  " and
    ''' ("ABCDEF", 4) gives "ABCD". Numbers are converted to strings, and an empty (NULL) column
    ''' gives a field of spaces.
    ''' </summary>
    Private Function SetToSize(ByVal fieldData As Object, ByRef fieldSize As Short) As String
        fieldData = If(IsDBNull(fieldData), "", CStr(fieldData))
        If Len(fieldData) > fieldSize Then
            Return (Microsoft.VisualBasic.Left(fieldData, fieldSize))
        ElseIf Len(fieldData) < fieldSize Then
            Return (fieldData & Space(fieldSize - Len(fieldData)))
        Else
            Return (fieldData)
        End If
    End Function

	Private Sub cmdGenerate_Click()
		
	End Sub
	
	
	Private Sub frmAsciiInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
	End Sub
	
	''' <summary>
	''' On failure this returns Nothing and puts the exception message in ErrInfo.
	''' </summary>
	Private Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String
		Dim strContents As String
		Dim objReader As StreamReader
		Try
			
			objReader = New StreamReader(FullPath)
			strContents = objReader.ReadToEnd()
			objReader.Close()
			Return strContents
		Catch Ex As Exception
			' handle error
			ErrInfo = Ex.Message
		End Try
	End Function
	
    Private Function SaveTextToFile(ByVal strData As String, ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As Boolean
        Dim bAns As Boolean = False
        Dim objWriter As StreamWriter
        Try
            ' This StreamWriter constructor creates the file or overwrites an existing one.
            objWriter = New StreamWriter(FullPath)
            objWriter.Write(strData)
            objWriter.Close()
            bAns = True
        Catch Ex As Exception
            ' don't need the error info right now just leave
            'the message is in the error place holder
            ErrInfo = Ex.Message
        End Try
        Return bAns
    End Function
End Class
