' Declares the form's OleDb connection, command and reader, its SQL text, and a nested class for
' shared state.
Option Strict Off
Option Explicit On 
Imports System.Data.OleDb


Partial Public Class RecordEditForm2
    Inherits System.Windows.Forms.Form

    Private connectionString As String
    Dim connection As OleDbConnection
    Dim command As OleDbCommand
    Dim reader As OleDbDataReader
    Dim sqlText As String
    Dim fieldValue As String

    ''' <summary>
    ''' Because these fields are Shared, every instance sees the same path and count.
    ''' </summary>
    Public Class EditState
        Public Shared LastPath As String
        Public Shared LastCount As Long
    End Class

End Class
