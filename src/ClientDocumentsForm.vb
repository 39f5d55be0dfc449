' Runs the generator for whichever document type is picked by radio button, and closes this window
' after showing the main window.
Imports System.Data.OleDb
Imports System.Security.Principal.WindowsIdentity
Imports System.Object
Imports System.Data.SqlClient
Imports ADODB

Partial Public Class ClientDocumentsForm
    Private _browserState As WebBrowserForm.BrowserState
    Private _strclient As String
    Private _sqlconnection As OleDbConnection
    Private _sqlcommand As OleDbCommand
    Private _sqlreader As OleDbDataReader
    Private _strfilepath As String
    Private _Word As Word.Application

#Region "Close Form"
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The main window that holds this form, or a new one when there is none, is shown and
        ' activated, so it stays visible when this form closes.
        Dim objMDI As MainMDI = If(MdiParent, New MainMDI)
        objMDI.Show()
        objMDI.Activate()
        Me.Close()
    End Sub
#End Region

#Region "Click Button"
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' All three radio buttons sit in one group box, so at most one generator runs; with none
        ' checked, nothing happens.
        If radbAnalysis.Checked Then
            AnalysisReport()
        End If
        If radbProposal.Checked Then
            ProposalCreation()
        End If
        If radbPresentation.Checked Then
            PresentationCreation()
        End If
    End Sub
#End Region

    Private Sub AnalysisReport()
        DocumentsFor(Me).AnalysisReport()
    End Sub

    Private Sub ProposalCreation()
        DocumentsFor(Me).ProposalCreation()
    End Sub

    Private Sub PresentationCreation()
        DocumentsFor(Me).PresentationCreation()
    End Sub
End Class
