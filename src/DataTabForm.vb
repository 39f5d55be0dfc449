' Keeps each form's database handles, for both OLE DB and ADODB, alongside its search and tracking
' values.
Option Strict Off
Option Explicit On 
Imports ADODB
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb

Partial Class DataTabForm
    ''' <summary>
    ''' Class-level Dim makes these fields private to each form instance.
    ''' </summary>
    Dim searchfield As String
    Dim con As OleDbConnection
    Dim cmd As OleDbCommand
    Dim dr1 As OleDbDataReader
    Dim fieldname As String
    Dim track2 As WebReportForm.ReportSettings
    Dim idholder2 As Long
    Dim rs3 As ADODB.Connection
    Dim cn3 As ADODB.Recordset
End Class
