Option Strict Off
Option Explicit On
Module ModMain
	''' <summary>
	''' Groups the settings; the per-channel arrays have no bounds here, so Main must ReDim them
	''' before any index is used.
	''' </summary>
	Structure myVWbrick
		Dim Reading_Interval As Short
		Dim Timer_Start As String
		Dim Timer_end As String
		Dim Num_Retry As Short
		Dim Hz_min() As Short
		Dim Hz_max() As Short
		Dim Excitation_Voltage() As Short
		Dim Exc_to_Read_Delay() As Short
		Dim Cycles_Measured() As Short
		Dim Series_Length() As Short
	End Structure
	Public TempPath As String
	''' <summary>
	''' Module-level state that Main fills before the form starts.
	''' </summary>
	Public VWbrick As myVWbrick
	Sub Main()
		With VWbrick
			.Reading_Interval = 3600
			' The start and end times are "HH:mm" strings covering the whole day.
			.Timer_Start = "00:00"
			.Timer_end = "23:59"
			.Num_Retry = 0
			' ReDim (2) gives indexes 0 to 2. Only 1 and 2 get values, so channel 0 keeps zeros.
			ReDim .Hz_min(2)
			ReDim .Hz_max(2)
			ReDim .Excitation_Voltage(2)
			ReDim .Exc_to_Read_Delay(2)
			ReDim .Cycles_Measured(2)
			ReDim .Series_Length(2)
			' The defaults span the full 450 to 6000 Hz range that Valid_Hz accepts.
			.Hz_min(1) = 450
			.Hz_max(1) = 6000
			.Excitation_Voltage(1) = 5
			.Exc_to_Read_Delay(1) = 20
			.Cycles_Measured(1) = 128
			.Series_Length(1) = 3

			' Channel 2 gets the same defaults as channel 1.
			.Hz_min(2) = 450
			.Hz_max(2) = 6000
			.Excitation_Voltage(2) = 5
			.Exc_to_Read_Delay(2) = 20
			.Cycles_Measured(2) = 128
			.Series_Length(2) = 3
		End With
		TempPath = Environ("Temp") + "\dalrotia2"

		' Application.Run blocks until this form closes, so all settings must be set before this
		' call.
		System.Windows.Forms.Application.Run(frmVWbrick)
	End Sub
End Module
