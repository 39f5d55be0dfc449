' Adds the behaviour behind the customer profile form. On load it fills the fields from the client
' chosen in StartApplication.ShareClass and locks the client name. Each product's Uses checkbox
' turns that product's three combos on or off. Validating handlers reject non-numeric order
' values, turnover and zip codes. The product combos start disabled in the designer, and the
' checkbox click handlers are the only code in this class that enables them. The form reads
' ShareClass but never changes it.
Imports System.Data.OleDb

Partial Public Class ClientInfoForm3

    Inherits System.Windows.Forms.Form
    Dim mText As String
    Dim cn As OleDbConnection
    Dim command1 As OleDbCommand
    Dim reader As OleDbDataReader
    Dim query As String
    Private mEditState As RecordEditForm2.EditState
    Private meCode As Long

    Dim mConn As ADODB.Connection
    Dim mRecordset As ADODB.Recordset

    ''' <summary>
    ''' Button1 carries the Close caption. Each click shows and activates the MainMDI that holds
    ''' this form, or a new one when there is none, and then closes this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objMDI As MainMDI = If(MdiParent, New MainMDI)
        objMDI.Show()
        objMDI.Activate()
        Me.Close()

    End Sub

    Private Sub ClientInfo_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' VB's Or evaluates both sides, so SharedClientID is read even when the value is blank. A
        ' blank or whitespace-only value, or a client ID of 0, ends the load here: every field
        ' keeps its designer default and the client name stays editable.
        If Trim(StartApplication.ShareClass.SharedClientName) = "" Or StartApplication.ShareClass.SharedClientID = 0 Then Exit Sub
        Me.ShowRecord(StartApplication.ShareClass.SharedClientName)
        ' The name is locked only after ShowRecord has run, so a loaded client's name cannot be
        ' edited on this form.
        Me.editClientName.Enabled = False
    End Sub

    '***********************************************************************************************
    'Purpose:   To enable the comboboxes:  if chkbComPaper is selected or else disable the comboboxes
    '***********************************************************************************************
    Private Sub chkbComPaper_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Click fires after the box has toggled, so Checked already holds the new state.
        If Me.chkbComPaper.Checked Then
            Me.cmbComPaperOrderValue.Enabled = True
            Me.cmbComPaperOrdFreq.Enabled = True
            Me.cmbComPaperCurrPro.Enabled = True
        Else
            ' Unticking resets the value to 0, which VB converts to the text "0". That is the
            ' designer's starting text, and it passes the numeric check. Frequency and provider
            ' are blanked, and all three boxes are disabled only after their text is set.
            Me.cmbComPaperOrderValue.Text = 0
            Me.cmbComPaperOrdFreq.Text = ""
            Me.cmbComPaperCurrPro.Text = ""
            Me.cmbComPaperOrderValue.Enabled = False
            Me.cmbComPaperOrdFreq.Enabled = False
            Me.cmbComPaperCurrPro.Enabled = False
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To check whether values entered in "cmbComPaperOrderValue" combobox is numeric 
    '***********************************************************************************************
    Private Sub cmbComPaperOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Like the other order-value checks, this one warns and sets e.Cancel. IsNumeric("") is
        ' False, so a cleared box also triggers the warning.
        If Not IsNumeric(Me.cmbComPaperOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To enable the comboboxes:  if chkbCopyPaper is selected or else disable the comboboxes
    '***********************************************************************************************
    Private Sub chkbCopyPaper_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same pattern as chkbComPaper_Click, for the copy paper group. Setting Checked from code
        ' does not raise Click, so these combos follow the box only after a user click.
        If Me.chkbCopyPaper.Checked Then
            Me.cmbCopyPaperOrderValue.Enabled = True
            Me.cmbCopyPaperOrdFreq.Enabled = True
            Me.cmbCopyPaperCurrPro.Enabled = True
        Else
            Me.cmbCopyPaperOrderValue.Text = 0
            Me.cmbCopyPaperOrdFreq.Text = ""
            Me.cmbCopyPaperCurrPro.Text = ""
            Me.cmbCopyPaperOrderValue.Enabled = False
            Me.cmbCopyPaperOrdFreq.Enabled = False
            Me.cmbCopyPaperCurrPro.Enabled = False
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To enable the comboboxes:  if chkbGelInkPen is selected or else disable the comboboxes
    '***********************************************************************************************
    Private Sub chkbGelInkPen_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same enable-or-reset pattern for the gel ink pen group. Unticking leaves the value at
        ' "0" and blanks frequency and provider.
        If Me.chkbGelInkPen.Checked Then
            Me.cmbGelInkPenOrderValue.Enabled = True
            Me.cmbGelInkPenOrdFreq.Enabled = True
            Me.cmbGelInkPenCurrPro.Enabled = True
        Else
            Me.cmbGelInkPenOrderValue.Text = 0
            Me.cmbGelInkPenOrdFreq.Text = ""
            Me.cmbGelInkPenCurrPro.Text = ""
            Me.cmbGelInkPenOrderValue.Enabled = False
            Me.cmbGelInkPenOrdFreq.Enabled = False
            Me.cmbGelInkPenCurrPro.Enabled = False
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To enable the comboboxes:  if chkbHighLighter is selected or else disable the comboboxes
    '***********************************************************************************************
    Private Sub chkbHighLighter_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same enable-or-reset pattern for the highlighter group.
        If Me.chkbHighLighter.Checked Then
            Me.cmbHighLighterOrderValue.Enabled = True
            Me.cmbHighLighterOrdFreq.Enabled = True
            Me.cmbHighLighterCurrPro.Enabled = True
        Else
            Me.cmbHighLighterOrderValue.Text = 0
            Me.cmbHighLighterOrdFreq.Text = ""
            Me.cmbHighLighterCurrPro.Text = ""
            Me.cmbHighLighterOrderValue.Enabled = False
            Me.cmbHighLighterOrdFreq.Enabled = False
            Me.cmbHighLighterCurrPro.Enabled = False
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To enable the comboboxes:  if chkbScotchTape is selected or else disable the comboboxes
    '***********************************************************************************************
    Private Sub chkbScotchTape_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same enable-or-reset pattern for the scotch tape group.
        If Me.chkbScotchTape.Checked Then
            Me.cmbScotchTapeOrderValue.Enabled = True
            Me.cmbScotchTapeOrdFreq.Enabled = True
            Me.cmbScotchTapeCurrPro.Enabled = True
        Else
            Me.cmbScotchTapeOrderValue.Text = 0
            Me.cmbScotchTapeOrdFreq.Text = ""
            Me.cmbScotchTapeCurrPro.Text = ""
            Me.cmbScotchTapeOrderValue.Enabled = False
            Me.cmbScotchTapeOrdFreq.Enabled = False
            Me.cmbScotchTapeCurrPro.Enabled = False
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To enable the comboboxes:  if chkbGlueStic is selected or else disable the comboboxes
    '***********************************************************************************************
    Private Sub chkbGlueStic_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same enable-or-reset pattern for the glue stick group.
        If Me.chkbGlueStic.Checked Then
            Me.cmbGlueSticOrderValue.Enabled = True
            Me.cmbGlueSticOrdFreq.Enabled = True
            Me.cmbGlueSticCurrPro.Enabled = True
        Else
            Me.cmbGlueSticOrderValue.Text = 0
            Me.cmbGlueSticOrdFreq.Text = ""
            Me.cmbGlueSticCurrPro.Text = ""
            Me.cmbGlueSticOrderValue.Enabled = False
            Me.cmbGlueSticOrdFreq.Enabled = False
            Me.cmbGlueSticCurrPro.Enabled = False
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To check whether values entered in "cmbCopyPaperOrderValue" combobox is numeric
    '***********************************************************************************************
    Private Sub cmbCopyPaperOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Every list entry, from "2000" to "10000", and the starting "0" pass this test, so only
        ' typed text or a cleared box can fail it.
        If Not IsNumeric(Me.cmbCopyPaperOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            ' Cancelling keeps focus in this combo. With text such as "2k", the user cannot move
            ' on until it holds a number.
            e.Cancel = True
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To check whether values entered in "cmbGelInkPenOrderValue" combobox is numeric
    '***********************************************************************************************
    Private Sub cmbGelInkPenOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Same numeric check as the copy paper value, with cancellation, for the gel ink pen
        ' group.
        If Not IsNumeric(Me.cmbGelInkPenOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To check whether values entered in "cmbHighLighterOrderValue" combobox is numeric
    '***********************************************************************************************
    Private Sub cmbHighLighterOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Same numeric check with cancellation for the highlighter order value.
        If Not IsNumeric(Me.cmbHighLighterOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To check whether values entered in "cmbScotchTapeOrderValue" combobox is numeric
    '***********************************************************************************************
    Private Sub cmbScotchTapeOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Same numeric check with cancellation for the scotch tape order value.
        If Not IsNumeric(Me.cmbScotchTapeOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To check whether values entered in "cmbGlueSticOrderValue" combobox is numeric
    '***********************************************************************************************
    Private Sub cmbGlueSticOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Same numeric check with cancellation for the glue stick order value.
        If Not IsNumeric(Me.cmbGlueSticOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To check whether values entered in "cmbAnnualTurnOver" combobox is numeric
    '***********************************************************************************************
    Private Sub cmbAnnualTurnOver_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' This combo is never disabled, so the check applies whenever it loses focus. Its list
        ' runs from "1000000" to "60000000" and starts at "0", all of which pass.
        If Not IsNumeric(Me.cmbAnnualTurnOver.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub

    '***********************************************************************************************
    'Purpose:   To check whether values entered in "editZipCode" textbox is numeric
    '***********************************************************************************************
    Private Sub editZipCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' The two checks are independent and both always run. "1234567" fails only the length
        ' test, "12a" only the numeric test, and "12345ab" shows both messages. Len counts every
        ' character, so spaces count toward the six.
        If Len(Me.editZipCode.Text) > 6 Then
            MsgBox("Enter only 6 digits", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
        ' An empty box passes the length test but fails here. Once focus has entered the zip code,
        ' it cannot be left blank.
        If Not (IsNumeric(Me.editZipCode.Text)) Then
            MsgBox("Enter Numeric Values Only.", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub

    Private Sub ShowRecord(ByVal strCustName As String)
        Dim reader As New ClientInfo
        reader.ShowRecord(strCustName)
        CopyControls(reader, Me)
    End Sub
End Class
