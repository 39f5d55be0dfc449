' Declares OleDb connection, command and reader fields, the xuat string, a current-file string,
' and the nested AppState class of shared values.
Imports System.Data.OleDb
Public Class BrowserSearchForm
    Inherits System.Windows.Forms.Form

    Dim dbname As String
    Dim cn As OleDbConnection
    Dim cm As OleDbCommand
    Dim dr As OleDbDataReader
    Dim xuat As String

    ''' <summary>
    ''' Both members are Shared, so every form that reads AppState sees one app-wide copy, and no
    ''' instance is needed to reach them.
    ''' </summary>
    Public Class AppState
        Public Shared ActiveDatabase As String
        Public Shared LastOpenedTicks As Long
    End Class


    Dim CurrentFile As String ' store the current file




End Class
