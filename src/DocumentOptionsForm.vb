' Turns the Proceed click into one document-generation call, chosen by the checked radio button.
' Close shows and activates the main window that holds this form, or a new one when there is none,
' before closing this form.
Imports System.data
Imports Microsoft.visualbasic
Imports System.Data.oledb

Partial Public Class DocumentOptionsForm
    Inherits System.Windows.Forms.Form


    Dim editMode As RecordEditForm2.EditState
    Dim strClientKey As String
    Dim sqlConnection1 As OleDbConnection
    Dim sqlCommand1 As OleDbCommand
    Dim sqlDataReader1 As OleDbDataReader
    Dim strSearch As String
    Dim WordApp As Word.Application


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' The main window that holds this form is reused; a new one is created only when there is
        ' none.
        Dim objMDI As MainMDI = If(MdiParent, New MainMDI())

        objMDI.Show()

        objMDI.Activate()

        Me.Close()

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The three radio buttons share one group box, so at most one of these calls runs. With
        ' none checked, Proceed does nothing.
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
