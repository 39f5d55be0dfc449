' Keeps two separate data-access paths, OleDb and ADODB, and each path has its own connection
' object.
Public Class RecordEditForm3
	Inherits System.Windows.Forms.Form
	Private strConnection As String
	Private connection As System.Data.OleDb.OleDbConnection
	Private command As System.Data.OleDb.OleDbCommand
	Private reader As System.Data.OleDb.OleDbDataReader
	Private strSql As String
	Private appSettings As WebReportForm.ReportSettings
	''' <summary>
	''' A Visual Basic Long is 64-bit, wider than the Integer range.
	''' </summary>
	Private recordNumber As Long
	Private adoConnection As ADODB.Connection
	Private adoRecordset As ADODB.Recordset
End Class
