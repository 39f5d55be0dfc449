' Declares BrowserForm's private OLE DB objects and query strings, plus a public nested class of
' shared text and count fields.
Option Strict Off
Option Explicit On 

Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Word
Imports Microsoft.Office.Interop

Partial Public Class BrowserForm
	Inherits System.Windows.Forms.Form
	
    Dim strSource As String
	Dim cnn As OleDbConnection
	Dim cmd As OleDbCommand
	Dim dtr As OleDbDataReader
	Dim sSql As String
	Dim strText As String
	
	''' <summary>
	''' Shared members are static, so every BrowserForm instance and outside code read and write the
	''' same values.
	''' </summary>
	Public Class SharedStateBg
		Public Shared SharedText As String
		Public Shared SharedCount As Long
	End Class
	
End Class
