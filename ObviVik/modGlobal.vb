''' <summary>
''' Read from connectionstring.txt when FrmMain sets up; every form opens its SqlConnection with it.
''' </summary>
Module modGlobal
    Public strSQLCnxn As String
End Module
