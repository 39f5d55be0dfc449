' Declares the form's OleDb connection, command and reader, its SQL text, and a nested class for
' shared state.
Option Strict Off
Option Explicit On 

Imports System.Data.OleDb


Partial Public Class WebSearchForm
    Inherits System.Windows.Forms.Form

    Private connectionString As String
    Dim connection As OleDbConnection
    Dim command As OleDbCommand
    Dim reader As OleDbDataReader
    Dim sqlText As String
    Dim fieldValue As String

    ''' <summary>
    ''' Its Shared fields hold a single value that every instance of this form reads and writes.
    ''' </summary>
    Public Class WebState
        Public Shared LastQuery As String
        Public Shared LastTicks As Long
    End Class
End Class
