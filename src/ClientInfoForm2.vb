' Code-behind for the client profile form. On load it fills the form from the shared client value
' only when one is set, then locks the client name. Each of the six product checkboxes drives its
' own three combo boxes: order value, order frequency and current provider. Checking the box
' enables them. Clearing it resets them and disables them, so an unused product always carries an
' order value of "0". Validating handlers reject non-numeric order values, turnover and zip codes
' with a message box.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class ClientInfoForm2
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Connection, command, reader and recordset fields are per form instance, so every method of
	''' this class that uses them shares the same objects.
	''' </summary>
	Dim ConnectionString As String
	Dim Conn As OleDbConnection
	Dim Cmd As OleDbCommand
	Dim srdr As OleDbDataReader
	Dim StrValue As String
	Dim MyOperation As BrowserReportForm.SharedStateBn
	Dim SelectedClientID As Long
	Dim CNN As ADODB.Connection
	Dim RC As ADODB.Recordset


	''' <summary>
	''' The MainMDI that holds this form, or a new one when there is none, is shown and activated.
	''' Only then does this form close.
	''' </summary>
	Private Sub Button1_Click_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Dim objMDI As MainMDI = If(MdiParent, New MainMDI)
		objMDI.Show()
		objMDI.Activate()
		Me.Close()
	End Sub

	Private Sub ClientInfo_Load_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		' Or evaluates both sides. A blank or whitespace-only shared value, or a client ID of 0,
		' leaves every field at its designer default and the client name editable. For example, a
		' value of " " with ID 5 still exits here.
		If Trim(StartApplication.ShareClass.SharedClientName) = "" Or StartApplication.ShareClass.SharedClientID = 0 Then
			Exit Sub
		End If
		' The shared value string is passed here, not SharedClientID. The name box is disabled
		' only after the record is shown, and only when a client was selected.
		Call ShowRecord(StartApplication.ShareClass.SharedClientName)
		editClientName.Enabled = False
	End Sub
	''' <summary>
	''' The same pattern repeats for each product line below. Any new product group needs its own
	''' copy of this handler with its own three combo boxes.
	''' </summary>
	Private Sub chkbComPaper_CheckStateChanged_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If (chkbComPaper.Checked = True) Then
			cmbComPaperOrderValue.Enabled = True
			cmbComPaperOrdFreq.Enabled = True
			cmbComPaperCurrPro.Enabled = True
		Else
			' This writes "0" rather than blank. IsNumeric("") is False, so a blank order value
			' would fail the numeric check below.
			cmbComPaperOrderValue.Text = "0"
			cmbComPaperOrdFreq.Text = ""
			cmbComPaperCurrPro.Text = ""
			cmbComPaperOrderValue.Enabled = False
			cmbComPaperOrdFreq.Enabled = False
			cmbComPaperCurrPro.Enabled = False
		End If
	End Sub
	''' <summary>
	''' Like the other order-value checks, this one shows the message and sets Cancel.
	''' </summary>
	Private Sub cmbComPaperOrderValue_Validating_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs)
		If Not IsNumeric(cmbComPaperOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
	End Sub
	Private Sub chkbCopyPaper_CheckStateChanged_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If (chkbCopyPaper.Checked = True) Then
			cmbCopyPaperOrderValue.Enabled = True
			cmbCopyPaperOrdFreq.Enabled = True
			cmbCopyPaperCurrPro.Enabled = True
		Else
			cmbCopyPaperOrderValue.Text = "0"
			cmbCopyPaperOrdFreq.Text = ""
			cmbCopyPaperCurrPro.Text = ""
			cmbCopyPaperOrderValue.Enabled = False
			cmbCopyPaperOrdFreq.Enabled = False
			cmbCopyPaperCurrPro.Enabled = False
		End If
	End Sub
	Private Sub chkbGelInkPen_CheckStateChanged_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If (chkbGelInkPen.Checked = True) Then
			cmbGelInkPenOrderValue.Enabled = True
			cmbGelInkPenOrdFreq.Enabled = True
			cmbGelInkPenCurrPro.Enabled = True
		Else
			cmbGelInkPenOrderValue.Text = "0"
			cmbGelInkPenOrdFreq.Text = ""
			cmbGelInkPenCurrPro.Text = ""
			cmbGelInkPenOrderValue.Enabled = False
			cmbGelInkPenOrdFreq.Enabled = False
			cmbGelInkPenCurrPro.Enabled = False
		End If
	End Sub
	Private Sub chkbHighLighter_CheckStateChanged_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If (chkbHighLighter.Checked = True) Then
			cmbHighLighterOrderValue.Enabled = True
			cmbHighLighterOrdFreq.Enabled = True
			cmbHighLighterCurrPro.Enabled = True
		Else
			cmbHighLighterOrderValue.Text = "0"
			cmbHighLighterOrdFreq.Text = ""
			cmbHighLighterCurrPro.Text = ""
			cmbHighLighterOrderValue.Enabled = False
			cmbHighLighterOrdFreq.Enabled = False
			cmbHighLighterCurrPro.Enabled = False
		End If
	End Sub
	Private Sub chkbScotchTape_CheckStateChanged_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If (chkbScotchTape.Checked = True) Then
			cmbScotchTapeOrderValue.Enabled = True
			cmbScotchTapeOrdFreq.Enabled = True
			cmbScotchTapeCurrPro.Enabled = True
		Else
			cmbScotchTapeOrderValue.Text = "0"
			cmbScotchTapeOrdFreq.Text = ""
			cmbScotchTapeCurrPro.Text = ""
			cmbScotchTapeOrderValue.Enabled = False
			cmbScotchTapeOrdFreq.Enabled = False
			cmbScotchTapeCurrPro.Enabled = False
		End If
	End Sub
	Private Sub chkbGlueStic_CheckStateChanged_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		If (chkbGlueStic.Checked = True) Then
			cmbGlueSticOrderValue.Enabled = True
			cmbGlueSticOrdFreq.Enabled = True
			cmbGlueSticCurrPro.Enabled = True
		Else
			cmbGlueSticOrderValue.Text = "0"
			cmbGlueSticOrdFreq.Text = ""
			cmbGlueSticCurrPro.Text = ""
			cmbGlueSticOrderValue.Enabled = False
			cmbGlueSticOrdFreq.Enabled = False
			cmbGlueSticCurrPro.Enabled = False
		End If
	End Sub
	''' <summary>
	''' Setting Cancel keeps focus in the box until its text is numeric. "2000" passes, while "" and
	''' "abc" are rejected.
	''' </summary>
	Private Sub cmbCopyPaperOrderValue_Validating_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs)
		If Not IsNumeric(cmbCopyPaperOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
	End Sub
	Private Sub cmbGelInkPenOrderValue_Validating_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs)
		If Not IsNumeric(cmbGelInkPenOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
	End Sub
	Private Sub cmbHighLighterOrderValue_Validating_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs)
		If Not IsNumeric(cmbHighLighterOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
	End Sub
	Private Sub cmbScotchTapeOrderValue_Validating_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs)
		If Not IsNumeric(cmbScotchTapeOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
	End Sub
	Private Sub cmbGlueSticOrderValue_Validating_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs)
		If Not IsNumeric(cmbGlueSticOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
	End Sub
	''' <summary>
	''' The turnover list holds only numeric strings and defaults to "0". A typed entry such as "3M"
	''' is still rejected here.
	''' </summary>
	Private Sub cmbAnnualTurnOver_Validating_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs)
		If Not IsNumeric(cmbAnnualTurnOver.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
	End Sub
	''' <summary>
	''' The two checks run independently, so one entry can raise both messages. "1234567" fails only
	''' the length check, while "abcdefg" fails both. An empty zip code fails the numeric check, so
	''' the box cannot be left blank once it is validated.
	''' </summary>
	Private Sub editZipCode_Validating_Event(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs)
		If Len(editZipCode.Text) > 6 Then
			MsgBox("Enter only 6 digits", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
		If Not IsNumeric(editZipCode.Text) Then
			MsgBox("Enter Numeric Values Only.", MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
	End Sub

    Private Sub ShowRecord(ByVal strCustName As String)
        Dim reader As New ClientInfo
        reader.ShowRecord(strCustName)
        CopyControls(reader, Me)
    End Sub
End Class
