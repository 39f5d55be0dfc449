' Declares the browser form's OleDb and string fields and a nested holder of program-wide values.
Imports System.Data.OleDb
Public Class BrowserForm2
    Inherits System.Windows.Forms.Form

#Region " Variablen"
    Private cd_Module As String
    Private cd_CON As OleDbConnection
    Private cd_CMD As OleDbCommand
    Private cd_RD As OleDbDataReader
    Private cd_datei As String
    Private cd_cad As String
#End Region

#Region " Variablen"
    ''' <summary>
    ''' Shared fields exist once per application, visible alike to every form.
    ''' </summary>
    Public Class SharedState
        Public Shared CurrentUser As String
        Public Shared LastId As Long
    End Class
#End Region

End Class
