' Holds per-instance state for this form, pairing OleDb objects with an ADODB connection and
' recordset, the same field set as the other two forms.
Public Class DataEditForm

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
	''' Typed as WebReportForm.ReportSettings.
	''' </summary>
	Dim rs1 As WebReportForm.ReportSettings
	Dim iNo As Long
	Dim Cn As ADODB.Connection
	Dim rs As ADODB.Recordset

End Class
