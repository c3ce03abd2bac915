Imports System.Data.SqlClient
Imports System.Globalization

Public Class Func


    ''' <summary>
    ''' Holds the DataSet built by the most recent CreateDataSet call; each call replaces it with a
    ''' new instance, and the same object is returned to the caller.
    ''' </summary>
    Dim ds As DataSet
    Dim dt As DataTable
    Dim dv As DataView
    ''' <summary>
    ''' Replaced on every CreateDataSet call. Fill opens the closed connection it was given and
    ''' closes it again afterwards, so neither method opens or closes the connection itself.
    ''' </summary>
    Dim sda As SqlDataAdapter

    Private Sub DispMessage()
    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a '...' SQL literal, e.g. O'Brien
    ''' becomes O''Brien; Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlLiteral(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Doubles each closing bracket so the text can sit inside a [...] identifier, e.g. a]b becomes
    ''' a]]b and is written as [a]]b].
    ''' </summary>
    Private Function SqlName(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("]", "]]")
    End Function

    ''' <summary>
    ''' Passes the text through unquoted when it is Nothing, empty, or an invariant-culture decimal
    ''' with optional sign, decimal point and surrounding spaces, e.g. " -12.5". Anything else, such
    ''' as "12,5" (thousands separators are not allowed), is quoted and escaped as '12,5'.
    ''' </summary>
    Private Function SqlNumber(ByVal value As String) As String
        Dim d As Decimal
        If value Is Nothing OrElse value = "" OrElse Decimal.TryParse(value, NumberStyles.AllowLeadingWhite Or NumberStyles.AllowTrailingWhite Or NumberStyles.AllowLeadingSign Or NumberStyles.AllowDecimalPoint, CultureInfo.InvariantCulture, d) Then Return value
        Return "'" & SqlLiteral(value) & "'"
    End Function

    ''' <summary>
    ''' These events are Private, so only code inside this class can handle them. Of the three, only
    ''' ConnectionCompleted is ever raised, and always with True.
    ''' </summary>
    Private Event ConnectionStatusChange(ByVal status As String)
    Private Event ConnectionFailure(ByVal reason As String)
    Private Event ConnectionCompleted(ByVal success As Boolean)

    ''' <summary>
    ''' Returns a grid of four empty string columns: FieldName, Condition, Value and Criteria.
    ''' syscolumns only supplies the row count, at most 500 rows, and the resulting table is named
    ''' "sysobjects".
    ''' </summary>
    Public Function CreateDataSetAdvSearch(ByVal strSQLCnxn As String) As DataSet
        ' This subroutine creates a data set based on the connection string passed to it.

        DispMessage()

        Dim cnxnSQL As SqlConnection = New SqlConnection(strSQLCnxn)

        ds = New DataSet()
        sda = New SqlDataAdapter("SELECT top 500 '' AS FieldName, '' AS Condition, '' as Value, '' as Criteria FROM syscolumns", cnxnSQL)

        ' Only one table is allowed per dataset in this tool.
        sda.Fill(ds, "sysobjects")

        RaiseEvent ConnectionCompleted(True)

        Return ds

    End Function

    ''' <summary>
    ''' Runs the caller's query text as given and stores the result under the table name
    ''' searchTable. If Fill throws, the exception propagates and ConnectionCompleted is not raised.
    ''' </summary>
    Public Function CreateDataSetSearch(ByVal strSQLCnxn As String, ByVal searchSQL As String, ByVal searchTable As String) As DataSet
        ' This subroutine creates a data set based on the connection string passed to it.

        DispMessage()

        Dim cnxnSQL As SqlConnection = New SqlConnection(strSQLCnxn)

        ds = New DataSet()
        sda = New SqlDataAdapter(searchSQL, cnxnSQL)

        ' Only one table is allowed per dataset in this tool.
        sda.Fill(ds, searchTable)

        RaiseEvent ConnectionCompleted(True)

        Return ds

    End Function

    ''' <summary>
    ''' mfldType is a list of field names, each followed by a comma. If cmbSelectValue equals an
    ''' entry, a filter clause of the form [owner].[table].[field] operator value criteria is
    ''' appended to searchString according to mType, and the whole string is returned. When no entry
    ''' matches, "" is returned so that getMoreString can try the next list.
    ''' </summary>
    Public Function getLocalString(ByVal mfldType As String, ByVal mCondition As String, ByVal mType As Integer, ByVal cmbSelectValue As String, ByVal searchOwner As String, ByVal searchTable As String, ByVal cmbConditionText As String, ByVal txtFilterText As String, ByVal mCriteria As String, ByVal searchString As String) As String
        DispMessage()

        ' mType:
        ' 2 = Numeric
        ' 3 = Boolean
        ' 4 = Date/Time

        ' find cmbSelectValue's current field type
        Dim pos3, pos4 As Integer
        pos4 = 1
        pos3 = 0

        ' pos3 is the position of the next comma counted from pos4, so Mid(mfldType, pos4, pos3 -
        ' 1) is the entry that starts at pos4. An entry with no comma after it is never compared.
        While True

            ' look for the next delimiter:
            pos3 = InStr(Mid(mfldType, pos4, mfldType.Length), ",")

            ' If no comma remains, the field is not in this list.
            If pos3 = 0 Then Return ""

            ' check for comparison:
            If cmbSelectValue = Mid(mfldType, pos4, pos3 - 1) Then

                ' determine correct type of SQL Filter string:
                If mType = 2 Then
                    ' build first part of the SQL filter string:
                    searchString = searchString & " [" & SqlName(searchOwner) & "].[" & SqlName(searchTable) & "].[" & SqlName(cmbSelectValue) & "] " _
                        & cmbConditionText & " " & SqlNumber(txtFilterText) & " " & mCriteria

                ElseIf mType = 3 Then
                    ' build first part of the SQL filter string:
                    searchString = searchString & " [" & SqlName(searchOwner) & "].[" & SqlName(searchTable) & "].[" & SqlName(cmbSelectValue) & "]" _
                        & cmbConditionText & " " & IIf(txtFilterText = "True", 1, 0) & " " & mCriteria

                ElseIf mType = 4 Then
                    ' build first part of the SQL filter string:
                    searchString = searchString & " [" & SqlName(searchOwner) & "].[" & SqlName(searchTable) & "].[" & SqlName(cmbSelectValue) & "]" _
                        & cmbConditionText & " '" & SqlLiteral(txtFilterText) & "' " & mCriteria

                End If

                ' The whole accumulated string is returned, not just the new clause. If mType is
                ' not 2, 3 or 4, a match returns searchString unchanged.
                Return searchString
            End If
            pos4 = pos4 + pos3 + 1
        End While

    End Function

    ''' <summary>
    ''' fldForeignHeading and fldForeignString are parallel comma-terminated lists. pos1 counts the
    ''' heading entries, and the entry at the same position in fldForeignString is written
    ''' unbracketed as the column expression. For example, with heading "Owner," and string
    ''' "o.Name,", cmbSelectValue "Owner", mCondition "like", mPerc True, text "Sm" and criteria
    ''' "AND", the clause appended is " o.Name like 'Sm%' AND".
    ''' </summary>
    Public Function getForeignString(ByVal mCondition As String, ByVal mPerc As Boolean, ByVal cmbSelectValue As String, ByVal txtFilterText As String, ByVal fldForeignHeading As String, ByVal fldForeignString As String, ByVal mCriteria As String, ByVal searchString As String) As String
        DispMessage()

        Dim searchfld As String = ""

        ' get varname from fldForeignString
        Dim i, pos1, pos2, pos3, pos4, y As Integer
        pos3 = 0
        y = 0
        pos2 = 1
        pos4 = 0
        i = 1 'index of first char
        pos1 = 0

        While True
            pos3 = InStr(Mid(fldForeignHeading, i, fldForeignHeading.Length), ",")
            pos1 = pos1 + 1
            ' Returns "" when the heading is not found, which the caller reads as "not a foreign
            ' field".
            If pos3 = 0 Then Return ""
            If cmbSelectValue = Mid(fldForeignHeading, i, pos3 - 1) Then
                pos2 = 1
                y = 0
                While True
                    pos4 = InStr(Mid(fldForeignString, pos2, fldForeignString.Length), ",")
                    y = y + 1
                    ' Also returns "" when fldForeignString has fewer entries than the heading's
                    ' position.
                    If pos4 = 0 Then Return ""
                    If y = pos1 Then
                        searchfld = Mid(fldForeignString, pos2, pos4 - 1)
                        If mPerc Then
                            searchString = searchString & " " & searchfld & " " & mCondition & " '" & SqlLiteral(txtFilterText) _
                            & "%' " & mCriteria
                        Else
                            searchString = searchString & " " & searchfld & " " & mCondition & " '" & SqlLiteral(txtFilterText) _
                            & "' " & mCriteria
                        End If
                        Return searchString
                    End If
                    pos2 = pos2 + pos4 + 1
                End While

            End If

            If searchfld <> "" Then Return searchString
            i = i + pos3 + 1

        End While

    End Function

    ''' <summary>
    ''' The three If blocks cannot overlap. "like" and "not like" try the foreign lists with a
    ''' trailing % and otherwise fall back to the local column. "[ALL]" appends nothing. Every other
    ''' operator tries the foreign lists, then fldBoolean, fldNum, fldNumDot and fldDate, in that
    ''' order, so a field listed twice takes the first type found. If none match, it is treated as
    ''' quoted text.
    ''' </summary>
    Public Function getMoreString(ByVal fldBoolean As String, ByVal fldDate As String, ByVal fldNum As String, ByVal fldNumDot As String, ByVal cmbSelectValue As String, ByVal searchOwner As String, ByVal searchTable As String, ByVal cmbConditionText As String, ByVal txtFilterText As String, ByVal fldForeignHeading As String, ByVal fldForeignString As String, ByVal mCriteria As String, ByVal searchString As String) As String
        DispMessage()

        Dim searchfld As String = ""

        ' For a local like, e.g. field Name, "not like" and "ab", the clause appended is "
        ' [owner].[table].[Name] not like 'ab%' AND".
        If cmbConditionText = "like" Or _
            cmbConditionText = "not like" Then
            ' check if it's the many type (on the other side)
            searchfld = getForeignString(cmbConditionText, True, cmbSelectValue, txtFilterText, fldForeignHeading, fldForeignString, _
                                       mCriteria, searchString)
            If searchfld = "" Then
                searchString = searchString & " " & "[" & SqlName(searchOwner) & "].[" & SqlName(searchTable) & "].[" & SqlName(cmbSelectValue) & "] " & cmbConditionText & " '" & SqlLiteral(txtFilterText) _
                     & "%' " & mCriteria
            End If
        End If


        If cmbConditionText <> "like" And _
        cmbConditionText <> "not like" And _
        cmbConditionText <> "[ALL]" Then

            ' if it's the many type (on the other side)
            searchfld = getForeignString(cmbConditionText, False, cmbSelectValue, txtFilterText, fldForeignHeading, fldForeignString, _
                                       mCriteria, searchString)

            If searchfld = "" Then
                'Before we pass this off to the local table we need to verify that the field value is not another numeric type that
                'we should be grabbing
                searchfld = getLocalString(fldBoolean, cmbConditionText, 3, cmbSelectValue, searchOwner, searchTable, cmbConditionText, txtFilterText, mCriteria, searchString)
                If searchfld = "" Then
                    searchfld = getLocalString(fldNum, cmbConditionText, 2, cmbSelectValue, searchOwner, searchTable, cmbConditionText, txtFilterText, mCriteria, searchString)
                    If searchfld = "" Then
                        searchfld = getLocalString(fldNumDot, cmbConditionText, 2, cmbSelectValue, searchOwner, searchTable, cmbConditionText, txtFilterText, mCriteria, searchString)
                        If searchfld = "" Then
                            searchfld = getLocalString(fldDate, cmbConditionText, 4, cmbSelectValue, searchOwner, searchTable, cmbConditionText, txtFilterText, mCriteria, searchString)
                            If searchfld = "" Then
                                ' No space is written between the closing bracket and the
                                ' operator, e.g. [Name]= 'x'.
                                searchString = searchString & " " & "[" & SqlName(searchOwner) & "].[" & SqlName(searchTable) & "].[" & SqlName(cmbSelectValue) & "]" & cmbConditionText & " '" & SqlLiteral(txtFilterText) & "' " & mCriteria
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' When a helper matched, searchfld holds the full extended string. Otherwise searchString
        ' was extended here, or left unchanged for "[ALL]".
        If searchfld = "" Then Return searchString

        Return searchfld
    End Function

    ''' <summary>
    ''' Uses the same parallel-list lookup as getForeignString but returns the matching fldString
    ''' entry itself, or "" when there is none. With no return type declared, callers receive an
    ''' Object.
    ''' </summary>
    Public Function findCmbValues(ByVal fldHeading As String, ByVal cmbSelectText As String, ByVal fldString As String)
        DispMessage()

        Dim searchfld As String = ""
        Dim i, pos1, pos2, pos3, pos4, y As Integer
        i = 1 'index of first char
        pos1 = 0
        pos3 = 0
        y = 0
        pos2 = 1
        pos4 = 0

        While True
            pos3 = InStr(Mid(fldHeading, i, fldHeading.Length), ",")
            pos1 = pos1 + 1
            ' Running out of headings leaves searchfld empty.
            If pos3 = 0 Then Exit While
            If cmbSelectText = Mid(fldHeading, i, pos3 - 1) Then
                pos2 = 1
                y = 0
                While True
                    pos4 = InStr(Mid(fldString, pos2, fldString.Length), ",")
                    y = y + 1
                    If pos4 = 0 Then
                        Exit While
                    Else
                        If y = pos1 Then
                            searchfld = Mid(fldString, pos2, pos4 - 1)
                            Exit While
                        Else
                            pos2 = pos2 + pos4 + 1
                        End If
                    End If
                End While
            End If
            ' A found entry ends the outer loop; otherwise i moves past the current comma.
            If searchfld <> "" Then Exit While
            i = i + pos3 + 1

        End While

        Return searchfld

    End Function

    ''' <summary>
    ''' Reads the first extended property value attached to the given user, table and column. The
    ''' three names are passed as parameters rather than placed in the query text.
    ''' </summary>
    Public Function getFieldDescription(ByVal strSQLCnxn As String, ByVal mUser As String, ByVal mTable As String, ByVal mColumn As String) As String
        DispMessage()

        Dim mDescription As String
        Dim cnxnSQL As SqlConnection = New SqlConnection()
        Dim cmdSQL As SqlCommand = New SqlCommand()

        ' Any runtime error jumps to cmdError, skipping the Close calls below.
        On Error GoTo cmdError

        ' get the table's column's descriptions
        mDescription = "SELECT value FROM ::fn_listextendedproperty (NULL, 'user', @user, 'table', @table, 'column', @column)"

        cnxnSQL = New SqlConnection(strSQLCnxn)
        cmdSQL = New SqlCommand(mDescription, cnxnSQL)
        cmdSQL.Parameters.AddWithValue("@user", mUser)
        cmdSQL.Parameters.AddWithValue("@table", mTable)
        cmdSQL.Parameters.AddWithValue("@column", mColumn)

        cmdSQL.CommandType = CommandType.Text

        cnxnSQL.Open()

        Dim drSQL As SqlDataReader
        drSQL = cmdSQL.ExecuteReader()

        If drSQL.HasRows = True Then
            While drSQL.Read()
                ' GetValue returns an Object that is converted to String on assignment; only the
                ' first row is used.
                getFieldDescription = drSQL.GetValue(0)
                Exit While
            End While
        Else
            ' A column with no extended property yields an empty string.
            getFieldDescription = ""
        End If

        drSQL.Close()
        cnxnSQL.Close()
        Exit Function

cmdError:
        Select Case Err.Number
            ' For this error number, a message box is shown and the function exits with whatever
            ' value it already holds, which is Nothing if no value was assigned. Any other error
            ' returns "".
            Case -2147217135
                MsgBox(Err.Description, MsgBoxStyle.Critical, "Error")
                Exit Function
            Case Else
        End Select

        Return ""

    End Function

    ''' <summary>
    ''' KeyPress filter: backspace (8) and Enter (13) pass; digits 0 to 9 pass; a period passes only
    ''' when the text has none yet. For example, with "3.1" in the box a second period is blocked
    ''' because InStr returns 2, a non-zero value. Setting e.Handled to True discards the key.
    ''' txtBox is late bound and only needs a Text property.
    ''' </summary>
    Public Sub AllowNumDotOnly(ByVal txtBox As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        DispMessage()

        Dim ch As Integer = Asc(e.KeyChar)

        Select Case ch
            Case 8, 13
                GoTo jumpover
            Case 46
                If InStr(txtBox.Text, ".") Then ch = 0
            Case 48 To 57
            Case Else
                ch = 0
        End Select

' The GoTo only skips the rest of the Select; ch is still 8 or 13 here, so the key is allowed.
jumpover:
        If ch = 0 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' Same filter as AllowNumDotOnly but without the period, so only digits, backspace and Enter
    ''' reach the box; a minus sign is discarded too.
    ''' </summary>
    Public Sub AllowNumOnly(ByVal txtBox As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        DispMessage()

        Dim ch As Integer = Asc(e.KeyChar)

        Select Case ch
            Case 8, 13
                GoTo jumpover
            Case 48 To 57
            Case Else
                ch = 0
        End Select

jumpover:
        If ch = 0 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

End Class
