' Declares two sets of data-access fields: OleDb connection, command and reader, and an ADODB
' connection with the listtaisan recordset. It also holds soquyetdinh, quyetdinh and an AppState
' field.
Imports ADODB
Imports System.Data.OleDb
Public Class EntryEditorForm
    Inherits System.Windows.Forms.Form
    Dim dbname As String
    Dim cn As OleDbConnection
    Dim cm As OleDbCommand
    Dim dr As OleDbDataReader
    Dim soquyetdinh As String
    Dim state As BrowserSearchForm.AppState
    Dim quyetdinh As Long


    Dim cnADO As ADODB.Connection
    Dim listtaisan As ADODB.Recordset

End Class
