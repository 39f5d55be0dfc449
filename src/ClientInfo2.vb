' Runs the client profile form. On load it either leaves the fields blank or, when shared client
' values are set, fills them through ShowRecord and locks the client name. Each product checkbox
' controls its three combo boxes (order value, frequency and provider), and unchecking it resets
' them so that no old entries remain. Validating handlers check that order values, turnover and
' zip code are numeric and show a message box when they are not.
Option Strict Off
Option Explicit On 
Imports System.Data.OleDb
Partial Public Class ClientInfo2

	Private connectionString As String
	Private oleConnection As OleDbConnection
	Private oleCommand As OleDbCommand
	Private oleReader As OleDbDataReader
	Private sqlText As String
	Private sharedState As BrowserForm.SharedStateBg
	Private clientId As Long
	Private adoConnection As ADODB.Connection
	Private adoRecordset As ADODB.Recordset

	''' <summary>
	''' Button1 is the Close button. The MainMDI that holds this form, or a new one when there is
	''' none, is shown and activated before this form closes.
	''' </summary>
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim MainMdiForm As MainMDI = If(MdiParent, New MainMDI)
        MainMdiForm.Show()
        MainMdiForm.Activate()
        Me.Close()
	End Sub
	''' <summary>
	''' The form fills itself only when both shared values are present. A SharedClientName of "   " trims
	''' to "" and leaves the form blank for a new entry, and so does a SharedClientID of 0. VB's Or
	''' evaluates both sides either way. When it loads an existing record, the client name is
	''' disabled so that it cannot be changed.
	''' </summary>
	Private Sub ClientInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		If Trim(StartApplication.ShareClass.SharedClientName) = "" Or StartApplication.ShareClass.SharedClientID = 0 Then
		Else
			' this code is enabled only when edit button is enabled
			ShowRecord(StartApplication.ShareClass.SharedClientName)
			editClientName.Enabled = False
		End If
	End Sub

	''' <summary>
	''' The three combo boxes start disabled in the designer, so this handler is the only way to
	''' enable them. Unchecking writes 0 into the order value, which Option Strict Off turns into
	''' the text "0". That value passes the numeric check, while the frequency and provider boxes
	''' are cleared to "".
	''' </summary>
	Private Sub chkbComPaper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbComPaper.CheckedChanged
        If chkbComPaper.Checked Then
            cmbComPaperOrderValue.Enabled = True
            cmbComPaperOrdFreq.Enabled = True
            cmbComPaperCurrPro.Enabled = True
        Else
            cmbComPaperOrderValue.Text = 0
            cmbComPaperOrdFreq.Text = ""
            cmbComPaperCurrPro.Text = ""
            cmbComPaperOrderValue.Enabled = False
            cmbComPaperOrdFreq.Enabled = False
            cmbComPaperCurrPro.Enabled = False
        End If

	End Sub

	''' <summary>
	''' Like the other order-value handlers, this one shows the message and sets e.Cancel.
	''' </summary>
	Private Sub cmbComPaperOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbComPaperOrderValue.Validating
        If Not IsNumeric(cmbComPaperOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            e.Cancel = True
        End If
	End Sub

	''' <summary>
	''' This handler follows the computer paper pattern for the copy paper group.
	''' </summary>
	Private Sub chkbCopyPaper_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbCopyPaper.CheckedChanged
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

	''' <summary>
	''' This handler follows the same enable-or-reset pattern for the gel ink pen group.
	''' </summary>
	Private Sub chkbGelInkPen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbGelInkPen.CheckedChanged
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

	''' <summary>
	''' This handler follows the same enable-or-reset pattern for the highlighter group.
	''' </summary>
	Private Sub chkbHighLighter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbHighLighter.CheckedChanged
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
	''' <summary>
	''' This handler follows the same enable-or-reset pattern for the scotch tape group.
	''' </summary>
	Private Sub chkbScotchTape_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbScotchTape.CheckedChanged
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
	''' <summary>
	''' This handler follows the same enable-or-reset pattern for the glue stick group.
	''' </summary>
	Private Sub chkbGlueStic_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbGlueStic.CheckedChanged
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
	''' Setting e.Cancel keeps focus in the box until the text is numeric. "12a" fails and is held
	''' there. An empty box also fails IsNumeric, so the user cannot clear the field; unchecking the
	''' product writes "0" instead.
	''' </summary>
	Private Sub cmbCopyPaperOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbCopyPaperOrderValue.Validating
		If Not IsNumeric(cmbCopyPaperOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
			e.Cancel = True
		End If
	End Sub

	Private Sub cmbGelInkPenOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbGelInkPenOrderValue.Validating
		If Not IsNumeric(cmbGelInkPenOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
			e.Cancel = True
		End If
	End Sub

	Private Sub cmbHighLighterOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbHighLighterOrderValue.Validating
		If Not IsNumeric(cmbHighLighterOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
			e.Cancel = True
		End If
	End Sub

	Private Sub cmbScotchTapeOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbScotchTapeOrderValue.Validating
		If Not IsNumeric(cmbScotchTapeOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
			e.Cancel = True
		End If
	End Sub

	Private Sub cmbGlueSticOrderValue_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbGlueSticOrderValue.Validating
		If Not IsNumeric(cmbGlueSticOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' Turnover has no checkbox and starts at "0", so it passes this check until the user types
	''' non-numeric text.
	''' </summary>
	Private Sub cmbAnnualTurnOver_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbAnnualTurnOver.Validating
		If Not IsNumeric(cmbAnnualTurnOver.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
			e.Cancel = True
		End If
	End Sub

	''' <summary>
	''' The two checks run independently, so one entry can trigger both messages. "1234567" is too
	''' long but numeric, so only the first message appears. "abcdefgh" fails both checks. An empty
	''' zip code passes the length check but fails IsNumeric, so the field cannot be left blank.
	''' </summary>
	Private Sub editZipCode_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles editZipCode.Validating
		If Len(editZipCode.Text) > 6 Then
			MsgBox("Enter only 6 digits", MsgBoxStyle.Critical, "Incorrect DataType")
			e.Cancel = True
		End If
		If Not IsNumeric(editZipCode.Text) Then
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
