' Declares BrowserReportForm's private OLE DB objects and strings, plus a public nested class of
' shared fields.
Option Strict Off
Option Explicit On 

Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Word
Partial Public Class BrowserReportForm
	Inherits System.Windows.Forms.Form
	
	Dim strSource As String
	Dim cnn As OleDbConnection
	Dim cmd As OleDbCommand
	Dim dtr As OleDbDataReader
	Dim sSql As String
	Dim strText As String
	
	''' <summary>
	''' Shared fields hold one value for all instances and are separate from BrowserForm's similar
	''' nested class.
	''' </summary>
	Public Class SharedStateBn
		Public Shared SharedText As String
		Public Shared SharedCount As Long
	End Class
	
End Class
