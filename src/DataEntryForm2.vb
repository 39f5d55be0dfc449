' Keeps this form's database state as fields: OleDb connection, command, reader and update SQL
' text, alongside an ADODB connection and recordset.
Public Class DataEntryForm2

	Private conString As String
	' 用于设置连接字符串，connection对象

	Private objConnection As System.Data.OleDb.OleDbConnection
	' 用于设置command命令
	Private objCommand As System.Data.OleDb.OleDbCommand
	' 用于数据流或数据集，可用一个DataSet对象代替
	Private objDataReader As System.Data.OleDb.OleDbDataReader
	'用于定义 SQL 更新命令
	Private strsqlupd As String
	''' <summary>
	''' Dim at class level declares a private field, just like the Private declarations above.
	''' </summary>
	Dim rs1 As WebReportForm.ReportSettings
	Dim iNo As Long
	Dim Cn As ADODB.Connection
	Dim rs As ADODB.Recordset
End Class
