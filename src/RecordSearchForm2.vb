' Pairs an OleDb connection, command and reader with an ADODB connection and recordset, plus SQL
' text and a record number. Option Strict Off allows late binding and implicit narrowing
' conversions.
Option Strict Off
Option Explicit On
Public Class RecordSearchForm2
	Inherits System.Windows.Forms.Form
	Private strConnection As String
	Private connection As System.Data.OleDb.OleDbConnection
	Private command As System.Data.OleDb.OleDbCommand
	Private reader As System.Data.OleDb.OleDbDataReader
	Private strSql As String
	Private appSettings As WebReportForm.ReportSettings
	Private recordNumber As Long
	Private adoConnection As ADODB.Connection
	Private adoRecordset As ADODB.Recordset
End Class
