''' <summary>
''' Opens the advanced-settings dialog before and after a load. Before any load both channels show
''' 20, 128 and 3, and afterwards 30, 256, 5 and 25, 64, 4, whichever channel's button opened it.
''' </summary>
Public Class MoreAdvTests
    Private Shared Function Shown(ByVal dialog As frmMoreAdv) As String()
        Return {dialog.txtExc_to_Read_Delay1.Text, dialog.txtCycles_Measured1.Text, dialog.txtSeries_Length1.Text,
                dialog.txtExc_to_Read_Delay2.Text, dialog.txtCycles_Measured2.Text, dialog.txtSeries_Length2.Text}
    End Function

    <Fact>
    Public Sub MoreShowsBothChannelsAdvancedSettings()
        Using program As New Program()
            Dim main As frmVWbrick = program.Main
            Program.Click(main.cmdMoreAdv(1))
            Dim dialog As frmMoreAdv = Program.OpenForm(Of frmMoreAdv)()
            Assert.Equal({"20", "128", "3", "20", "128", "3"}, Shown(dialog))
            Program.Click(dialog.cmdClose)
            ' The old dialog must be hidden first, or OpenForm could return it again.
            Program.WaitFor(Function() Not dialog.Visible)

            program.Load()
            Program.Click(main.cmdMoreAdv(0))
            dialog = Program.OpenForm(Of frmMoreAdv)()
            Assert.Equal({"30", "256", "5", "25", "64", "4"}, Shown(dialog))
        End Using
    End Sub
End Class
