Public Class MonitorTests
    <Fact>
    Public Sub CyclicReadingRepeatsUntilStopAndRefusesBadCycleTimes()
        Dim f = Ui.Main
        For Each bad In {"0", "601"}
            ' Each bad cycle time must bring up exactly one message box; Shown returns only after
            ' Ui's timer has closed that box and the click handler has finished.
            Assert.Equal({"Zykluszeit " & bad & "ist ungültig"}, Ui.Shown(Sub()
                                                                             f.Tab.SelectedTab = f.tabMon
                                                                             f.txtZykluszeit.Text = bad
                                                                             f.btnZLesen.PerformClick()
                                                                         End Sub))
        Next
        Ui.Run(Sub()
                   f.txtZykluszeit.Text = "1"
                   f.btnZLesen.PerformClick()
                   Assert.Equal("STOP", f.btnZLesen.Text)
                   ' temperature 1 changes in the stand-in: 99
                   IT_Solrirel.MB_SchreibLes("0110003D0001020063")
               End Sub)
        Try
            ' WaitFor polls for up to 20 seconds and leaves the UI thread free between polls, so
            ' the monitor timer can read the changed register.
            Assert.True(Ui.WaitFor(Function() f.lblTemp1.Text = "99", 20))
        Finally
            ' Stopping and the second write run even if the wait fails, so later tests meet
            ' neither a running timer nor the changed temperature.
            Ui.Run(Sub()
                       f.btnZLesen.PerformClick()
                       IT_Solrirel.MB_SchreibLes("0110003D0001020017")
                   End Sub)
        End Try
        Ui.Run(Sub()
                   Assert.Equal("Cyclic reading", f.btnZLesen.Text)
                   Assert.False(f.timMonitor.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SetInputsShowsTheMaskAndRefusesBadValues()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabMon
                   f.MaskIn.Text = "5"
                   f.btnTestInput.PerformClick()
                   ' Mask 5 is binary 0101, so inputs 1 and 3 are lit and inputs 2 and 4 stay
                   ' transparent.
                   Assert.Equal({Color.Lime, Color.Transparent, Color.Lime, Color.Transparent},
                                {f.pnlIn1.BackColor, f.pnlIn2.BackColor, f.pnlIn3.BackColor, f.pnlIn4.BackColor})
               End Sub)
        For Each bad In {({"300", "Wert zu groß"}), ({"-1", "Wert ist negativ"})}
            Assert.Equal({bad(1)}, Ui.Shown(Sub()
                                                f.MaskIn.Text = bad(0)
                                                f.btnTestInput.PerformClick()
                                            End Sub))
        Next
    End Sub

    <Fact>
    Public Sub SetStatusLightsStatusAndOutputLamps()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabMon
                   ' 321 = bits 0, 6 and 8
                   f.MaskOut.Text = "321"
                   f.btnTestOutput.PerformClick()
                   Assert.Equal(Color.Lime, f.pnlOut1.BackColor)
                   Assert.Equal(Color.Transparent, f.pnlOut2.BackColor)
                   Dim lamps() As Label = {f.lblDS1, f.lblDS2, f.lblDS3, f.lblDS4, f.lblDS5, f.lblDS6, f.lblDS7, f.lblDS8}
                   ' Filtering all eight lamps checks that DS1 and DS3, in that order, are the
                   ' only green ones.
                   Assert.Equal({f.lblDS1, f.lblDS3}, lamps.Where(Function(l) l.BackColor = Color.PaleGreen).ToArray())
               End Sub)
    End Sub
End Class
