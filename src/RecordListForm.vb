' Declares OleDb connection, command and reader fields, the soquyetdinh string, the quyetdinh
' Long, and a BrowserSearchForm.AppState field.
Imports System.Data.OleDb

Public Class RecordListForm
    Inherits System.Windows.Forms.Form
    Dim state As BrowserSearchForm.AppState
    Dim dbname As String
    Dim cn As OleDbConnection
    Dim cm As OleDbCommand
    Dim dr As OleDbDataReader

    Dim soquyetdinh As String
    Dim quyetdinh As Long

End Class
