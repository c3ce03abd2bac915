''' <summary>
''' Scan ID: the licence scanner types the AAMVA data into the text box; OK copies the licence data
''' elements into FrmMain's customer fields. Elements that are absent leave their field as it is.
''' </summary>
Public Class frmDriversLScan

    ''' <summary>
    ''' The value of one data element, e.g. "DCS" in a line "DCSSMITH" gives "SMITH", or "" when no
    ''' line holds it. The first element follows the subfile type on its line ("...DLDAQ123456").
    ''' </summary>
    Public Shared Function LicenceElement(ByVal Data As String, ByVal ID As String) As String
        Dim p As Integer
        For Each line As String In Data.Split(New Char() {ControlChars.Cr, ControlChars.Lf, ChrW(30)})
            If Microsoft.VisualBasic.Left(line, 3) = ID Then Return Trim(Mid(line, 4))
            p = InStr(line, "DL" & ID)
            If p > 0 Then Return Trim(Mid(line, p + 5))
        Next
        Return ""
    End Function

    Private Sub SetField(ByVal box As Control, ByVal value As String)
        If value <> "" Then box.Text = value
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Dim s As String = txtScan.Text
        Dim v As String
        Dim n As Integer

        With FrmMain
            SetField(.txtIdentificationNumber, LicenceElement(s, "DAQ"))
            SetField(.txtLastName, LicenceElement(s, "DCS"))
            v = LicenceElement(s, "DAC")
            ' DCT holds the given names; its first one is the first name.
            If v = "" Then v = Split(Replace(LicenceElement(s, "DCT"), ",", " "))(0)
            SetField(.txtFirstName, v)
            SetField(.txtMiddleInitial, LicenceElement(s, "DAD"))
            SetField(.txtAddress, LicenceElement(s, "DAG"))
            SetField(.txtCity, LicenceElement(s, "DAI"))
            SetField(.txtState, LicenceElement(s, "DAJ"))

            ' Zip code "123450000" or "12345-6789" into the mask 00000-9999.
            v = Replace(LicenceElement(s, "DAK"), "-", "")
            If Len(v) >= 5 Then
                If Len(Trim(Mid(v, 6, 4))) = 4 And Mid(v, 6, 4) <> "0000" Then
                    SetField(.txtZipCode, Microsoft.VisualBasic.Left(v, 5) & "-" & Mid(v, 6, 4))
                Else
                    SetField(.txtZipCode, Microsoft.VisualBasic.Left(v, 5))
                End If
            End If

            ' Birth date MMDDCCYY (Canada: CCYYMMDD) into the mask 00/00/00.
            v = LicenceElement(s, "DBB")
            If Len(v) = 8 Then
                If Val(Microsoft.VisualBasic.Left(v, 4)) > 1231 Then v = Mid(v, 5, 4) & Microsoft.VisualBasic.Left(v, 4)
                SetField(.txtBirthDate, Mid(v, 1, 2) & "/" & Mid(v, 3, 2) & "/" & Mid(v, 7, 2))
            End If

            v = LicenceElement(s, "DBC")
            If v = "1" Then v = "M"
            If v = "2" Then v = "F"
            SetField(.txtSex, v)

            ' Height "070 in" or "178 cm" into feet and inches, mask 0'00".
            v = LicenceElement(s, "DAU")
            n = Val(v)
            If InStr(LCase(v), "cm") > 0 Then n = Val(v) / 2.54
            If n > 0 Then SetField(.txtHeight, (n \ 12) & "'" & Format(n Mod 12, "00") & """")

            v = LicenceElement(s, "DAW")
            If Val(v) > 0 Then SetField(.txtWeight, CStr(Val(v)))
            SetField(.txtClass, LicenceElement(s, "DCA"))
        End With
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
