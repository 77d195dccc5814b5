''' <summary>
''' Runs the main form against the Modbus slave on Ui.Port and checks several areas: direct register
''' access, timed sending, service mode, the monitor read, nominal values, parameters, the clock and
''' the closed-port case. Register writes stay in the slave, so the tests that change status or
''' error registers with MB_SchreibLes write the earlier value back. Controls are touched only
''' inside Ui.Run. Ui.Shown, Ui.WaitFor, the sleeps and the process calls run outside it.
''' </summary>
Public Class ControllerTests
    <Fact>
    Public Sub DirectControlReadsRegistersIntoTheGrids()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabDirect
                   ' Index 0 selects function 04. The header shows address, function, start and
                   ' count in hex.
                   f.cboFunc.SelectedIndex = 0
                   f.ntxtStart.Value = &H3D
                   f.ntxtAnzahl.Value = 2
                   Assert.Equal("01 04 003D 0002", f.lblHeader.Text)
                   f.cmdWriteRTU.PerformClick()
                   ' Register 3Dh reads as 0017h, which is 23, in the hex grid. The 27.0 in the
                   ' decimal grid is the next register.
                   Assert.Equal("0017", f.dgvDataRec.Rows(0).Cells(0).Value)
                   Assert.Equal(27.0, f.dgvDataDezimal.Rows(0).Cells(1).Value)
                   Assert.Equal("04", f.lblDataRec2.Text)
                   ' A reply whose received check bytes differ from the computed ones would fail
                   ' here.
                   Assert.Equal(f.txtRecDataCRC0.Text & f.txtRecDataCRC1.Text, f.txtRecDataCRC2.Text & f.txtRecDataCRC3.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub DirectControlWritesTheDataGridWithFunction16()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabDirect
                   f.ntxtStart.Value = &H60
                   f.ntxtAnzahl.Value = 2
                   f.cboFunc.SelectedIndex = 1
                   f.dgvDataSend.Rows(0).Cells(0).Value = 300
                   f.dgvDataSend.Rows(0).Cells(1).Value = 7
                   ' After the current cell moves, the preview shows each word as four hex digits:
                   ' 300 becomes 012C and 7 becomes 0007.
                   f.dgvDataSend.CurrentCell = f.dgvDataSend.Rows(0).Cells(1)
                   Assert.Equal("012C 0007 ", f.lblDaten.Text)
                   f.cmdWriteRTU.PerformClick()
                   ' The last sent line is unit 01, function 10, start 0060, count 0002 and byte
                   ' count 04, then both words and the CRC shown in txtCRC.
                   Assert.Equal("01100060000204012C0007" & f.txtCRC.Text, f.txtTermSend.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Last())
                   ' Reading the same two registers with function 04 shows that the write reached
                   ' the slave.
                   f.cboFunc.SelectedIndex = 0
                   f.cmdWriteRTU.PerformClick()
                   Assert.Equal("012C", f.dgvDataRec.Rows(0).Cells(0).Value)
                   Assert.Equal(7.0, f.dgvDataDezimal.Rows(0).Cells(1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub TimedSendingRepeatsTheRequestUntilAus()
        Dim f = Ui.Main
        ' Counts received lines starting with 010404, a function-04 reply from unit 1 with four
        ' data bytes.
        Dim replies As Func(Of Integer) = Function() f.txtTermRec.Text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries).Count(Function(l) l.StartsWith("010404"))
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabDirect
                   f.cboFunc.SelectedIndex = 0
                   f.ntxtStart.Value = &H3D
                   f.ntxtAnzahl.Value = 2
                   f.cmdClearTerm.PerformClick()
                   f.udZyklus.Value = 1
                   f.btnTimerOn.PerformClick()
               End Sub)
        Assert.True(Ui.WaitFor(Function() replies() >= 2, 10))
        Dim count As Integer
        Ui.Run(Sub()
                   f.btnTimerOff.PerformClick()
                   count = replies()
               End Sub)
        ' After Aus, no reply may arrive during the 2.5-second pause, so the count must stay the
        ' same.
        Threading.Thread.Sleep(2500)
        Ui.Run(Sub() Assert.Equal(count, replies()))
    End Sub

    <Fact>
    Public Sub ServiceModeSetsOutputsAndReadsInputs()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabDirect
                   ' Service mode starts off, so this click writes 1 to register 3Ch and enables
                   ' the relay controls.
                   f.btnServiceOn.PerformClick()
                   Assert.Equal("Servicemode aus", f.btnServiceOn.Text)
                   Assert.True(f.btnSetOutMask.Enabled)
                   f.chkRelais1.Checked = True
                   f.chkRelais2.Checked = False
                   f.chkRelais3.Checked = True
                   ' Relays 1 and 3 give mask 5, written to register 2Ah. The input read from 45h
                   ' is expected to be 5 as well, lighting lblRel1 and lblRel3.
                   f.btnSetOutMask.PerformClick()
                   f.btnServiceReadInputs.PerformClick()
                   Assert.Equal("Inputs 5", f.Label33.Text)
                   Assert.Equal(Color.Lime, f.lblRel1.BackColor)
                   Assert.Equal(Color.Transparent, f.lblRel2.BackColor)
                   Assert.Equal(Color.Lime, f.lblRel3.BackColor)
                   f.btnServiceOn.PerformClick()
                   Assert.Equal("Servicemode ein", f.btnServiceOn.Text)
                   Assert.False(f.chkRelais1.Enabled)
                   ' The monitor read shows the output mask written above: bit 2 of 5 lights
                   ' pnlOut3, and pnlOut2 stays dark.
                   f.Tab.SelectedTab = f.tabMon
                   f.btn1Lesen.PerformClick()
                   Assert.Equal("Outputs 5", f.gbOutputs.Text)
                   Assert.Equal(Color.Lime, f.pnlOut3.BackColor)
                   Assert.Equal(Color.Transparent, f.pnlOut2.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub OneReadShowsActualValuesStatusInputsAndErrors()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabMon
                   f.btn1Lesen.PerformClick()
                   Assert.Equal({"23", "27", "1000", "1100", "1200", "1300", "55", "5"},
                                {f.lblTemp1.Text, f.lblTemp2.Text, f.lblLuft1Ist.Text, f.lblLuft2Ist.Text,
                                 f.lblLuft3Ist.Text, f.lblLuft4Ist.Text, f.lblValvePos.Text, f.lblFehlercode.Text})
                   ' status 0100h: one status lamp
                   Assert.Equal("256", f.lblStatus.Text)
                   ' As DeviceStatusShow splits it, 0100h in 16 binary digits is 0000000100000000.
                   ' Its left ten digits 0000000100 give 4, so bit 2 lights lblDS3 alone.
                   Dim lamps() As Label = {f.lblDS1, f.lblDS2, f.lblDS3, f.lblDS4, f.lblDS5, f.lblDS6, f.lblDS7, f.lblDS8}
                   Assert.Equal({f.lblDS3}, lamps.Where(Function(l) l.BackColor = Color.PaleGreen).ToArray())
                   Assert.Equal("Inputs 5", f.gbInputs.Text)
                   Assert.Equal(Color.Lime, f.pnlIn3.BackColor)
                   ' error code 5: error lamps 1 and 3
                   Assert.Equal(Color.Pink, f.lblE1.BackColor)
                   Assert.Equal(Color.Transparent, f.lblE2.BackColor)
                   Assert.Equal(Color.Pink, f.lblE3.BackColor)
                   ' status 00C0h, hex digits with a letter: status lamps 1 and 2
                   IT_Solrirel.MB_SchreibLes("0110002800010200C0")
                   ' 00C0h gives the left ten digits 0000000011, which is 3, lighting lamps 1 and
                   ' 2. 0100h is written back before the check so later tests read the old status.
                   f.btn1Lesen.PerformClick()
                   IT_Solrirel.MB_SchreibLes("011000280001020100")
                   Assert.Equal({f.lblDS1, f.lblDS2}, lamps.Where(Function(l) l.BackColor = Color.PaleGreen).ToArray())
               End Sub)
        ' a controller that does not answer (its line held): each read says so, none fails
        Process.Start("pkill", "-STOP -f link=" & Ui.Port).WaitForExit()
        ' While the process whose command line holds link= and the port is stopped, no reply comes
        ' and one click is expected to report six missing answers. Finally continues the process
        ' and pauses so the next test finds it answering.
        Try
            Assert.Equal(Enumerable.Repeat("Keine Antwort ...", 6), Ui.Shown(Sub() f.btn1Lesen.PerformClick()))
        Finally
            Process.Start("pkill", "-CONT -f link=" & Ui.Port).WaitForExit()
            Threading.Thread.Sleep(500)
        End Try
    End Sub

    <Fact>
    Public Sub NominalValuesAreWrittenAndReadBack()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabMon
                   ' Each set point gets 11 times its position, so the values 11 to 55 can be told
                   ' apart after the read.
                   Dim ud() As NumericUpDown = {f.udSoll1, f.udSoll2, f.udSoll3, f.udSoll4, f.udSollValve}
                   For i As Integer = 0 To 4
                       ud(i).Value = 11 * (i + 1)
                   Next
                   f.btnWriteNominal.PerformClick()
                   For Each u In ud
                       u.Value = 0
                   Next
                   ' The controls were zeroed, so only this read can restore 11 to 55.
                   f.btn1Lesen.PerformClick()
                   Assert.Equal({11D, 22D, 33D, 44D, 55D}, ud.Select(Function(u) u.Value).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadFailLightsTheErrorBits()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabMon
                   ' lblE1 is cleared first, so any Pink on it below must come from this read.
                   f.lblE1.BackColor = Color.Transparent
                   ' error code 0105h: error lamps 1, 3 and 9
                   IT_Solrirel.MB_SchreibLes("011000440001020105")
                   ' Error code 0105h lights lamps 1, 3 and 9. 0005 is written back afterwards, as
                   ' that is the error code the monitor test expects.
                   f.btnErrorTest.PerformClick()
                   IT_Solrirel.MB_SchreibLes("011000440001020005")
                   Assert.Equal(Color.Pink, f.lblE1.BackColor)
                   Assert.Equal(Color.Transparent, f.lblE2.BackColor)
                   Assert.Equal(Color.Pink, f.lblE3.BackColor)
                   Assert.Equal(Color.Pink, f.lblE9.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub ParametersAreWrittenAndReadBack()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabConfig
                   For i As Integer = 0 To 19
                       ' Values 100 to 119 go into column 1, and btnParamWrite sends them as 20
                       ' words from register 0.
                       f.dgvParameter.Rows(i).Cells(1).Value = CStr(100 + i)
                   Next
                   f.btnParamWrite.PerformClick()
                   For i As Integer = 0 To 19
                       f.dgvParameter.Rows(i).Cells(1).Value = "0"
                   Next
                   f.btnParamRead.PerformClick()
                   For i As Integer = 0 To 19
                       ' The read fills the cells with Double values, hence 100.0 + i.
                       Assert.Equal(100.0 + i, f.dgvParameter.Rows(i).Cells(1).Value)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ClockIsSetToThePcTimeAndReadBack()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabConfig
                   ' The first read fills lblHexSec, which btnTimeSet sends. The last read must
                   ' lie within five seconds of the PC time, and its high word must match the
                   ' first four hex digits.
                   f.btnTimeRead.PerformClick()
                   f.btnTimeSet.PerformClick()
                   f.btnTimeRead.PerformClick()
                   Assert.InRange((CDate(f.lblUnixDateTime.Text) - Now).TotalSeconds, -5, 5)
                   Assert.Equal(Left(f.lblHexSec.Text, 4), f.lblTimeHigh.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AReadWithThePortClosedSaysNoComConnected()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.Tab.SelectedTab = f.tabMon
                   ' With the port closed, the read stops at its open check. Finally reopens the
                   ' port so later tests can reach the slave.
                   f.btnComClose.PerformClick()
               End Sub)
        Try
            Assert.Equal({"No Com Connected!"}, Ui.Shown(Sub() f.btn1Lesen.PerformClick()))
        Finally
            Ui.Run(Sub() f.btnComOpen.PerformClick())
        End Try
    End Sub
End Class
