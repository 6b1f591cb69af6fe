Option Strict Off
Option Explicit On
''' <summary>
''' Shows, read-only, the advanced settings of both channels that frmVWbrick does not show. They
''' are written back by SaveCFG as last read from the file.
''' </summary>
Friend Class frmMoreAdv
	Inherits System.Windows.Forms.Form
	
	Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
		Me.Close()
	End Sub
	
	Private Sub frmMoreAdv_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		With VWbrick
			Me.txtExc_to_Read_Delay1.Text = CStr(.Exc_to_Read_Delay(1))
			Me.txtCycles_Measured1.Text = CStr(.Cycles_Measured(1))
			Me.txtSeries_Length1.Text = CStr(.Series_Length(1))
			Me.txtExc_to_Read_Delay2.Text = CStr(.Exc_to_Read_Delay(2))
			Me.txtCycles_Measured2.Text = CStr(.Cycles_Measured(2))
			Me.txtSeries_Length2.Text = CStr(.Series_Length(2))
		End With
	End Sub
End Class
