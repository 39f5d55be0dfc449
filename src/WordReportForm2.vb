' Declares an OleDb connection, command and reader, the xuat string, a Word application reference,
' and a field typed as BrowserSearchForm.AppState.
Imports System.Data.OleDb

Public Class WordReportForm2
    Inherits System.Windows.Forms.Form

    Dim state As BrowserSearchForm.AppState

    Dim dbname As String
    Dim cn As OleDbConnection
    Dim cm As OleDbCommand
    Dim dr As OleDbDataReader
    Dim xuat As String


    Dim wordApp As Word.Application
End Class
