' Holds an OleDb connection, command and reader alongside an ADODB connection and recordset, plus
' SQL text and a record number.
Public Class RecordViewForm
	Inherits System.Windows.Forms.Form
	Private strConnection As String
	Private connection As System.Data.OleDb.OleDbConnection
	Private command As System.Data.OleDb.OleDbCommand
	Private reader As System.Data.OleDb.OleDbDataReader
	Private strSql As String
	''' <summary>
	''' Uses the same WebReportForm.ReportSettings type as the edit and search forms.
	''' </summary>
	Private appSettings As WebReportForm.ReportSettings
	Private recordNumber As Long
	Private adoConnection As ADODB.Connection
	Private adoRecordset As ADODB.Recordset
End Class
