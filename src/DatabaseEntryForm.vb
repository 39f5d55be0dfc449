' Holds OleDb and ADODB database fields side by side, a MailClientForm.MailSession field, a query
' string and a Long id.
Imports System.Data.OleDb

Public Class DatabaseEntryForm

#Region "Khai báo"
    Dim strself As String
    Dim sqlconnection As OleDbConnection
    Dim sqlcommand As OleDbCommand
    Dim sqlreader As OleDbDataReader
    Dim query As String
    Dim skill_view As MailClientForm.MailSession
    Dim skillviewid As Long
    Dim clsADO_skill_view As ADODB.Connection
    Dim clsRS As ADODB.Recordset
#End Region

End Class
