' Declares the data-entry form's OleDb and ADODB connection objects and its string and numeric
' fields.
Imports System.Data.OleDb
Public Class DataEntryForm
    Inherits System.Windows.Forms.Form

#Region " Deklarationen"
    Private cd_Datei As String
    Private cd_CON As OleDbConnection
    Private cd_CMD As OleDbCommand
    Private cd_RD As OleDbDataReader
    Private cd_Modul As String
    ''' <summary>
    ''' Shared members read through this field belong to the class itself.
    ''' </summary>
    Private Module_class As BrowserForm2.SharedState
    Private Folder As Long

    Private cd_con1 As ADODB.Connection
    Private cd_Set1 As ADODB.Recordset
#End Region

End Class
