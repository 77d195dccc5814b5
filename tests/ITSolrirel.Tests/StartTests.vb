Public Class StartTests
    <Fact>
    Public Sub StartLoadsGridsAndAsksTheController()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   ' By the time Ui.Main returns, Load has filled the grid and header and opened
                   ' the port named in the saved Portname.
                   Assert.Equal(20, f.dgvParameter.RowCount)
                   Assert.Equal("Regelintervall", f.dgvParameter.Rows(0).Cells(0).Value)
                   Assert.Equal("01 04", Left(f.lblHeader.Text, 5))
                   Assert.True(f.Comm1.IsOpen)
                   Assert.Contains("Controller found. Version: 0002.0011", f.txtStartup.Text)
                   Assert.Equal("Controller 1", f.indBMS1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartWithNoReachablePortSaysNoComConnected()
        ' Closing the form makes the next Ui.Main create and load a new default instance, this
        ' time with a Portname that is no serial port.
        Ui.Run(Sub() Ui.Main.Close())
        SaveSetting("IT-Cooling", "Startup", "Portname", Path.Combine(Path.GetTempPath(), "no-such-port"))
        Dim f As IT_Solrirel.frmStart = Nothing
        Try
            ' The failed open during Load must show exactly one message box, and loading still
            ' goes on to fill the grid.
            Assert.StartsWith("Error Com Open: ", Ui.Shown(Sub() f = Ui.Main).Single())
            Ui.Run(Sub()
                       Assert.Equal(20, f.dgvParameter.RowCount)
                       Assert.StartsWith("NO COM CONNECTED", f.txtStartup.Text)
                       f.cboComPort.Text = Ui.Port
                       f.btnComOpen.PerformClick()
                   End Sub)
        Finally
            SaveSetting("IT-Cooling", "Startup", "Portname", Ui.Port)
        End Try
    End Sub

    <Fact>
    Public Sub PortClosesOpensAndReportsAPortThatCannotOpen()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.btnComClose.PerformClick()
                   Assert.False(f.Comm1.IsOpen)
                   Assert.Equal(Color.Red, f.picOpen.BackColor)
                   Assert.True(f.cboBaudRate.Enabled)
               End Sub)
        Dim shown = Ui.Shown(Sub()
                                 f.cboComPort.Text = Path.Combine(Path.GetTempPath(), "no-such-port")
                                 f.btnComOpen.PerformClick()
                             End Sub)
        ' Single fails if the bad port shows no message or more than one.
        Assert.StartsWith("Error Com Open: ", shown.Single())
        Ui.Run(Sub()
                   f.cboComPort.Text = Ui.Port
                   f.cboBaudRate.Text = "38400"
                   f.btnComOpen.PerformClick()
                   Assert.True(f.Comm1.IsOpen)
                   Assert.Equal(Color.LightGreen, f.picOpen.BackColor)
                   Assert.False(f.cboBaudRate.Enabled)
                   Assert.False(f.btnComOpen.Enabled)
                   ' the port takes the settings shown: the picked baud rate, even parity
                   Assert.Equal({"38400", "Even"}, {CStr(f.Comm1.BaudRate), f.Comm1.Parity.ToString()})
                   ' Reopening at 19200 leaves the port open for the tests that follow.
                   f.btnComClose.PerformClick()
                   f.cboBaudRate.Text = "19200"
                   f.btnComOpen.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub LiesVersionAsksAgainOrSaysNoComConnected()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.btnComClose.PerformClick()
                   ' With the port closed, asking for the version must report that there is no
                   ' connection and must mark the controller as missing.
                   f.btnStartUp.PerformClick()
                   Assert.StartsWith("NO COM CONNECTED", f.txtStartup.Text)
                   Assert.Equal("No Controller 1", f.indBMS1.Text)
                   f.btnComOpen.PerformClick()
                   f.btnStartUp.PerformClick()
                   Assert.Contains("Controller found. Version: 0002.0011", f.txtStartup.Text)
                   Assert.Equal("Controller 1", f.indBMS1.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TerminalShowsRequestAndReplyAndClears()
        Dim f = Ui.Main
        Ui.Run(Sub()
                   f.cmdClearTerm.PerformClick()
                   f.btnStartUp.PerformClick()
                   ' The request ends in E1C2, which is CalcCRC of the digits before it, as the
                   ' CRC test below checks.
                   Assert.Contains("0104002D0002E1C2", f.txtTermSend.Text)
                   ' The reply carries the 0002 and 0011 that the startup text shows as the
                   ' version.
                   Assert.Contains("010404000200119A48", f.txtTermRec.Text)
                   f.cmdClearTerm.PerformClick()
                   Assert.Equal("", f.txtTermSend.Text & f.txtTermRec.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CrcIsModbusLowByteFirstPaddedToFourDigits()
        ' This is the payload of the version request that the terminal test sees being sent.
        Assert.Equal("E1C2", IT_Solrirel.CalcCRC("0104002D0002"))
        ' checksum 0A60: the short hex is padded before the bytes are swapped
        Assert.Equal("600A", IT_Solrirel.CalcCRC("010400010001"))
    End Sub
End Class
