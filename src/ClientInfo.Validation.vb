' Validates a client details form by handling the Validating event of the four order-value combo
' boxes, the turnover combo box and the postal code text box. Each handler reads its control's
' current Text and shows a critical message box when the value breaks its rule. It then sets
' Cancel so focus stays on that control until the entry passes. The handlers share no state, and
' each runs only when its own control is about to lose focus.
Option Strict Off
Option Explicit On 
Partial Public Class ClientInfo
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' IsNumeric is False for empty text, so this box cannot be left blank; the next three order
	''' values and the turnover repeat the same check.
	''' </summary>
	Private Sub cmbGelInkPenOrderValue_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles cmbGelInkPenOrderValue.Validating
		
		If Not IsNumeric(cmbGelInkPenOrderValue.Text) Then
			MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
        End If
    End Sub

    Private Sub cmbHighLighterOrderValue_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles cmbHighLighterOrderValue.Validating

        If Not IsNumeric(cmbHighLighterOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            eventArgs.Cancel = True
        End If

    End Sub

    Private Sub cmbScotchTapeOrderValue_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles cmbScotchTapeOrderValue.Validating

        If Not IsNumeric(cmbScotchTapeOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            eventArgs.Cancel = True
        End If

    End Sub

    Private Sub cmbGlueSticOrderValue_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles cmbGlueSticOrderValue.Validating

        If Not IsNumeric(cmbGlueSticOrderValue.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            eventArgs.Cancel = True
        End If

    End Sub

    Private Sub cmbAnnualTurnOver_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles cmbAnnualTurnOver.Validating

        If Not IsNumeric(cmbAnnualTurnOver.Text) Then
            MsgBox("Enter a Numeric Value", MsgBoxStyle.Critical, "Incorrect DataType")
            eventArgs.Cancel = True
        End If

    End Sub
	
	''' <summary>
	''' The length is checked before the content, so "1234567" gets only the six-digit message.
	''' </summary>
	Private Sub editZipCode_Validating(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles editZipCode.Validating
		
		' Len counts every character, so "123456" passes this check while "12 3456" does not.
		If Len(editZipCode.Text) > 6 Then
			MsgBox("Enter only 6 digits", MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
		
		' This check runs even when the length check has already failed, so "abcdefgh" shows both
		' messages, and Cancel stays True either way.
		If Not IsNumeric(editZipCode.Text) Then
			MsgBox("Enter Numeric Values Only.", MsgBoxStyle.Critical, "Incorrect DataType")
			eventArgs.Cancel = True
		End If
		
	End Sub
End Class
