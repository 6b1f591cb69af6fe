' Reads and writes the settings and clock file of a removable datalogger drive through a Windows
' Forms dialog. The logger is found by scanning the logical drives for a volume with one of two
' known labels. CmdGo_Click clears the local TempPath folder, copies the logger's files into it,
' reads time.txt, then GetCFG parses the .cfg file into the shared VWbrick record and FillCFG
' shows those values. SaveCFG and cmdSyncTime_Click write edited files in TempPath and copy them
' back to the logger. GetCFG must run before SaveCFG, because it sets CFGname, the file that
' SaveCFG writes.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Friend Class frmVWbrick
    Inherits System.Windows.Forms.Form
	''' <summary>
	''' Set by GetCFG and later used by SaveCFG as the name of the file to write; stays empty until
	''' CmdGo_Click has run.
	''' </summary>
	Dim CFGname As String
	''' <summary>
	''' First .log file in TempPath. GetCFG uses its first four characters to pair it with a config
	''' file.
	''' </summary>
	Dim LOGname As String
	
	''' <summary>
	''' Returns a 64-character buffer that GetLogicalDriveStrings fills with one "X:\" plus NUL
	''' entry per drive, so each drive takes four characters (room for 16 drives). The API's return
	''' value is ignored.
	''' </summary>
	Public Function DriveList() As String
		DriveList = VB.Space(64)
		NativeMethods.GetLogicalDriveStrings(VB.Len(DriveList), DriveList)
	End Function
	''' <summary>
	''' Only the first character of sDrive is looked up, case-insensitively, anywhere in the drive
	''' buffer. For example "d:\data" searches for "d". An empty argument returns False.
	''' </summary>
	Public Function DriveExists(ByVal sDrive As String) As Boolean
		Dim sDrives As String

		sDrives = VB.Space(64)

		If VB.Len(sDrive) = 0 Then Exit Function
		NativeMethods.GetLogicalDriveStrings(VB.Len(sDrives), sDrives)

		DriveExists = InStr(1, sDrives, VB.Left(sDrive, 1), CompareMethod.Text)
	End Function
	
	''' <summary>
	''' Dir with the Volume attribute returns the volume label of the drive root passed in. If Dir
	''' raises an error, On Error Resume Next leaves s empty, so the function returns "".
	''' </summary>
	Public Function VolumeLabel(ByRef drive As String) As String
		Dim s As String
		On Error Resume Next
		
		s = Dir(drive, FileAttribute.Volume)
		VolumeLabel = VB.Left(s, 8) & Mid(s, 9)
	End Function
	
	Private Sub CmdGo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGo.Click
		Dim strtime As String
		
		' Sets a one-second period for Timer1_Tick, which refreshes the PC clock display.
		Timer1.Interval = 1000
		
		If VWbrickDrive = "" Then
			MsgBox("Datalogger is not connected.")
		Else
			'Copy data and cfg files from RW disk to local TempPath directory
			Call xFileDelete(TempPath)
			' The whole temp folder is deleted first, so only the files just copied from the
			' logger's root are present. xFileCopy recreates the folder only when at least one
			' file is copied.
			Call xFileCopy(VWbrickDrive, TempPath, "*.*")
			
			' Including the Hidden flag lets Dir also find time.txt when it is hidden. Normal
			' files match as well.
			If Dir(TempPath & "\time.txt", FileAttribute.Hidden) <> "" Then
				
				'File probably exists
				If FileLen(VWbrickDrive() & "time.txt") > 0 Then
					
					FileOpen(1, TempPath & "\time.txt", OpenMode.Input)
					strtime = LineInput(1)
					If IsDate(strtime) Then
						' Only the first 19 characters, the length of "yyyy-mm-dd hh:nn:ss", are
						' converted, so anything after the timestamp on that line is dropped.
						txtTime.Text = VB6.Format(CDate(VB.Left(strtime, 19)), "yyyy-mm-dd hh:nn:ss")
					Else
						txtTime.Text = VB6.Format(Now, "yyyy-mm-dd hh:nn:ss")
					End If
					FileClose(1)
				Else
					' When the logger's time.txt is empty, the current PC time is written only to
					' the local copy. The logger keeps its empty file until cmdSyncTime_Click
					' copies time.txt back.
					FileOpen(1, TempPath & "\time.txt", OpenMode.Output)
					txtTime.Text = VB6.Format(Now, "yyyy-mm-dd hh:nn:ss")
					Print(1, txtTime.Text)
					FileClose(1)
				End If
			End If
			
			' Order matters: GetCFG loads VWbrick and CFGname, FillCFG copies VWbrick into the
			' controls, and only then are the edit and send controls enabled.
			Call GetCFG()
			Call FillCFG()
			cmdSyncTime.Enabled = True
			cmdSendCFG.Enabled = True
			
			cmdMore(0).Enabled = True
			cmdMore(1).Enabled = True
			txtHz_min(0).Enabled = True
			txtHz_min(1).Enabled = True
			txtHz_max(0).Enabled = True
			txtHz_max(1).Enabled = True
		End If
		
	End Sub
	
	''' <summary>
	''' Walks the drive buffer four characters at a time and keeps the first three, such as "E:\".
	''' The slot index is CShort(I / 4) + 1, so I = 1, 5, 9 gives 1, 2, 3. The scan stops at the
	''' first drive whose label matches either known name. Each call re-queries the drives, so the
	''' result reflects whether the logger is plugged in right now.
	''' </summary>
	Public Function VWbrickDrive() As String
		Dim Drives(16) As String
		Dim Drv As Object
		Dim Res As Object
		Dim I As Object
		Dim drvletter As String
		
		drvletter = ""
		
		For I = 1 To Len(DriveList) Step 4
			Res = CShort(I / 4) + 1
			Drv = VB.Left(Mid(DriveList, I, 4), 3)
			If Len(Drv) > 0 Then
				Drives(Res) = Trim(Drv)
				If VolumeLabel(Drives(Res)) = "VWlog2" Or VolumeLabel(Drives(Res)) = "DalroTia2" Then
					drvletter = Trim(Drives(Res))
					Exit For
				End If
			End If
		Next 
		
		VWbrickDrive = drvletter
		
	End Function
	
	
	Private Sub cmdMore_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMore.Click
		Dim Index As Short = cmdMore.GetIndex(eventSender)
		' The current text box values and the array index go to the default frmSetSweep instance
		' before it is shown. Index 0 is channel 1 and index 1 is channel 2.
		frmSetSweep.vHz_min = txtHz_min(Index).Text
		frmSetSweep.vHz_max = txtHz_max(Index).Text
		frmSetSweep.vIndex = Index
		frmSetSweep.Show()
	End Sub

	Private Sub cmdMoreAdv_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdMoreAdv.Click
		frmMoreAdv.Show()
	End Sub
	
	Private Sub cmdSendCFG_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSendCFG.Click
		If VWbrickDrive() <> "" Then
			Call SaveCFG()
		Else
			MsgBox("Datalogger not connected")
		End If
	End Sub
	
	Private Sub cmdSyncTime_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSyncTime.Click
		If MsgBox("Do you want to synchronize logger clock to PC time?", MsgBoxStyle.YesNo, "Set Datalogger Clock") = MsgBoxResult.Yes Then
			Dim strtime As String
			Dim f As String
			Dim attr As FileAttribute
			Dim attrCleared As Boolean
			
			f = TempPath & "\time.txt"
			
			' GetAttr is read before anything is written, so the original attributes can be
			' restored after the write.
			attr = GetAttr(f)
			
			' Any nonzero attribute is cleared for writing, and the file gets its attributes back
			' afterwards.
			If attr <> 0 Then
				attrCleared = True
				SetAttr(f, FileAttribute.Normal)
			Else
				attrCleared = False
			End If
			
			FileOpen(1, f, OpenMode.Output)
			strtime = VB6.Format(Now, "yyyy-mm-dd hh:nn:ss")
			' Print writes the timestamp without a line terminator.
			Print(1, strtime)
			FileClose(1)
			If attrCleared = True Then
				SetAttr(f, attr)
			End If
			
			' The local file is rewritten even when the logger is not connected; it is copied to
			' the logger only when a drive is found.
			If VWbrickDrive() = "" Then
				MsgBox("Datalogger not connected")
			ElseIf xFileCopy(TempPath, VWbrickDrive(), "time.txt") Then
				MsgBox("The datalogger clock has been updated.")
			End If
		End If
	End Sub
	
	
	Private Sub frmVWbrick_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Me.Text = My.Application.Info.Title & " (Version " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Revision & ")"
        Me.BackColor = System.Drawing.SystemColors.Control
        Dim D1 As Boolean
        Dim D2 As Boolean
        ' Widths and heights are converted to twips before comparing. The background image is
        ' applied when the form is exactly 7770 by 7230 twips or its width is anything other than
        ' 7752.
        D1 = (VB6.PixelsToTwipsX(Me.Width) = 7770) And (VB6.PixelsToTwipsY(Me.Height) = 7230)
        D2 = (VB6.PixelsToTwipsX(Me.Width) <> 7752)

        If (D1 Or D2) Then
            Me.BackgroundImageLayout = ImageLayout.None
            Me.BackgroundImage = Me.Image1.Image
        End If
		' Editing and sending stay disabled until CmdGo_Click has loaded a configuration.
		Me.cmdSyncTime.Enabled = False
		Me.cmdSendCFG.Enabled = False
		Me.cmdMore(0).Enabled = False
		Me.cmdMore(1).Enabled = False
		Me.txtHz_min(0).Enabled = False
		Me.txtHz_min(1).Enabled = False
		Me.txtHz_max(0).Enabled = False
		Me.txtHz_max(1).Enabled = False
	End Sub
	
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		txtPCtime.Text = VB6.Format(Now, "yyyy-mm-dd hh:nn:ss")
	End Sub
	
	Public Sub GetCFG()
		On Error GoTo errhandler
		Dim strLine As String
		Dim CHnum As Short

		
		CFGname = Dir(TempPath & "\*.cfg")
		LOGname = Dir(TempPath & "\*.log")
		
		
		
		' Dir returns only the first match for each pattern. The config is used only when its name
		' is exactly 8 characters and its first four match the log file's, e.g. "ABCD.cfg" with
		' "ABCD0001.log", or when there is no log file yet.
		If CFGname <> "" And Len(CFGname) = 8 And (LOGname = "" Or VB.Left(LOGname, 4) = VB.Left(CFGname, 4)) Then
			
			FileOpen(1, TempPath & "\" & CFGname, OpenMode.Input)
			
			Do While Not EOF(1)
				'read file line by line
				strLine = LineInput(1)
				
				' Keys match case-insensitively, section headers keep their brackets, and unknown
				' keys or comment lines are skipped. CHnum is 0 until a [channel1] or [channel2]
				' header is read, so channel keys before any header go to element 0.
				Select Case LCase(PropertyName(strLine))
					Case "reading_interval"
						' CShort throws on an empty or non-numeric value; errhandler closes file 1.
						VWbrick.Reading_Interval = CShort(PropertyValue(strLine))
					Case "timer_start"
						' The timer values are kept as raw strings with no date or number check.
						VWbrick.Timer_Start = PropertyValue(strLine)
					Case "timer_end"
						VWbrick.Timer_end = PropertyValue(strLine)
					Case "num_retry"
						VWbrick.Num_Retry = CShort(PropertyValue(strLine))
					Case "[channel1]"
						CHnum = 1
					Case "[channel2]"
						CHnum = 2
					Case "hz_min"
						VWbrick.Hz_min(CHnum) = CShort(PropertyValue(strLine))
					Case "hz_max"
						VWbrick.Hz_max(CHnum) = CShort(PropertyValue(strLine))
					Case "excitation_voltage"
						VWbrick.Excitation_Voltage(CHnum) = CShort(PropertyValue(strLine))
					Case "exc_to_read_delay"
						VWbrick.Exc_to_Read_Delay(CHnum) = CShort(PropertyValue(strLine))
					Case "cycles_measured"
						VWbrick.Cycles_Measured(CHnum) = CShort(PropertyValue(strLine))
					Case "series_length"
						VWbrick.Series_Length(CHnum) = CShort(PropertyValue(strLine))
				End Select
			Loop 
			
			FileClose(1)
		Else
			' With a log file named "ABCD0001.log" and no matching config, the message names
			' "ABCD.cfg", and CFGname is set so that SaveCFG creates that file.
			MsgBox(VB.Left(LOGname, 4) & ".cfg does not exist. It will be generated with default values on the datalogger.")
			' With no .log file and no .cfg file, LOGname is "" and CFGname becomes just ".cfg".
			CFGname = VB.Left(LOGname, 4) & ".cfg"
		End If
		
		Exit Sub
errhandler:
		FileClose(1)
		MsgBox("Error in reading " & CFGname & vbNewLine & Err.Description, MsgBoxStyle.Critical)
	End Sub
	
	Public Sub SaveCFG()
		Dim answer As MsgBoxResult
		Dim strFile As String
		
		answer = MsgBox("Do you want to send the new configuration to datalogger?", MsgBoxStyle.YesNo, "Set Datalogger Configuration")
		
		If answer = MsgBoxResult.Yes Then
			strFile = TempPath & "\" & CFGname
			
			FileOpen(1, strFile, OpenMode.Output)
			
			PrintLine(1, "; DalroTia2 Configuration File")
			PrintLine(1, "; Generated with DalroTia2 Wizard")
			PrintLine(1, "; Date: " & VB6.Format(Now, "yyyy-mm-dd hh:nn:ss"))
			PrintLine(1)
			' Schedule, frequency and voltage values come from the form controls. Delay, cycles
			' and series length have no controls, so they are written back unchanged from VWbrick
			' as GetCFG read them.
			With VWbrick
				PrintLine(1, "[Schedule]")
				PrintLine(1, "Reading_Interval=" & txtReading_Interval.Text)
				PrintLine(1, "Timer_start=" & txtTimer_Start.Text)
				PrintLine(1, "Timer_end=" & txtTimer_End.Text)
				PrintLine(1, "Num_Retry=" & txtNum_Retry.Text)
				PrintLine(1)
				PrintLine(1, "[Channel1]")
				PrintLine(1, "Hz_min=" & txtHz_min(0).Text)
				PrintLine(1, "Hz_max=" & txtHz_max(0).Text)
				PrintLine(1, "Excitation_Voltage=" & cmbExVolt(0).Text)
				PrintLine(1, "Exc_to_Read_Delay=" & CStr(.Exc_to_Read_Delay(1)))
				PrintLine(1, "Cycles_Measured=" & CStr(.Cycles_Measured(1)))
				PrintLine(1, "Series_Length=" & CStr(.Series_Length(1)))
				PrintLine(1)
				PrintLine(1, "[Channel2]")
				PrintLine(1, "Hz_min=" & txtHz_min(1).Text)
				PrintLine(1, "Hz_max=" & txtHz_max(1).Text)
				PrintLine(1, "Excitation_Voltage=" & cmbExVolt(1).Text)
				PrintLine(1, "Exc_to_Read_Delay=" & CStr(.Exc_to_Read_Delay(2)))
				PrintLine(1, "Cycles_Measured=" & CStr(.Cycles_Measured(2)))
				PrintLine(1, "Series_Length=" & CStr(.Series_Length(2)))
			End With
			FileClose(1)

			If VWbrickDrive() = "" Then
				MsgBox("Datalogger not connected")
			ElseIf xFileCopy(TempPath, VWbrickDrive(), "*.cfg") Then
				MsgBox(CFGname & " has been updated.", MsgBoxStyle.OkOnly, "DalroTia2")
			End If
		End If
	End Sub
	
	''' <summary>
	''' strLine is ByRef and is trimmed in place, so the caller's line is trimmed too. "Hz_min =
	''' 400" gives "Hz_min", "[Channel1]" is returned whole, and a line without "=" is returned
	''' entirely.
	''' </summary>
	Public Function PropertyName(ByRef strLine As String) As String
		Dim I As Object
		Dim tmpName As String
		
		strLine = Trim(strLine)
		Const SectionStart As String = "["
		
		tmpName = ""
		
		If (VB.Left(strLine, 1) = SectionStart) And (VB.Right(strLine, 1) = "]") Then
			'this is a section declaration
			tmpName = strLine
		Else
			For I = 1 To Len(strLine)
				Select Case Mid(strLine, I, 1)
					Case "="
						'name, ends here
						Exit For
					Case Else
						tmpName = tmpName & Mid(strLine, I, 1)
				End Select
			Next 
		End If
		
		PropertyName = Trim(tmpName)
	End Function
	''' <summary>
	''' Everything after the first "=" is taken, so "a=b=c" gives "b=c". A line with no "=" gives
	''' "".
	''' </summary>
	Public Function PropertyValue(ByRef strLine As String) As String
		Dim I As Object
		Dim J As Object
		Dim tmpValue As String
		
		
		tmpValue = ""
		
		For I = 1 To Len(strLine)
			Select Case Mid(strLine, I, 1)
				Case "="
					'start of value(in this statement so that
					'other "="'s are ignored
					For J = I + 1 To Len(strLine)
						tmpValue = tmpValue & Mid(strLine, J, 1)
					Next 
					Exit For
			End Select
		Next 
		
		PropertyValue = Trim(tmpValue)
	End Function
	
	''' <summary>
	''' Control array index 0 shows channel 1 and index 1 shows channel 2, matching the VWbrick
	''' arrays indexed 1 and 2.
	''' </summary>
	Public Sub FillCFG()
		'Reading_Interval
		With VWbrick
			txtReading_Interval.Text = CStr(.Reading_Interval)
			txtNum_Retry.Text = CStr(.Num_Retry)
			txtTimer_Start.Text = .Timer_Start
			txtTimer_End.Text = .Timer_end
			'Channel 1
			txtHz_min(0).Text = CStr(.Hz_min(1))
			txtHz_max(0).Text = CStr(.Hz_max(1))
			cmbExVolt(0).Text = CStr(.Excitation_Voltage(1))
			'Channel 2
			txtHz_min(1).Text = CStr(.Hz_min(2))
			txtHz_max(1).Text = CStr(.Hz_max(2))
			cmbExVolt(1).Text = CStr(.Excitation_Voltage(2))
		End With

	End Sub
	
	Private Sub txtHz_max_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHz_max.Click
		Dim Index As Short = txtHz_max.GetIndex(eventSender)
		' Passing the cmdMore button with the same index lets cmdMore_Click's GetIndex resolve the
		' same channel.
		cmdMore_Click(cmdMore(Index), New System.EventArgs())
	End Sub
	
	Private Sub txtHz_min_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtHz_min.Click
		Dim Index As Short = txtHz_min.GetIndex(eventSender)
		cmdMore_Click(cmdMore(Index), New System.EventArgs())
	End Sub

    ''' <summary>
    ''' Adds a trailing backslash to both folders, then copies each top-level file matching
    ''' FNPattern, overwriting existing files. It returns True even when nothing matches. On the
    ''' first error it shows a message and returns False, and files already copied stay in place.
    ''' </summary>
    Public Function xFileCopy(ByRef strFrom As String, ByRef strTo As String, ByRef FNPattern As String) As Object
        On Error GoTo errhandler
        Dim str As String
        Dim fromfolder As Object
        Dim tofolder As Object
        '
        If VB.Right(strFrom, 1) <> "\" Then fromfolder = strFrom & "\" Else fromfolder = strFrom
        If VB.Right(strTo, 1) <> "\" Then tofolder = strTo & "\" Else tofolder = strTo

        For Each str In My.Computer.FileSystem.GetFiles(fromfolder, FileIO.SearchOption.SearchTopLevelOnly, FNPattern)
            Console.WriteLine(str)
            With My.Computer.FileSystem
                If .DirectoryExists(tofolder) = False Then .CreateDirectory(tofolder)
                str = System.IO.Path.GetFileName(str)
                Console.WriteLine(fromfolder & ", " & tofolder & ", " & str)
                .CopyFile(fromfolder & str, tofolder & str, True)
            End With
        Next str
        xFileCopy = True
        Exit Function
errhandler:
        Call MsgBox("Error in Copying files()" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        xFileCopy = False
    End Function
    ''' <summary>
    ''' Removes the whole directory and its contents, so the path itself no longer exists
    ''' afterwards. A missing directory counts as success.
    ''' </summary>
    Public Function xFileDelete(ByRef strTo As String) As Object
        On Error GoTo errhandler
        If (My.Computer.FileSystem.DirectoryExists(strTo)) = True Then
            My.Computer.FileSystem.DeleteDirectory(strTo, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If
        xFileDelete = True

        Exit Function
errhandler:
        Call MsgBox("Error in Deleting files()" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        xFileDelete = False

    End Function
End Class
