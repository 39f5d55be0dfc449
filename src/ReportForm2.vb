' Declares the report form's OleDb connection, command and reader, its string fields, a
' shared-state reference and a Word Interop Application object.
Imports System.Data.OleDb
Public Class ReportForm2
    Inherits System.Windows.Forms.Form

#Region " Variablen"
    Private Module_class As BrowserForm2.SharedState
    Private cd_Modul As String
    Private cd_CON As OleDbConnection
    Private cd_CMD As OleDbCommand
    Private cd_RD As OleDbDataReader
    Private cd_Datei As String
    Private wrd_App As Word.Application
#End Region

End Class
