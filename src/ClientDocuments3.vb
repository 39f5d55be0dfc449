' Sends the staff member's document choice to its generating routine, or closes the form. Proceed
' runs the routine for the checked radio button. Close shows and activates the main window that
' holds this form, or a new one when there is none, then closes this form.
Imports System.Data.OleDb
Partial Public Class ClientDocuments3
    Inherits System.Windows.Forms.Form
    Dim sharedState As BrowserReportForm.SharedStateBn
    Dim Customers_DocumentLoc As String
    Dim cnnMain As OleDbConnection
    Dim cmdMain As OleDbCommand
    Dim rdrMain As OleDbDataReader
    Dim PrevFom As String
    Dim wdapp As Word.Application

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objMDI As MainMDI = If(MdiParent, New MainMDI)

        objMDI.Show()
        objMDI.Activate()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three radio buttons share grpDocumentOption, so at most one branch runs. With none
    ''' checked, nothing happens.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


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
