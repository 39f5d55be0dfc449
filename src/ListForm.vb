' Declares the list form's OleDb connection, command and reader, its string fields, a Long lng_ID
' and a shared-state reference.
Imports System.Data.OleDb
Public Class ListForm
    Inherits System.Windows.Forms.Form

#Region " Variables"
    Private Module_class As BrowserForm2.SharedState
    Private cd_Modul As String
    Private cd_CON As OleDbConnection
    Private cd_CMD As OleDbCommand
    Private cd_RD As OleDbDataReader
    Private cd_Datei As String
    Private lng_ID As Long
#End Region

End Class
