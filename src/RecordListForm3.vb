' Declares private fields for RecordListForm3: SQL text, OLE DB query objects, a message string,
' report settings and a source ID.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Word
Imports Project1.WebReportForm.ReportSettings
Partial Public Class RecordListForm3
	Inherits System.Windows.Forms.Form
	Dim strSQL As String
	Dim cnn As OleDbConnection
	Dim cmd As OleDbCommand
	Dim dtr As OleDbDataReader
	Dim messageString As String
	Dim da As WebReportForm.ReportSettings
	''' <summary>
	''' In VB.NET, Long is a 64-bit integer.
	''' </summary>
	Dim SourceID As Long
	
End Class
