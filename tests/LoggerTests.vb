''' <summary>
''' Drives the main window against a copy of the logger's disk, which a test may alter through
''' prepare before the program starts, and checks what the window shows, which message boxes appear
''' and what is written back. A load counts as done once cmdSendCFG is enabled, and this happens
''' even after a missing or faulty configuration. Each Answer waits for the next box, so messages
''' are checked in the order they are shown. Index 0 of each channel control array is Channel1 and
''' index 1 is Channel2.
''' </summary>
Public Class LoggerTests
    <Fact>
    Public Sub LoadFillsTheWindowFromTheLogger()
        Using program As New Program()
            Dim main As frmVWbrick = program.Main
            program.Load()
            Assert.Equal("2026-12-01 08:30:00", main.txtTime.Text)
            ' The reading interval, timer window and retry count come from ABCD.cfg, while the
            ' time above comes from the logger's time.txt rather than from the PC.
            Assert.Equal({"600", "06:00", "18:00", "2"}, {main.txtReading_Interval.Text, main.txtTimer_Start.Text, main.txtTimer_End.Text, main.txtNum_Retry.Text})
            Assert.Equal({"800", "2000", "15"}, {main.txtHz_min(0).Text, main.txtHz_max(0).Text, main.cmbExVolt(0).Text})
            Assert.Equal({"1700", "3500", "5"}, {main.txtHz_min(1).Text, main.txtHz_max(1).Text, main.cmbExVolt(1).Text})
            ' With no logger these controls start disabled, so being enabled here shows the load
            ' finished.
            Assert.True(main.cmdSyncTime.Enabled)
            Assert.True(main.cmdMore(1).Enabled)
            Assert.True(main.txtHz_max(1).Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LoadWithNoLoggerSaysSo()
        Using program As New Program(plugIn:=False)
            ' With no /D link the click reports the missing logger at once, and sending stays
            ' disabled.
            Program.Click(program.Main.cmdGo)
            Assert.Equal("Datalogger is not connected.", Program.Answer("OK"))
            Assert.False(program.Main.cmdSendCFG.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub LoadWithAnEmptyClockFileShowsThePCTime()
        ' An empty clock file makes the window show the PC's time instead, which must lie within
        ' the last five seconds.
        Using program As New Program(prepare:=Sub(drive) IO.File.WriteAllText(IO.Path.Combine(drive, "time.txt"), ""))
            program.Load()
            Assert.InRange(Date.ParseExact(program.Main.txtTime.Text, "yyyy-MM-dd HH:mm:ss", Nothing), Now.AddSeconds(-5), Now)
        End Using
    End Sub

    <Fact>
    Public Sub LoadOfAConfigurationThatIsNotTheLogsSaysItDoesNotExist()
        ' The configuration's name follows the log file's name, so renaming ABCD0001.log to
        ' WXYZ0001.log makes the program look for WXYZ.cfg.
        Using program As New Program(prepare:=Sub(drive) IO.File.Move(IO.Path.Combine(drive, "ABCD0001.log"), IO.Path.Combine(drive, "WXYZ0001.log")))
            Program.Click(program.Main.cmdGo)
            Assert.Equal("WXYZ.cfg does not exist. It will be generated with default values on the datalogger.", Program.Answer("OK"))
            Program.WaitFor(Function() program.Main.cmdSendCFG.Enabled)
            ' The default reading interval of 3600 replaces the 600 in ABCD.cfg.
            Assert.Equal("3600", program.Main.txtReading_Interval.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadOfAConfigurationWithANonNumberReportsItAndLoadsAgainOnceMended()
        ' Num_Retry has no value, so reading fails, but the load still completes.
        Using program As New Program(prepare:=Sub(drive) IO.File.WriteAllText(IO.Path.Combine(drive, "ABCD.cfg"), "Reading_Interval=600" & vbCrLf & "Num_Retry=" & vbCrLf))
            Program.Click(program.Main.cmdGo)
            Assert.StartsWith("Error in reading ABCD.cfg", Program.Answer("OK"))
            Program.WaitFor(Function() program.Main.cmdSendCFG.Enabled)
            ' A second load after mending the file shows the new value, so the failed read does
            ' not block a later one.
            IO.File.WriteAllText(IO.Path.Combine(program.Drive, "ABCD.cfg"), "Num_Retry=4" & vbCrLf)
            program.Load()
            Assert.Equal("4", program.Main.txtNum_Retry.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LoadAndSendWithNoLogFileYetUseTheLoggersConfiguration()
        ' With no log file yet, ABCD.cfg is still read and later written back, and it stays the
        ' only .cfg on the disk.
        Using program As New Program(prepare:=Sub(drive) IO.File.Delete(IO.Path.Combine(drive, "ABCD0001.log")))
            program.Load()
            Assert.Equal("600", program.Main.txtReading_Interval.Text)
            Program.Click(program.Main.cmdSendCFG)
            Assert.Equal("Do you want to send the new configuration to datalogger?", Program.Answer("Yes"))
            Assert.Equal("ABCD.cfg has been updated.", Program.Answer("OK"))
            Assert.Equal({"ABCD.cfg"}, IO.Directory.GetFiles(program.Drive, "*.cfg").Select(AddressOf IO.Path.GetFileName))
        End Using
    End Sub

    <Fact>
    Public Sub SyncAndSendAfterTheLoggerIsUnpluggedSayItIsNotConnected()
        Using program As New Program()
            program.Load()
            Program.Click(program.Main.cmdSendCFG)
            ' MessageBox only waits for the question without answering it, so the drive can vanish
            ' while it is open; the Yes then fails, which shows the connection is checked after
            ' confirming.
            Program.MessageBox()
            Program.Unplug()
            Assert.Equal("Do you want to send the new configuration to datalogger?", Program.Answer("Yes"))
            Assert.Equal("Datalogger not connected", Program.Answer("OK"))
            Program.Click(program.Main.cmdSyncTime)
            Assert.Equal("Do you want to synchronize logger clock to PC time?", Program.Answer("Yes"))
            Assert.Equal("Datalogger not connected", Program.Answer("OK"))
        End Using
    End Sub

    <Fact>
    Public Sub SyncWritesThePCTimeToTheLogger()
        Using program As New Program()
            program.Load()
            Program.Click(program.Main.cmdSyncTime)
            Assert.Equal("Do you want to synchronize logger clock to PC time?", Program.Answer("Yes"))
            Assert.Equal("The datalogger clock has been updated.", Program.Answer("OK"))
            ' The first line of time.txt holds the PC time in yyyy-MM-dd HH:mm:ss form.
            Dim clock As String = IO.File.ReadAllLines(IO.Path.Combine(program.Drive, "time.txt"))(0)
            Assert.InRange(Date.ParseExact(clock, "yyyy-MM-dd HH:mm:ss", Nothing), Now.AddSeconds(-5), Now)
        End Using
    End Sub

    <Fact>
    Public Sub SendWritesTheWindowsValuesToTheLogger()
        Using program As New Program()
            program.Load()
            program.TypeInto(program.Main.txtReading_Interval, "900")
            Program.Click(program.Main.cmdSendCFG)
            Assert.Equal("Do you want to send the new configuration to datalogger?", Program.Answer("Yes"))
            Assert.Equal("ABCD.cfg has been updated.", Program.Answer("OK"))
            Dim lines As String() = IO.File.ReadAllLines(IO.Path.Combine(program.Drive, "ABCD.cfg"))
            Assert.Contains("Reading_Interval=900", lines)
            Dim channel2 As Integer = Array.IndexOf(lines, "[Channel2]")
            ' Channel2's six lines keep this order, and the three advanced values go back exactly
            ' as loaded.
            Assert.Equal({"Hz_min=1700", "Hz_max=3500", "Excitation_Voltage=5", "Exc_to_Read_Delay=25", "Cycles_Measured=64", "Series_Length=4"}, lines.Skip(channel2 + 1).Take(6))
        End Using
    End Sub

    <Fact>
    Public Sub PropertyNameAndValueSplitAConfigurationLine()
        Using program As New Program(plugIn:=False)
            Dim main As frmVWbrick = program.Main
            ' A line with no '=' comes back whole, only trimmed.
            Assert.Equal("[Channel1]", main.PropertyName("  [Channel1] "))
            Dim line As String = " Hz_min = 800 "
            Assert.Equal("Hz_min", main.PropertyName(line))
            Assert.Equal("800", main.PropertyValue(line))
            ' The split is at the first '=', so the value keeps any later '='.
            line = "Timer_start=06:00=x"
            Assert.Equal("Timer_start", main.PropertyName(line))
            Assert.Equal("06:00=x", main.PropertyValue(line))
        End Using
    End Sub
End Class
