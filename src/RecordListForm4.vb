' Record list form declaring the same fields as ListForm: OleDb connection, command and reader,
' two strings, lng_ID and a shared-state reference.
Imports System.Data.OleDb
Public Class RecordListForm4
    Inherits System.Windows.Forms.Form

#Region " Variablen"
    Private Module_class As BrowserForm2.SharedState
    Private cd_Modul As String
    Private cd_CON As OleDbConnection
    Private cd_CMD As OleDbCommand
    Private cd_RD As OleDbDataReader
    Private cd_Datei As String
    Private lng_ID As Long
#End Region

End Class
