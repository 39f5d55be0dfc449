' Drives the client-profile screen. On load it fills the form from a record chosen elsewhere
' through StartApplication.ShareClass, and afterwards it reacts to the user's edits. Each of the
' five product groups pairs a "uses" checkbox with order value, frequency and provider boxes,
' which that checkbox's handler enables together or clears and disables together. Validating
' handlers reject non-numeric order values, turnover and zip codes with a message box, mostly by
' cancelling the focus change. The Close button shows the MainMDI that holds this form, or a new
' one, before closing this form.
Option Explicit On
Imports System.Data.OleDb
Imports ADODB

Public Class ClientInfoForm

    Dim sClientInfoCode As String
    Dim oleConEnv As OleDbConnection
    Dim oleCmd As OleDbCommand
    Dim oleReader As OleDbDataReader
    Dim connString As String
    Dim db As WebBrowserForm.BrowserState
    Dim ClientID As Long
    Dim objconn As ADODB.Connection
    Dim res As ADODB.Recordset

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows and activates the MainMDI that holds this form, or a new one when there is none, then
    ''' moves focus to the button and closes this form; nothing on the form is saved here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objMDI As MainMDI = If(MdiParent, New MainMDI)
        objMDI.Show()
        objMDI.Activate()
        Button1.Focus()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Both shared values must be set before a record is loaded. A blank or whitespace-only
    ''' SharedClientName, or a SharedClientID equal to Nothing (its type's default), leaves the form
    ''' empty for a new entry. Or does not short-circuit, so both values are read either way.
    ''' </summary>
    Private Sub ClientInfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Trim(StartApplication.ShareClass.SharedClientName) = "" Or StartApplication.ShareClass.SharedClientID = Nothing Then
            Exit Sub
        End If
        Call ShowRecord(StartApplication.ShareClass.SharedClientName)
        ' Locking the name only after ShowRecord means a loaded client keeps its name, while the
        ' early exit above leaves the name editable for a new client.
        editClientName.Enabled = False
    End Sub
    ''' <summary>
    ''' The same pattern repeats for every product below. Checking enables the three detail boxes.
    ''' Unchecking resets them to the designer defaults (value "0", frequency and provider blank)
    ''' and disables them, so an unused product never keeps stale figures.
    ''' </summary>
    Private Sub chkbComPaper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkbComPaper.Checked Then
            cmbComPaperOrderValue.Enabled = True
            cmbComPaperOrdFreq.Enabled = True
            cmbComPaperCurrPro.Enabled = True
        Else
            ' With Option Strict not turned on, the integer 0 becomes the text "0", which keeps
            ' the box passing IsNumeric.
            cmbComPaperOrderValue.Text = 0
            cmbComPaperOrdFreq.Text = ""
            cmbComPaperCurrPro.Text = ""
            cmbComPaperOrderValue.Enabled = False
            cmbComPaperOrdFreq.Enabled = False
            cmbComPaperCurrPro.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' IsNumeric fails on an empty box, so clearing it triggers the message, while "2500" or "12.5"
    ''' pass. Like the other value checks below, it sets e.Cancel so focus stays in the box.
    ''' </summary>
    Private Sub cmbComPaperOrderValue_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If IsNumeric(cmbComPaperOrderValue.Text) = False Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub
    Private Sub chkbCopyPaper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkbCopyPaper.Checked Then
            cmbCopyPaperOrderValue.Enabled = True
            cmbCopyPaperOrdFreq.Enabled = True
            cmbCopyPaperCurrPro.Enabled = True
        Else
            cmbCopyPaperOrderValue.Text = 0
            cmbCopyPaperOrdFreq.Text = ""
            cmbCopyPaperCurrPro.Text = ""
            cmbCopyPaperOrderValue.Enabled = False
            cmbCopyPaperOrdFreq.Enabled = False
            cmbCopyPaperCurrPro.Enabled = False
        End If
    End Sub
    Private Sub chkbGelInkPen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkbGelInkPen.Checked Then
            cmbGelInkPenOrderValue.Enabled = True
            cmbGelInkPenOrdFreq.Enabled = True
            cmbGelInkPenCurrPro.Enabled = True
        Else
            cmbGelInkPenOrderValue.Text = 0
            cmbGelInkPenOrdFreq.Text = ""
            cmbGelInkPenCurrPro.Text = ""
            cmbGelInkPenOrderValue.Enabled = False
            cmbGelInkPenOrdFreq.Enabled = False
            cmbGelInkPenCurrPro.Enabled = False
        End If
    End Sub
    Private Sub chkbHighLighter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkbHighLighter.Checked Then
            cmbHighLighterOrderValue.Enabled = True
            cmbHighLighterOrdFreq.Enabled = True
            cmbHighLighterCurrPro.Enabled = True
        Else
            cmbHighLighterOrderValue.Text = 0
            cmbHighLighterOrdFreq.Text = ""
            cmbHighLighterCurrPro.Text = ""
            cmbHighLighterOrderValue.Enabled = False
            cmbHighLighterOrdFreq.Enabled = False
            cmbHighLighterCurrPro.Enabled = False
        End If
    End Sub
    Private Sub chkbScotchTape_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkbScotchTape.Checked Then
            cmbScotchTapeOrderValue.Enabled = True
            cmbScotchTapeOrdFreq.Enabled = True
            cmbScotchTapeCurrPro.Enabled = True
        Else
            cmbScotchTapeOrderValue.Text = 0
            cmbScotchTapeOrdFreq.Text = ""
            cmbScotchTapeCurrPro.Text = ""
            cmbScotchTapeOrderValue.Enabled = False
            cmbScotchTapeOrdFreq.Enabled = False
            cmbScotchTapeCurrPro.Enabled = False
        End If
    End Sub
    Private Sub chkbGlueStic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chkbGlueStic.Checked Then
            cmbGlueSticOrderValue.Enabled = True
            cmbGlueSticOrdFreq.Enabled = True
            cmbGlueSticCurrPro.Enabled = True
        Else
            cmbGlueSticOrderValue.Text = 0
            cmbGlueSticOrdFreq.Text = ""
            cmbGlueSticCurrPro.Text = ""
            cmbGlueSticOrderValue.Enabled = False
            cmbGlueSticOrdFreq.Enabled = False
            cmbGlueSticCurrPro.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Setting e.Cancel keeps focus in the box until a numeric value is entered; the remaining
    ''' order-value and turnover handlers share this rule.
    ''' </summary>
    Private Sub cmbCopyPaperOrderValue_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If IsNumeric(cmbCopyPaperOrderValue.Text) = False Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbGelInkPenOrderValue_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If IsNumeric(cmbGelInkPenOrderValue.Text) = False Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub

    Private Sub cmbHighLighterOrderValue_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If IsNumeric(cmbHighLighterOrderValue.Text) = False Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub
    Private Sub cmbScotchTapeOrderValue_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If IsNumeric(cmbScotchTapeOrderValue.Text) = False Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub

    Private Sub cmbGlueSticOrderValue_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If IsNumeric(cmbGlueSticOrderValue.Text) = False Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' Turnover is enabled from the start, so this runs whenever the box loses focus; its default
    ''' "0" passes.
    ''' </summary>
    Private Sub cmbAnnualTurnOver_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If IsNumeric(cmbAnnualTurnOver.Text) = False Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
    End Sub
    ''' <summary>
    ''' The two checks run independently and can both fire. "1234567" fails only the length test,
    ''' "12a45" fails only the numeric test, and "abcdefg" shows both messages. Six or fewer digits,
    ''' such as "123456", pass.
    ''' </summary>
    Private Sub editZipCode_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If Len(editZipCode.Text) > 6 Then
            MsgBox("Enter only 6 digits", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
        If IsNumeric(editZipCode.Text) = False Then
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
