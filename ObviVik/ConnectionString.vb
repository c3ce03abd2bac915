' Builds a SQL Server connection string from connectionstring.txt in the program's startup folder,
' where each value sits between two copies of its keyword. A blank user ID selects Windows
' authentication; the database name is always ObviVik.
Imports System.Data.SqlClient

Public Class ConnectionString

    Public Shared Function GetConnectionString() As String
        Dim cs As String
        Dim File As String = System.Windows.Forms.Application.StartupPath + "\" + "connectionstring.txt"
        Dim reader As System.IO.StreamReader = Nothing
        Try
            reader = New System.IO.StreamReader(File)
            Dim Data As String = reader.ReadToEnd
            ' Takes the text between the first and last "server". For "server myhost server", this
            ' gives " myhost ", trimmed below. A missing keyword makes Substring throw.
            Dim Server As String = Data.Substring(Data.IndexOf("server") + "server".Length, Data.LastIndexOf("server") - (Data.IndexOf("server") + "server".Length))
            Dim UserId As String = Data.Substring(Data.IndexOf("userid") + "userid".Length, Data.LastIndexOf("userid") - (Data.IndexOf("userid") + "userid".Length))
            Dim Password As String = Data.Substring(Data.IndexOf("password") + "password".Length, Data.LastIndexOf("password") - (Data.IndexOf("password") + "password".Length))
            Dim Builder As SqlConnectionStringBuilder = New SqlConnectionStringBuilder
            Builder.DataSource = Server.Trim
            ' A blank user ID means integrated security, so the password is ignored.
            If UserId.Trim = "" Then
                Builder.IntegratedSecurity = True
            Else
                Builder.UserID = UserId.Trim
                Builder.Password = Password.Trim
            End If
            Builder.InitialCatalog = "ObviVik"
            cs = Builder.ConnectionString
        Catch ex As Exception
            MessageBox.Show("Connection string file not found", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If reader IsNot Nothing Then reader.Close()
        End Try
        ' After any error in the Try block, this returns Nothing.
        Return cs
    End Function

End Class
