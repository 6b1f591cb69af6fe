' A dialog for choosing a frequency sweep range. Load shows vHz_min and vHz_max in the two text
' boxes, and Apply writes the chosen pair back to frmVWbrick's boxes at position vIndex, so all
' three fields need setting before the form is shown. The option buttons fill in preset ranges,
' and each box is range-checked when it loses focus.
Option Strict Off
Option Explicit On
Friend Class frmSetSweep
	Inherits System.Windows.Forms.Form
	Public vHz_max As Object
	Public vHz_min As Object
	Public vIndex As Object
	
	Private Sub cmdApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdApply.Click
		
		If IsNumeric(Me.txtHz_min.Text) And IsNumeric(Me.txtHz_max.Text) Then
			' The values are compared as numbers, not text: "450" against "1125" passes, though as
			' strings "450" would sort after "1125". CShort limits each value to 32767.
			If CShort(Me.txtHz_min.Text) < CShort(Me.txtHz_max.Text) Then
				vHz_min = Me.txtHz_min.Text
				vHz_max = Me.txtHz_max.Text
				' vIndex picks which pair of frmVWbrick's indexed sweep boxes gets the new range.
				frmVWbrick.txtHz_min(CShort(vIndex)).Text = vHz_min
				frmVWbrick.txtHz_max(CShort(vIndex)).Text = vHz_max
				Me.Close()
			Else
				MsgBox("Start Frequency must be less than End Frequency. Please try again.")
			End If
		Else
			MsgBox("Sweep Frequencies must be numbers.")
		End If
	End Sub
	
	
	Private Sub cmdCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancel.Click
		Me.Close()
	End Sub
	
	Private Sub cmdCancel_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles cmdCancel.MouseDown
		Me.Close()
	End Sub
	
	Private Sub frmSetSweep_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.txtHz_min.Text = vHz_min
		Me.txtHz_max.Text = vHz_max
	End Sub
	
	Private Sub optSweep_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optSweep.CheckedChanged
		' Only the button that became checked fills the boxes; the one being unchecked raises this
		' event too and is ignored.
		If eventSender.Checked Then
			Select Case optSweep.GetIndex(eventSender)
				Case 0
					Me.txtHz_min.Text = 450
					Me.txtHz_max.Text = 1125
				Case 1
					Me.txtHz_min.Text = 800
					Me.txtHz_max.Text = 2000
				Case 2
					Me.txtHz_min.Text = 1700
					Me.txtHz_max.Text = 3500
				Case 3
					Me.txtHz_min.Text = 2300
					Me.txtHz_max.Text = 6000
			End Select
		End If
	End Sub

	Function Valid_Hz(ByRef vHz As Object) As Boolean
		' AndAlso skips the range test for non-numeric text, so "abc" shows the message instead of
		' failing the comparison. "7000" also fails.
		If IsNumeric(vHz) AndAlso (vHz >= 450 And vHz <= 6000) Then
			Valid_Hz = True
		Else
			MsgBox("The frequency value must be between 450 and 6000 Hz")
			Valid_Hz = False
		End If
	End Function
	
	Private Sub optSweep_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles optSweep.MouseDown
		' Clicking a button that is already checked raises no CheckedChanged, so this handler
		' reapplies its preset.
		Select Case optSweep.GetIndex(eventSender)
			Case 0
				Me.txtHz_min.Text = 450
				Me.txtHz_max.Text = 1125
			Case 1
				Me.txtHz_min.Text = 800
				Me.txtHz_max.Text = 2000
			Case 2
				Me.txtHz_min.Text = 1700
				Me.txtHz_max.Text = 3500
			Case 3
				Me.txtHz_min.Text = 2300
				Me.txtHz_max.Text = 6000
		End Select
	End Sub
	
	Private Sub txtHz_min_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHz_min.Leave
		' Focus goes back to the box until its value lies within 450 to 6000.
		If Not Valid_Hz(Me.txtHz_min.Text) Then
			Me.txtHz_min.Focus()
		End If
	End Sub
	
	Private Sub txtHz_max_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHz_max.Leave
		If Not Valid_Hz(Me.txtHz_max.Text) Then
			Me.txtHz_max.Focus()
		End If
	End Sub
End Class
