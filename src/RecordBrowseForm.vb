' Holds a MailClientForm.MailSession field, an OleDb connection, command and reader, a query
' string and a Long id.
Imports System.Data.OleDb

Public Class RecordBrowseForm

#Region "Khai báo"
    Dim recordlist As MailClientForm.MailSession
    Dim strself As String
    Dim sqlconnection As OleDbConnection
    Dim sqlcommand As OleDbCommand
    Dim sqlreader As OleDbDataReader
    Dim query As String
    Dim recordbrowseid As Long
#End Region

End Class
