''' <summary>
''' The string encryption behind the registration form: the computer name becomes the hardware key,
''' and the hardware key becomes the registration key.
''' </summary>
Module modCrypt
    ' Set by frmKeyRegister_Load before either key is made.
    Public Key As String

    ''' <summary>
    ''' Mixes the text and the key into a running value, then writes one byte of it as two hex digits
    ''' for each character of the text. The running value starts from the whole text and key, so
    ''' even the first digits depend on every character. Same text and key, same result.
    ''' </summary>
    Public Function EncryptINI(ByVal Text As String, ByVal Key As String) As String
        Dim i As Integer
        Dim v As Integer = 5381
        Dim result As String = ""
        Dim mix As String = Text & Key

        For i = 1 To Len(mix)
            v = (v * 33 + AscW(Mid(mix, i, 1))) Mod 65521
        Next
        For i = 1 To Len(Text)
            v = (v * 33 + AscW(Mid(Text, i, 1)) + AscW(Mid(Key & " ", ((i - 1) Mod (Len(Key) + 1)) + 1, 1))) Mod 65521
            result = result & Right("0" & Hex(v Mod 256), 2)
        Next
        Return result
    End Function

    ''' <summary>
    ''' Puts this machine's name in Buffer and its length in Length (in place of the Windows call).
    ''' </summary>
    Public Sub GetComputerName(ByRef Buffer As String, ByRef Length As Integer)
        Buffer = Environment.MachineName
        Length = Len(Buffer)
    End Sub
End Module
