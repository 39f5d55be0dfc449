' Declares WordExportForm3's private state: report settings, SQL text, OLE DB connection, command
' and reader, a message string, and a Word application reference.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Word
Partial Public Class WordExportForm3
Inherits System.Windows.Forms.Form
	
	Dim da As WebReportForm.ReportSettings
	Dim strSQL As String
	Dim cnn As OleDbConnection
	Dim cmd As OleDbCommand
	Dim dtr As OleDbDataReader
	Dim messageString As String
    Dim objWord As Microsoft.Office.Interop.Word.Application
	
End Class
