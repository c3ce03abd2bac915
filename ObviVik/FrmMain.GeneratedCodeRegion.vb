Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Xml.XPath
Imports System.Math
Imports System.Data.OleDb

Partial Public Class FrmMain
    Inherits C1.Win.C1Ribbon.C1RibbonForm


#Region " Windows Form Designer generated code "

#End Region
End Class
