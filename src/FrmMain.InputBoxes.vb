' Recomputes the form's derived optics figures whenever one of its numeric text boxes changes.
' Each TextChanged handler first passes its box to SubCheckStrNum and then calls the calculation
' for its group. The f and L boxes feed SubCalufL_angle, the Txt_L_ boxes feed SubCalufW_L, the
' TxtWandL_ boxes feed SubCaluWL_f, and F0, F1 and M0 feed SubCaluillumination along with the box
' name. KeyPress handlers filter each key through SubWriteNumCheck before it reaches the box.
' Enter handlers select the whole text so that the next key replaces it.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class FrmMain
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Fills P_view row i (2 to 4) from that row's CCD dimensions. Columns 1 to 3 hold the width,
	''' height and diagonal at distance L, each the dimension scaled by L/f. Columns 4 to 6 hold the
	''' full angles those sizes subtend. Rows 0 and 1 and column 0 stay unused, so label indexes 1
	''' to 6 map straight onto the columns.
	''' </summary>
	Private Sub SubCalufL_angle()

		Dim i As Short

		Dim P_d As Double
		Dim P_w As Double
		Dim P_h As Double
		Dim P_view(4, 6) As Double
		Dim P_f As Double
		Dim P_L As Double
		' Text that is not a number, such as a lone ".", leaves its value at 0 as an empty box does.
		On Error Resume Next

		If Txt_ang_f.Text <> "" Then
			P_f = CDbl(Txt_ang_f.Text)
		End If
		If Txt_ang_L.Text <> "" Then
			P_L = CDbl(Txt_ang_L.Text)
		End If

		' If either value is 0 (empty, unparsable or typed as 0), all 18 labels are set to 0
		' instead of dividing by zero. This resets every row even when str_P_CCD selects only one.
		If (P_f = 0 Or P_L = 0) Then
			For i = 1 To 6
				Lbl_angle_4(i).Text = 0
				Lbl_angle_3(i).Text = 0
				Lbl_angle_2(i).Text = 0
			Next i
		Else
			If Txt_ang_f.Text <> "" And Txt_ang_L.Text <> "" Then
				For i = 4 To 2 Step -1
					Select Case i
						Case 2
							P_h = CCD2_B
							P_w = CCD2_A
							P_d = CCD2_Dia
						Case 3
							P_h = CCD3_B
							P_w = CCD3_A
							P_d = CCD3_Dia
						Case 4
							P_h = CCD4_B
							P_w = CCD4_A
							P_d = CCD4_Dia
					End Select
					' Example: with a dimension of 4.8, f = 8 and L = 1000, the width is 4.8 / 8 *
					' 1000 = 600 before ToHalfAdjust with digit argument 1 is applied.
					P_view(i, 1) = ToHalfAdjust((P_w / P_f) * P_L, 1)
					P_view(i, 2) = ToHalfAdjust((P_h / P_f) * P_L, 1)
					P_view(i, 3) = ToHalfAdjust((P_d / P_f) * P_L, 1)

					' The angle comes from the rounded width rather than from P_w / P_f, so it
					' equals 2 * atan(P_w / (2 * P_f)) only up to that rounding.
					P_view(i, 4) = System.Math.Atan(P_view(i, 1) / 2 / P_L)
					' Radians become degrees and are doubled for the full angle, rounded only
					' then. A width of 600 at L = 1000 gives 33.4.
					P_view(i, 4) = ToHalfAdjust(180 * P_view(i, 4) / System.Math.PI * 2, 1)
					' Height works the same way: 450 at L = 1000 gives atan(0.225) = 12.68
					' degrees, which doubles to 25.36 and rounds to 25.4.
					P_view(i, 5) = System.Math.Atan(P_view(i, 2) / 2 / P_L)
					P_view(i, 5) = ToHalfAdjust(180 * P_view(i, 5) / System.Math.PI * 2, 1)
					P_view(i, 6) = System.Math.Atan(P_view(i, 3) / 2 / P_L)
					P_view(i, 6) = ToHalfAdjust(180 * P_view(i, 6) / System.Math.PI * 2, 1)
				Next i
			End If

			' A str_P_CCD value above 1 refreshes only the label row for that size. An empty
			' value, 0 or 1 refreshes all three rows.
			If Val(str_P_CCD) > 1 Then
				Select Case str_P_CCD
					Case "4"
						For i = 1 To 6
							' The ##0.0 format always shows one integer digit and one decimal, so
							' 0 appears as 0.0 here, while the reset branch above writes a bare 0.
							Lbl_angle_4(i).Text = VB6.Format(P_view(4, i), "##0.0")
						Next i
					Case "3"
						For i = 1 To 6
							Lbl_angle_3(i).Text = VB6.Format(P_view(3, i), "##0.0")
						Next i
					Case "2"
						For i = 1 To 6
							Lbl_angle_2(i).Text = VB6.Format(P_view(2, i), "##0.0")
						Next i
				End Select
			Else
				For i = 1 To 6
					Lbl_angle_4(i).Text = VB6.Format(P_view(4, i), "##0.0")
					Lbl_angle_3(i).Text = VB6.Format(P_view(3, i), "##0.0")
					Lbl_angle_2(i).Text = VB6.Format(P_view(2, i), "##0.0")
				Next i
			End If
		End If
	End Sub

	
	''' <summary>
	''' Each edit recalculates at once, so partial input such as 1 on the way to 12 briefly shows
	''' the figures for 1.
	''' </summary>
	Private Sub Txt_ang_f_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_ang_f.TextChanged
		SubCheckStrNum(Txt_ang_f, 5)
		SubCalufL_angle()
	End Sub
	
	Private Sub Txt_ang_f_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_ang_f.Enter
		With Txt_ang_f
			' Selecting everything on entry lets the first key replace the old value.
			' SubMaxMinCheck removes that selection before it tests the new value.
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub Txt_ang_f_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Txt_ang_f.KeyPress
		' SubWriteNumCheck may rewrite KeyAscii, and 0 marks the key as rejected; Handled = True
		' then keeps it out of the box. The range check runs second, so it sees the key as already
		' filtered.
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, Txt_ang_f)
		Call SubMaxMinCheck(KeyAscii, Txt_ang_f)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Txt_ang_L_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_ang_L.TextChanged
		SubCheckStrNum(Txt_ang_L, 5)
		SubCalufL_angle()
	End Sub
	
	Private Sub Txt_ang_L_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_ang_L.Enter
		With Txt_ang_L
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	''' <summary>
	''' Unlike the f box, the L box gets no key-time check against str_P_fMax and str_P_fMin.
	''' </summary>
	Private Sub Txt_ang_L_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Txt_ang_L.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, Txt_ang_L)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Passes its own name so SubCaluillumination can tell which of F0, F1 and M0 changed.
	''' </summary>
	Private Sub Txt_F0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_F0.TextChanged
		SubCheckStrNum(Txt_F0, 5)
		Call SubCaluillumination("Txt_F0")
	End Sub
	
	Private Sub Txt_F0_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_F0.Enter
		With Txt_F0
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub Txt_F1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_F1.TextChanged
		SubCheckStrNum(Txt_F1, 5)
		Call SubCaluillumination("Txt_F1")
	End Sub
	
	Private Sub Txt_F1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_F1.Enter
		With Txt_F1
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub Txt_F1_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Txt_F1.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, Txt_F1)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Txt_F0_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Txt_F0.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, Txt_F0)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' All three Txt_L_ boxes recompute through SubCalufW_L, and only this f box is range checked
	''' on key press.
	''' </summary>
	Private Sub Txt_L_f_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_L_f.TextChanged
		SubCheckStrNum(Txt_L_f, 5)
		Call SubCalufW_L()
	End Sub
	
	Private Sub Txt_L_f_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_L_f.Enter
		With Txt_L_f
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub Txt_L_f_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Txt_L_f.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, Txt_L_f)
		Call SubMaxMinCheck(KeyAscii, Txt_L_f)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Txt_L_H_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_L_H.TextChanged
		SubCheckStrNum(Txt_L_H, 5)
		Call SubCalufW_L()
	End Sub
	
	Private Sub Txt_L_H_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_L_H.Enter
		With Txt_L_H
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub Txt_L_H_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Txt_L_H.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, Txt_L_H)
		' str_Edit_Flg is form-level state. It is overwritten by whichever of Txt_L_H, Txt_L_W,
		' TxtWandL_H and TxtWandL_W last received a key. The f, L and illumination boxes leave it
		' unchanged.
		str_Edit_Flg = "Txt_L_H"
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Txt_L_W_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_L_W.TextChanged
		SubCheckStrNum(Txt_L_W, 5)
		Call SubCalufW_L()
	End Sub
	
	Private Sub Txt_L_W_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txt_L_W.Enter
		With Txt_L_W
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub Txt_L_W_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Txt_L_W.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, Txt_L_W)
		str_Edit_Flg = "Txt_L_W"
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub Txtillumination_M0_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txtillumination_M0.TextChanged
		SubCheckStrNum(Txtillumination_M0, 5)
		Call SubCaluillumination("Txtillumination_M0")
	End Sub
	
	Private Sub Txtillumination_M0_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Txtillumination_M0.Enter
		With Txtillumination_M0
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub Txtillumination_M0_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Txtillumination_M0.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, Txtillumination_M0)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' The three TxtWandL_ boxes share SubCaluWL_f. Only the H and W key handlers record themselves
	''' in str_Edit_Flg.
	''' </summary>
	Private Sub TxtWandL_H_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtWandL_H.TextChanged
		SubCheckStrNum(TxtWandL_H, 5)
		Call SubCaluWL_f()
	End Sub
	
	Private Sub TxtWandL_H_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtWandL_H.Enter
		With TxtWandL_H
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub TxtWandL_H_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWandL_H.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, TxtWandL_H)
		str_Edit_Flg = "TxtWandL_H"
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtWandL_L_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtWandL_L.TextChanged
		SubCheckStrNum(TxtWandL_L, 5)
		Call SubCaluWL_f()
	End Sub
	
	Private Sub TxtWandL_L_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtWandL_L.Enter
		With TxtWandL_L
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub TxtWandL_W_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtWandL_W.TextChanged
		SubCheckStrNum(TxtWandL_W, 5)
		Call SubCaluWL_f()
	End Sub
	
	Private Sub TxtWandL_W_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtWandL_W.Enter
		With TxtWandL_W
			.SelectionStart = 0
			.SelectionLength = Len(.Text)
		End With
	End Sub
	
	Private Sub TxtWandL_w_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWandL_W.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, TxtWandL_W)
		str_Edit_Flg = "TxtWandL_W"
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	Private Sub TxtWandL_L_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TxtWandL_L.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		Call SubWriteNumCheck(KeyAscii, 4, TxtWandL_L)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	
	''' <summary>
	''' Warns when the current text, less any selection the key replaces, with the pending character
	''' appended falls outside the camera's F range. KeyAscii is never changed here, so the key is
	''' still accepted after the message.
	''' </summary>
	Private Sub SubMaxMinCheck(ByRef KeyAscii As Short, ByRef Txtobje As System.Windows.Forms.TextBox)
		
		Dim str_Chr As String
		Dim str_Txtobje As String
		
		' Removing the selected span first matters after Enter: with the whole text selected, the
		' remainder is empty and the method exits. So a value typed over an old one is not checked
		' on its first key.
		str_Txtobje = Txtobje.Text.Remove(Txtobje.SelectionStart, Txtobje.SelectionLength)
		
		If str_Txtobje = "" Then
			Exit Sub
		End If
		' Without both limits set there is nothing to compare against, so the check is skipped.
		If str_P_fMax = "" Then
			Exit Sub
		End If
		
		If str_P_fMin = "" Then
			Exit Sub
		End If
		
		str_Chr = Chr(KeyAscii)
		
		' Option Strict Off converts the limit strings to numbers for this comparison. Example:
		' text 1, key 5 and a maximum of 12 give Val("15") = 15 > 12, so F_MAX_OVER is shown. Exit
		' Sub ensures only one message appears per key.
		If Val(str_Txtobje & str_Chr) > str_P_fMax Then
			MsgBox(F_MAX_OVER)
			Exit Sub
		ElseIf Val(str_Txtobje & str_Chr) < str_P_fMin Then 
			MsgBox(F_MIN_OVER)
			Exit Sub
		End If
	End Sub
	
	
	Private Sub ChkCameraSelect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkCameraSelect.CheckedChanged
		
	End Sub
End Class
