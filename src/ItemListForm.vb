' Declares OleDb connection, command and reader fields, the quyetdinh Long, the soquyetdinh
' string, and a BrowserSearchForm.AppState field.
Imports System.Data.OleDb
Public Class ItemListForm
    Inherits System.Windows.Forms.Form
    Dim state As BrowserSearchForm.AppState
    Dim dbname As String
    Dim cn As OleDbConnection
    Dim cm As OleDbCommand
    Dim dr As OleDbDataReader

    Dim quyetdinh As Long
    Dim soquyetdinh As String

End Class
