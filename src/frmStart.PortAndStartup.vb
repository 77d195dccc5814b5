' Handles the form's startup, the serial port and the first probe of controller 1. On load it
' restores the saved window geometry and fills the port list with defaults. It then puts the saved
' port name into the list, opens the port, builds the grids and probes the controller. On closing
' it closes the port and saves the geometry and port name. Opening the port locks the port setting
' controls until the close button unlocks them. ReceiveBytes leaves the reply as hex text in
' lblReceive_Direct, which ShowStartUp reads the version from.
Imports System.Drawing.Printing
Imports System.IO.Ports
Imports System.Runtime.InteropServices

Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    Private Sub frmStart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Text = Text & String.Format(" Version {0}.{1:00}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        mStartTime = Now()

        'Restore to last known or default screen position
        Left = GetSetting("IT-Cooling", "Startup", "Left", "0")
        Top = GetSetting("IT-Cooling", "Startup", "Top", "0")
        Width = GetSetting("IT-Cooling", "Startup", "Width", "1114")
        Height = GetSetting("IT-Cooling", "Startup", "Height", "796")
        ' Shows the window before the port is opened and the controller is probed.
        Show()

        btnInfo.ToolTipText = "Kurze Info über IT-Cooling-Monitor"
        btnAscii.ToolTipText = "Nützliche Funktion für Ermittlung der ASCII-Zahlen und deren Werte"
        btnLog.ToolTipText = "Aufzeichnung in ein Logbuch starten und stoppen"
        btnStartUp.ToolTipText = "Nochmal alle Geräte abfragen"

        btnNewPort_Click(sender, e)
        Text = gVersion
        Dim PI As String = GetSetting("IT-Cooling", "Startup", "Startfile", "WERKSDATEN.INI")
        cboFunc.SelectedIndex = 0
        Comm1.PortName = GetSetting("IT-Cooling", "Startup", "Portname", "Com1")
        cboComPort.Text = Comm1.PortName
        ' btnComOpen_Click reads the port name from cboComPort.Text, so the saved name must
        ' already be shown in the list.
        btnComOpen_Click(sender, e)
        BuildGridDataSend()
        BuildGridDataRec(12, 8)
        BuildGridParameter(PARACOUNT)
        ' Needs the port opened above, otherwise it only reports local working.
        ShowStartUp()
        'Protokollparameter
        Comm1.Parity = Ports.Parity.Even
        DeviceStatusShow(0)
        SetByteToOutReihe(0)
        SetByteToInReihe(0)
    End Sub

    Private Sub frmStart_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If Comm1.IsOpen Then
            Comm1.DiscardInBuffer()
            Comm1.Close()
        End If
        comOpen = False
        LogFileClose()
        ' Geometry, port name and flag are saved only from the normal window state, so maximized
        ' or minimized bounds are never stored.
        If WindowState = FormWindowState.Normal Then
            ' Save the form's location and size.
            SaveSetting("IT-Cooling", "Startup", "Left", Left)
            SaveSetting("IT-Cooling", "Startup", "Top", Top)
            SaveSetting("IT-Cooling", "Startup", "Width", Width)
            SaveSetting("IT-Cooling", "Startup", "Height", Height)
            SaveSetting("IT-Cooling", "Startup", "Portname", Comm1.PortName)
            SaveSetting("IT-Cooling", "Startup", "LizenzFlag", 1)
        End If
    End Sub


    Private Sub btnNewPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewPort.Click
        Dim ports As String()
        ports = IO.Ports.SerialPort.GetPortNames()
        'Überprüfen ob Ports vorhanden sind
        picOpen.BackColor = Color.Gray
        ' With no ports found it leaves early, and the list and the setting defaults stay
        ' unchanged.
        If ports.Length > 0 Then
            'Die Werte zu Beginn anzeigen
            cboComPort.Text = ports(0)
            sblMeldung.Text = ""
            sblMeldung.Text = "Com-interface found"
        Else
            sblMeldung.Text = "No Com-interface found"
            Exit Sub
        End If

        'Die Ports auflisten
        cboComPort.Items.Clear()
        cboComPort.Items.AddRange(ports)
        cboComPort.Text = ports(0)

        'Werte für Port Ein-Stellungen
        cboBaudRate.Text = "19200"
        cboHandshake.SelectedIndex = 0
        cboDataBits.Text = "8"
        ' This index is cast straight to the StopBits enum when the port is opened, so index 1 is
        ' StopBits.One.
        cboStopBits.SelectedIndex = 1
        cboParity.SelectedIndex = 1
    End Sub

    Private Sub cmdClearTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        txtTermRec.Text = ""
        txtTermSend.Text = ""
    End Sub

    Private Sub btnEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnde.Click
        Me.Close()
    End Sub

    Private Sub btnComClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComClose.Click
        ' Unlocks the same controls that a successful open disabled.
        If Comm1.IsOpen Then
            Comm1.DiscardInBuffer()
            Comm1.Close()
        End If
        comOpen = False
        picOpen.BackColor = Color.Red
        cboComPort.Enabled = True
        cboBaudRate.Enabled = True
        cboDataBits.Enabled = True
        cboStopBits.Enabled = True
        cboParity.Enabled = True
        cboHandshake.Enabled = True
        btnComOpen.Enabled = True
        btnNewPort.Enabled = True
    End Sub

    Private Sub btnComOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnComOpen.Click
        'Schnittstelle zuweisen
        Try
            With Comm1
                ' Received bytes with a parity error are replaced by this value, where the runtime
                ' implements it (Mono's SerialPort does not).
                Try : .ParityReplace = 59 : Catch ex As NotImplementedException : End Try
                .PortName = cboComPort.Text
                .BaudRate = cboBaudRate.Text
                ' Enum.Parse throws if the text is not a Parity name; the Catch below then reports
                ' it and shows red.
                .Parity = [Enum].Parse(GetType(Ports.Parity), cboParity.Text)
                .DataBits = cboDataBits.Text
                ' Each index is cast to its enum. StopBits index 0 is StopBits.None, which
                ' SerialPort rejects, so that choice ends in the Catch.
                .StopBits = cboStopBits.SelectedIndex
                .Handshake = cboHandshake.SelectedIndex
            End With

            'und Öffnen
            Comm1.Open()
            ' Other code checks comOpen, so it follows the real port state.
            comOpen = Comm1.IsOpen
        Catch ex As Exception
            comOpen = False
            MsgBox("Error Com Open: " & ex.Message)
            picOpen.BackColor = Color.Red
        End Try

        If comOpen Then
            picOpen.BackColor = Color.LightGreen
            cboComPort.Enabled = False
            cboBaudRate.Enabled = False
            cboDataBits.Enabled = False
            cboStopBits.Enabled = False
            cboParity.Enabled = False
            cboHandshake.Enabled = False
            btnComOpen.Enabled = False
            btnNewPort.Enabled = False
            Refresh()
        End If
    End Sub

    Private Sub cmdClearTerm_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClearTerm.Click
        txtTermRec.Text = ""
        txtTermSend.Text = ""
    End Sub

    ''' <summary>
    ''' Drains the receive buffer after a fixed wait and returns the bytes. It also puts the hex
    ''' text in lblReceive_Direct and appends it to the terminal.
    ''' </summary>
    Public Function ReceiveBytes()
        Dim ReceivedByte As Byte
        Dim AnzahlByte As Int32
        Dim t As String
        Dim InputOld As String
        Dim ByteFeld() As Byte

        ' Wartezeit, da vorheriger Thread (SerialDataReceivedEventHandler) sonst nicht fertig bearbeitet ist
        Threading.Thread.Sleep(500)

        ' The upper bound equals the byte count, so the array has one spare element. With 5 bytes
        ' buffered it holds elements 0..5, and the last stays 0. With nothing buffered it returns
        ' one zero byte.
        ReDim ByteFeld(Comm1.BytesToRead)

        InputOld = ""
        lblReceive_Direct.Text = ""

        AnzahlByte = 0
        While (Comm1.BytesToRead() > 0)

            ReceivedByte = Comm1.ReadByte()
            ' Bytes that arrive while the loop runs get room too.
            If AnzahlByte > UBound(ByteFeld) Then ReDim Preserve ByteFeld(AnzahlByte)
            ByteFeld(AnzahlByte) = ReceivedByte

            'Byte als HEX
            t = Hex(ReceivedByte)
            ' Pads single hex digits, for example 10 gives "A" and then "0A", so every byte takes
            ' two characters.
            t = Microsoft.VisualBasic.Right("0" & t, 2)

            InputOld = InputOld & t
            AnzahlByte = AnzahlByte + 1
        End While

        lblReceive_Direct.Text = InputOld
        txtTermRec.Text &= InputOld & vbCrLf

        Return ByteFeld
    End Function

    Private Sub ShowStartUp()
        Dim StartIndex As String
        Dim SendStartByte As String

        Dim myCheck As Int32
        Dim myDev As String

        txtStartup.Text = ""

        If Comm1.IsOpen Then
            txtStartup.Text = Comm1.PortName & " connected" & vbCrLf
        Else
            txtStartup.Text = "NO COM CONNECTED" & vbCrLf
            txtStartup.Text &= "Only local working possible"
            ClearContBox()
            Exit Sub
        End If

        'Index-Flag auf 0 setzen wegen Neustart
        StartIndex = "04002D0002"  'Startindex = 0
        'Slave mit 1 anlesen und Controllerversion abrufen
        SendStartByte = DezToByte2(1)
        ' The slave address is put in front of the request string.
        StartIndex = SendStartByte & StartIndex

        'Prüfen ob Board angesteckt ist
        myCheck = MB_Check(StartIndex)
        ' A result above zero is taken as a responding controller.
        If myCheck > 0 Then
            myDev = "Controller found. Version: "

            MB_SchreibLes(StartIndex)
            'Version auslesen
            myDev &= Mid(lblReceive_Direct.Text, 7, 4)
            myDev &= "." & Mid(lblReceive_Direct.Text, 11, 4)

            txtStartup.Text &= myDev & vbCrLf
            txtStartup.Refresh()
            indBMS1.BackColor = Color.PaleGreen
            indBMS1.Text = "Controller 1"
        Else
            txtStartup.Text &= "No Slave found!!" & vbCrLf
            txtStartup.Text &= "Only local working possible."
            indBMS1.BackColor = Color.LightGray
            indBMS1.Text = "No Slave"
        End If

        Beep()
        sblMeldung.Text = "Start up finished"

    End Sub

    Private Sub btn1Lesen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1Lesen.Click
        If Not Comm1.IsOpen Then
            MessageBox.Show("No Com Connected!")
            Exit Sub
        End If
        ' Runs the read groups one after another, only while the port is open.
        ReadActual()
        ReadNominal()
        ReadStatus()
        ReadInput()
        ReadOutput()
        ReadError()
    End Sub
End Class
