''' <summary>
''' Drives the sweep dialog, which edits one channel's start and end frequencies and opens from that
''' channel's cmdMore button or from a click on its txtHz_min box. Clicks are posted without
''' waiting, so Pick waits for the preset's start frequency and Apply waits for the dialog to hide.
''' </summary>
Public Class SweepTests
    Private Shared Function OpenSweep(ByVal opener As Control) As frmSetSweep
        Program.Click(opener)
        Return Program.OpenForm(Of frmSetSweep)()
    End Function

    Private Shared Sub Pick(ByVal dialog As frmSetSweep, ByVal preset As RadioButton, ByVal start As String)
        Program.Click(preset)
        Program.WaitFor(Function() dialog.txtHz_min.Text = start)
    End Sub

    Private Shared Sub Apply(ByVal dialog As frmSetSweep)
        Program.Click(dialog.cmdApply)
        Program.WaitFor(Function() Not dialog.Visible)
    End Sub

    <Fact>
    Public Sub PresetAppliedToEachChannelIsShownAndSent()
        Using program As New Program()
            Dim main As frmVWbrick = program.Main
            program.Load()
            Dim dialog As frmSetSweep = OpenSweep(main.cmdMore(0))
            Assert.Equal({"800", "2000"}, {dialog.txtHz_min.Text, dialog.txtHz_max.Text})
            ' Preset 3 gives 2300 to 6000 Hz and preset 0 gives 450 to 1125 Hz.
            Pick(dialog, dialog._optSweep_3, "2300")
            Apply(dialog)
            Assert.Equal({"2300", "6000"}, {main.txtHz_min(0).Text, main.txtHz_max(0).Text})

            dialog = OpenSweep(main.txtHz_min(1))
            Assert.Equal({"1700", "3500"}, {dialog.txtHz_min.Text, dialog.txtHz_max.Text})
            Pick(dialog, dialog._optSweep_0, "450")
            Apply(dialog)
            Assert.Equal({"450", "1125"}, {main.txtHz_min(1).Text, main.txtHz_max(1).Text})
            ' Applying to channel 2 leaves channel 1 as it was.
            Assert.Equal({"2300", "6000"}, {main.txtHz_min(0).Text, main.txtHz_max(0).Text})

            Program.Click(main.cmdSendCFG)
            Program.Answer("Yes")
            Program.Answer("OK")
            Dim lines As String() = IO.File.ReadAllLines(IO.Path.Combine(program.Drive, "ABCD.cfg"))
            Dim channel1 As Integer = Array.IndexOf(lines, "[Channel1]")
            Assert.Equal({"Hz_min=2300", "Hz_max=6000"}, lines.Skip(channel1 + 1).Take(2))
            Dim channel2 As Integer = Array.IndexOf(lines, "[Channel2]")
            Assert.Equal({"Hz_min=450", "Hz_max=1125"}, lines.Skip(channel2 + 1).Take(2))
        End Using
    End Sub

    <Fact>
    Public Sub ApplyTakesOnlyAnOrderedPairOfNumbers()
        Using program As New Program()
            Dim main As frmVWbrick = program.Main
            program.Load()
            Dim dialog As frmSetSweep = OpenSweep(main.cmdMore(0))
            program.TypeInto(dialog.txtHz_min, "abc")
            Program.Click(dialog.cmdApply)
            ' The number check comes before the order check.
            Assert.Equal("Sweep Frequencies must be numbers.", Program.Answer("OK"))
            program.TypeInto(dialog.txtHz_min, "3000")
            program.TypeInto(dialog.txtHz_max, "3000")
            Program.Click(dialog.cmdApply)
            ' Equal values are refused, so the start must be strictly below the end; the dialog
            ' stays open and the window keeps 800 to 2000.
            Assert.Equal("Start Frequency must be less than End Frequency. Please try again.", Program.Answer("OK"))
            Assert.True(dialog.Visible)
            Assert.Equal({"800", "2000"}, {main.txtHz_min(0).Text, main.txtHz_max(0).Text})
            program.TypeInto(dialog.txtHz_min, "900")
            program.TypeInto(dialog.txtHz_max, "1125")
            Apply(dialog)
            Assert.Equal({"900", "1125"}, {main.txtHz_min(0).Text, main.txtHz_max(0).Text})
        End Using
    End Sub

    <Fact>
    Public Sub LeavingABoxOutOfRangeIsRefusedAndCancelChangesNothing()
        Using program As New Program()
            Dim main As frmVWbrick = program.Main
            program.Load()
            Dim dialog As frmSetSweep = OpenSweep(main.cmdMore(1))
            dialog.Invoke(New Action(Sub() dialog.txtHz_max.Focus()))
            program.TypeInto(dialog.txtHz_max, "6001")
            ' BeginInvoke is needed here because leaving the box opens a modal box that would
            ' block Invoke until it is answered.
            dialog.BeginInvoke(New Action(Sub() dialog.txtHz_min.Focus()))
            ' 6001 is one above the range, and the check runs when focus leaves the box, not on
            ' Apply.
            Assert.Equal("The frequency value must be between 450 and 6000 Hz", Program.Answer("OK"))
            Program.Click(dialog.cmdCancel)
            Program.WaitFor(Function() Not dialog.Visible)
            ' Cancel closes without touching the main window.
            Assert.Equal({"1700", "3500"}, {main.txtHz_min(1).Text, main.txtHz_max(1).Text})
        End Using
    End Sub
End Class
