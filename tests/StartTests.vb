''' <summary>
''' Starts with no logger and checks the bare main window: the title carries the assembly's major,
''' minor and revision numbers, the PC clock shows the current time and keeps ticking, and the
''' logger buttons and both channels' sweep controls stay disabled.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowShowsTitleAndPCClockWithEditingDisabled()
        Using program As New Program(plugIn:=False)
            Dim main As frmVWbrick = program.Main
            Dim version As Version = GetType(frmVWbrick).Assembly.GetName().Version
            Assert.Equal(Drawing.SystemColors.Control, main.BackColor)
            Assert.Equal("MelriTra (Version " & version.Major & "." & version.Minor & "." & version.Revision & ")", main.Text)
            Program.WaitFor(Function() main.txtPCtime.Text <> "")
            Dim first As String = main.txtPCtime.Text
            Assert.InRange(Date.ParseExact(first, "yyyy-MM-dd HH:mm:ss", Nothing), Now.AddSeconds(-5), Now)
            Program.WaitFor(Function() main.txtPCtime.Text <> first)
            Assert.False(main.cmdSyncTime.Enabled)
            Assert.False(main.cmdSendCFG.Enabled)
            For index As Short = 0 To 1
                Assert.False(main.cmdMore(index).Enabled)
                Assert.False(main.txtHz_min(index).Enabled)
                Assert.False(main.txtHz_max(index).Enabled)
            Next
        End Using
    End Sub
End Class
