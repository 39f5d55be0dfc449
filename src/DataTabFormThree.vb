' Keeps per-form database handles for OLE DB and ADODB, plus search, id and tracking values.
Option Strict Off
Option Explicit On 
Imports ADODB
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb

Partial Class DataTabFormThree
    Dim searchfield As String
    Dim con As OleDbConnection
    Dim cmd As OleDbCommand
    Dim dr1 As OleDbDataReader
    Dim fieldname As String
    Dim track2 As WebReportForm.ReportSettings
    Dim idholder2 As Long
    ''' <summary>
    ''' Declared as an ADODB connection, while cn3 below is the recordset; use them by type.
    ''' </summary>
    Dim rs3 As ADODB.Connection
    Dim cn3 As ADODB.Recordset
End Class
