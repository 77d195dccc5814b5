' Part of the main form that talks to a Modbus RTU device by hex request strings and shows the
' decoded replies. Each Read routine sends a fixed request through MB_SchreibLes, then cuts
' four-character register fields out of the hex reply in lblReceive_Direct and shows them in
' labels, lamps and up-down controls. A manual frame builder keeps a space-separated hex header in
' lblHeader, which the address, function, start and count controls overwrite in place. Its send
' grid and CRC preview feed cmdWriteRTU_Click, which checks the reply CRC and spreads the
' registers over two grids. A three-column parameter grid holding name, value and text is loaded
' from semicolon files or from the device and saved back, and row 0 decides which air panels are
' visible.
Imports System.IO

Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    Public Sub ReadError()
        Dim cmdline As String = "010400440001"   'Error
        'dimension is addresse device, length of bytes next to follow, content ...
        MB_SchreibLes(cmdline)
        ' The reply is taken from lblReceive_Direct after MB_SchreibLes returns, so every Read
        ' routine depends on that call leaving the reply there as hex text.
        Dim MBrec As String = lblReceive_Direct.Text
        If Len(MBrec) < 8 Then Exit Sub
        ' Characters 1-6 are address, function and byte count, so characters 7-10 are the one
        ' returned register, whose bits 0 to 8 light the nine lamps.
        Dim str3 As String = Mid(MBrec, 7, 4)
        ' Lamp order follows bit order, so lblE1 is bit 0 and lblE9 is bit 8.
        Dim Lblarr() As Label = {lblE1, lblE2, lblE3, lblE4, lblE5, lblE6, lblE7, lblE8, lblE9}
        Dim iErr As Integer = CInt("&H" & str3)
        For i As Integer = 0 To 8
            ' Example: a register of "0105" is 261 = 256 + 4 + 1, so bits 0, 2 and 8 are set and
            ' lblE1, lblE3 and lblE9 turn pink and bold while the other six are reset.
            If (iErr And (2 ^ i)) > 0 Then
                Lblarr(i).BackColor = Color.Pink
                ' The new Font keeps the family and size of the old one and changes only the
                ' style.
                Lblarr(i).Font = New Font(Lblarr(i).Font, FontStyle.Bold)
            Else
                Lblarr(i).BackColor = Color.Transparent
                Lblarr(i).Font = New Font(Lblarr(i).Font, FontStyle.Regular)
            End If
        Next
    End Sub
    Public Sub ReadActual()
        Dim cmdline As String = "0104003C000A"   'actual values
        'dimension is addresse device, length of bytes next to follow, content ...
        MB_SchreibLes(cmdline)
        Dim MBrec As String = lblReceive_Direct.Text
        ' Fields start at character 11, so the register in characters 7 to 10 is not shown; the
        ' eight fields that follow go to the labels in reply order, four characters each.
        Dim str0 As String = Mid(MBrec, 11, 4)
        lblTemp1.Text = Val("&H" & str0)
        Dim str1 As String = Mid(MBrec, 15, 4)
        lblTemp2.Text = Val("&H" & str1)
        Dim str2 As String = Mid(MBrec, 19, 4)
        lblLuft1Ist.Text = Val("&H" & str2)
        Dim str3 As String = Mid(MBrec, 23, 4)
        lblLuft2Ist.Text = Val("&H" & str3)
        Dim str As String = Mid(MBrec, 27, 4)
        lblLuft3Ist.Text = Val("&H" & str)
        str = Mid(MBrec, 31, 4)
        lblLuft4Ist.Text = Val("&H" & str)
        str = Mid(MBrec, 35, 4)
        lblValvePos.Text = Val("&H" & str)
        str = Mid(MBrec, 39, 4)
        lblFehlercode.Text = Val("&H" & str)
    End Sub
    Public Sub ReadNominal()
        Dim cmdline As String = "010400300005"
        'dimension is addresse device, length of bytes next to follow, content ...
        MB_SchreibLes(cmdline)
        Dim iErr As Integer = 0
        Dim MBrec As String = lblReceive_Direct.Text
        If Len(MBrec) < 8 Then Exit Sub
        Dim str1 As String = Mid(MBrec, 7, 4)
        ' Each value goes into a NumericUpDown, so a register outside that control's Minimum to
        ' Maximum range makes the assignment throw.
        udSoll1.Value = Val("&H" & str1)
        Dim str2 As String = Mid(MBrec, 11, 4)
        udSoll2.Value = Val("&H" & str2)
        Dim str As String = Mid(MBrec, 15, 4)
        udSoll3.Value = Val("&H" & str)
        str = Mid(MBrec, 19, 4)
        udSoll4.Value = Val("&H" & str)
        str = Mid(MBrec, 23, 4)
        udSollValve.Text = Val("&H" & str)
    End Sub
    Public Sub ReadStatus()
        Dim cmdline As String = "010400280002"
        'dimension is addresse device, length of bytes next to follow, content ...
        MB_SchreibLes(cmdline)
        Dim MBrec As String = lblReceive_Direct.Text
        If Len(MBrec) < 8 Then Exit Sub
        Dim str3 As String = Mid(MBrec, 7, 4)
        ' The same register is shown as a number and passed to DeviceStatusShow for its own
        ' display.
        lblStatus.Text = Val("&H" & str3)
        DeviceStatusShow(Val("&H" & str3))
    End Sub
    Public Sub ReadInput()
        Dim cmdline As String = "010400450001"
        'dimension is addresse device, length of bytes next to follow, content ...
        MB_SchreibLes(cmdline)
        Dim MBrec As String = lblReceive_Direct.Text
        If Len(MBrec) < 8 Then Exit Sub
        Dim str1 = Mid(MBrec, 7, 4)
        gbInputs.Text = "Inputs " & Val("&H" & str1)
        ' The register must be 0 to 255, or the conversion to Byte throws OverflowException.
        Dim ByteWert As Byte = "&H" & str1
        SetByteToInReihe(ByteWert)
    End Sub
    Public Sub ReadOutput()
        Dim cmdline As String = "0104002A0001"
        'dimension is addresse device, length of bytes next to follow, content ...
        MB_SchreibLes(cmdline)
        Dim MBrec As String = lblReceive_Direct.Text
        If Len(MBrec) < 8 Then Exit Sub
        Dim str1 As String = Mid(MBrec, 7, 4)
        gbOutputs.Text = "Outputs " & Val("&H" & str1)
        ' The Byte conversion needs a register of 0 to 255, as in ReadInput.
        Dim ByteWert As Byte = "&H" & str1
        SetByteToOutReihe(ByteWert)
    End Sub

    Private Sub btnZLesen_Click(sender As System.Object, e As System.EventArgs) Handles btnZLesen.Click
        ' Val gives 0 for non-numeric text, so such input fails the 1 to 600 check below.
        Dim iZykluszeit As Integer = Val(txtZykluszeit.Text)
        If iZykluszeit < 1 Or iZykluszeit > 600 Then
            MsgBox("Zykluszeit " & txtZykluszeit.Text & "ist ungültig")
            Exit Sub
        End If
        ' The button caption doubles as the on/off state, so changing the "Cyclic reading" text
        ' anywhere breaks this toggle.
        If btnZLesen.Text = "Cyclic reading" Then        'not reading yet, enable it
            timeLeft = iZykluszeit
            ' Tag keeps the reload value that the tick handler restores after each reading.
            timMonitor.Tag = iZykluszeit
            timMonitor.Enabled = True
            ' With a 100 ms tick and one count per tick, the cycle time is in tenths of a second:
            ' 600 gives a reading every 60 seconds and 10 gives one every second.
            timMonitor.Interval = 100
            btnZLesen.Text = "STOP"
            btnZLesen.BackColor = Color.AliceBlue
        Else
            timMonitor.Enabled = False
            btnZLesen.Text = "Cyclic reading"
            btnZLesen.BackColor = Color.LightGray
        End If
    End Sub

    Private Sub timMonitor_Tick(sender As System.Object, e As System.EventArgs) Handles timMonitor.Tick
        If timeLeft > 0 Then
            timeLeft -= 1
            ' txtZykluszeit shows the remaining count, so pressing STOP checks the current
            ' remaining value rather than the value first entered.
            txtZykluszeit.Text = timeLeft
        End If
        ' When the count runs out, the readings of "1 x Lesen" run and the count starts again.
        If timeLeft = 0 Then
            btn1Lesen_Click(sender, e)
            timeLeft = timMonitor.Tag
            txtZykluszeit.Text = timeLeft
        End If
    End Sub
    ''' <summary>
    ''' Shows a message when Comm1 is closed; it returns False on both paths.
    ''' </summary>
    Private Function CheckSlaveExist() As Boolean
        Dim btmp As Boolean = False
        If Comm1.IsOpen = False Then       'Wenn COM-Port nicht geöffnet
            MsgBox("No Connection", MsgBoxStyle.Exclamation)
            Exit Function
        End If
        Return btmp
    End Function

    Private Sub cmdWriteRTU_Click(sender As System.Object, e As System.EventArgs) Handles cmdWriteRTU.Click

        If comOpen = False Then       'Wenn COM-Port nicht geöffnet
            MsgBox("No Com Connected", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim err_no As Integer
        Dim lngErrorCode As Integer
        Dim bytes, cmdline As String
        If Val(cboFunc.Text) = 16 Then
            bytes = lblBytes.Text
        Else
            bytes = ""
        End If
        ' For function 16 the byte count label sits between header and data, matching the CRC
        ' preview in dgvDataSend_SelectionChanged; ClearSpace then removes the separating spaces
        ' before sending.
        Dim strDaten As String = lblHeader.Text & bytes & lblDaten.Text
        cmdline = ClearSpace(strDaten)
        MB_WriteRTU(cmdline)
        Dim strData As String = MB_DataRec(err_no, lngErrorCode)
        If Len(strData) < 8 Then
            Exit Sub
        End If
        ' The reply is hex text, two characters per byte, and its last four characters are the
        ' CRC.
        Dim recCRC As String = Strings.Right(strData, 4)              'Last bytes are CRC 2 bytes
        strData = Strings.Left(strData, Len(strData) - 4)
        Dim lengthWORK As Integer = Len(strData)
        ' VB array bounds are upper limits, so this array has one more element than the bytes
        ' copied into it; only the first lengthWORK / 2 bytes are passed to CRC.
        Dim Ubergabe(lengthWORK / 2) As Byte
        For i As Integer = 0 To lengthWORK / 2 - 1
            Ubergabe(i) = "&H" & Mid(strData, 2 * i + 1, 2)
        Next
        ' The CRC is computed over every reply byte except the received CRC and compared as text;
        ' a mismatch only sets err_no to 2, and the data is still shown below.
        Dim str1 As String = CRC(Ubergabe, lengthWORK / 2)
        If recCRC <> str1 Then
            err_no = 2
        End If
        ' Received CRC and computed CRC are shown side by side, each split into its two bytes.
        txtRecDataCRC0.Text = Strings.Left(recCRC, 2)
        txtRecDataCRC1.Text = Strings.Right(recCRC, 2)
        txtRecDataCRC2.Text = Strings.Left(str1, 2)
        txtRecDataCRC3.Text = Strings.Right(str1, 2)
        ' A function 16 reply carries no register data, so only the CRC boxes are filled and a
        ' checksum failure is reported here.
        If Val(cboFunc.Text) = 16 Then
            If err_no = 2 Then MsgBox("Checksum failure", vbExclamation, "Error message")
            Exit Sub
        End If
        lblDataRec0.Text = Mid(strData, 1, 2)
        lblDataRec1.Text = Mid(strData, 3, 2)
        lblDataRec2.Text = Mid(strData, 5, 2)
        Dim DataTotal, rowLines, iSpalten, iReihen As Integer
        ' Characters 5 and 6 of the reply hold the byte count, which sets how many registers are
        ' put into the grids.
        DataTotal = Val("&H" & lblDataRec2.Text)            '2 bytes per item, DataTotal = number of read bytes
        rowLines = DataTotal / 2                            'number of total registers/Words
        ' Example: a byte count of 30 gives 15 registers; Int(30 / 24) = 1 and 30 Mod 24 = 6 makes
        ' it 2 rows, with 12 columns, so row 0 fills columns 0 to 11 and row 1 columns 0 to 2.
        iReihen = Int(DataTotal / 24)                       'number of rows needed
        strData = Strings.Right(strData, Len(strData) - 6)          'Data starts from 7th byte on
        If (DataTotal Mod 24) > 0 Then iReihen = iReihen + 1                 'rest line
        If (rowLines) < 12 Then                                   'if number of row <12 then one row should be enough
            iSpalten = rowLines
        Else
            iSpalten = 12
        End If
        ' A byte count of 0 or 1 gives no columns, and the grids are left untouched.
        If iSpalten = 0 Then
            MsgBox("No received data colums")
            Exit Sub
        End If
        Dim iCount, Irow, icol As Integer
        icol = 0
        Irow = 0
        iCount = 0
        Do
            ' Both grids must already have enough rows and columns, as BuildGridDataRec sets them
            ' up, or Rows(Irow) or Cells(icol) throws; each register is shown once as hex text and
            ' once as its decimal value.
            dgvDataRec.Rows(Irow).Cells(icol).Value = Mid(strData, Irow * iSpalten * 4 + 4 * icol + 1, 4)
            dgvDataDezimal.Rows(Irow).Cells(icol).Value = Val("&H" & Mid(strData, Irow * iSpalten * 4 + 4 * icol + 1, 4))
            icol = icol + 1
            iCount = iCount + 1
            If icol > iSpalten - 1 Then
                Irow = Irow + 1
                icol = 0
            End If
        Loop While iCount < rowLines
        ' Any error code other than 1 or 2 keeps this default text.
        Dim msg As String = "EROOR"
        If err_no = 1 Then
            msg = "Timeout"
        End If
        If err_no = 2 Then
            msg = "Checksum failure"
        End If
        If err_no > 0 Then
            MsgBox(msg, vbExclamation, "Error message")
        End If
    End Sub

    ' "Zeitgesteuert zyklisch senden": every "Zeit in s" seconds the request goes out as a click
    ' on "Senden" sends it, until "Aus".
    Private Sub btnTimerOn_Click(sender As System.Object, e As System.EventArgs) Handles btnTimerOn.Click
        ' udZyklus is in seconds and the Interval is in milliseconds, so 5 gives 5000; a value of
        ' 0 gives an Interval of 0, which a Windows Forms timer rejects with an exception.
        timZyklus.Interval = udZyklus.Value * 1000
        timZyklus.Enabled = True
    End Sub
    Private Sub btnTimerOff_Click(sender As System.Object, e As System.EventArgs) Handles btnTimerOff.Click
        timZyklus.Enabled = False
    End Sub
    Private Sub timZyklus_Tick(sender As System.Object, e As System.EventArgs) Handles timZyklus.Tick
        cmdWriteRTU_Click(sender, e)
    End Sub

    Private Sub btnWerkseinstellung_Click(sender As System.Object, e As System.EventArgs) Handles btnWerkseinstellung.Click

        Dim Frage = MsgBox("Daten gesichert? Wirklich alle Werte überschreiben? ", MsgBoxStyle.YesNo)
        If Frage = vbYes Then
            ' GetFullPath resolves the name against the current working directory, which is where
            ' the file is then opened.
            sblMeldung.Text = "Werksdaten einlesen:  " & Path.GetFullPath("Werksdaten.ini")
            Try
                ' Any exception from ParamFileRead is caught here, including a badly formed line
                ' or a missing grid row, not only a missing file.
                ParamFileRead("WERKSDATEN.INI")
            Catch ex As Exception
                MsgBox("Werksdaten.INI nicht gefunden oder nicht zu öffnen" & ex.Message)
            End Try
        End If
    End Sub

    Private Sub ParamFileRead(ByVal DateiName As String)
        Dim mTextZw As String = ""                   'Zwischenspeicher gesamter Message-Text
        Dim mLine As String = ""                     'Zwischenspeicher eine Zeile
        Dim mName, mWert, mText As String
        Dim mFieldArray(3) As String
        Dim mTextArray(100) As Object
        Dim mIndex As Integer = 0
        Dim mDateiLaufnummer As Integer

        mDateiLaufnummer = FreeFile()                   'nächste freie Dateinummer ermitteln
        ' FreeFile gives a file number not in use, and FileClose below releases it; an exception
        ' between the two leaves the file open.
        FileOpen(mDateiLaufnummer, DateiName, OpenMode.Input)
        mIndex = 0
        Do Until EOF(mDateiLaufnummer)
            mLine = LineInput(mDateiLaufnummer)
            ' Comment lines starting with an apostrophe are dropped before indexing, so grid row i
            ' gets the i-th non-comment line.
            If Strings.Left(mLine, 1) = "'" Then Continue Do
            ' mTextArray holds entries 0 to 100, so a file with more than 101 non-comment lines
            ' throws here.
            mTextArray(mIndex) = mLine                    'jeder Text (Zeile) wird in "mTextArray" gespeichert
            mTextZw = mTextZw & mLine & vbNewLine         'einlesen aller Texte in "mTextZW" für Textausgabe bei Messagebox (unten)
            mIndex = mIndex + 1                           'Feldindex für mTextArray weiterzählen
        Loop
        FileClose(mDateiLaufnummer)                   'Datei schließen
        If mIndex < 1 Then
            System.Windows.Forms.MessageBox.Show("Datei ist leer")
            Exit Sub
        End If
        ' The loop below covers at least entries 0 to 20; entries never filled are Nothing, have
        ' length 0 and are skipped.
        If mIndex < 20 Then mIndex = 20
        sblMeldung.Text = "Parameter einlesen"
        For i = 0 To mIndex
            If Len(mTextArray(i)) > 0 Then
                ' A limit of 3 keeps any further semicolons inside the third field; a line with
                ' fewer than two semicolons gives a shorter array, and the indexing below throws.
                mFieldArray = Split(mTextArray(i), ";", 3)  'read data into string
                mName = mFieldArray(0)
                mText = mFieldArray(1)
                ' Example: "Übertemperatur;50;50 [°C]" puts "Übertemperatur" in column 0, "50" in
                ' column 1 and "50 [°C]" in column 2, the layout ParamFileSave writes.
                mWert = mFieldArray(2)
                System.Threading.Thread.Sleep(10)
                ' The grid must already have a row for each line read, as BuildGridParameter
                ' creates them.
                dgvParameter.Rows(i).Cells(0).Value = mName
                dgvParameter.Rows(i).Cells(1).Value = mText
                dgvParameter.Rows(i).Cells(2).Value = mWert
            End If
        Next
        ' Panel visibility is refreshed from the grid that has just been loaded.
        Call SetMonitorData()
        sblMeldung.Text = "Parameter aus " & DateiName & " gelesen"
    End Sub
    Public Sub SetMonitorData()
        ' Column 1 of rows 0 to 3 and 6 to 8 is converted to numbers, so those rows must exist and
        ' hold numeric text; row 8 must fit a Byte (0 to 255), or the conversion throws.
        Dim imax1 As Short = CType(dgvParameter.Rows(0).Cells(1).Value, Short)
        Dim imax3 As Short = CType(dgvParameter.Rows(6).Cells(1).Value, Short)
        Dim iReg_Beding As Short = CType(dgvParameter.Rows(1).Cells(1).Value, Short)
        Dim iReg_Step_PID As Short = CType(dgvParameter.Rows(2).Cells(1).Value, Short)
        Dim iContrReg_Slave As Short = CType(dgvParameter.Rows(3).Cells(1).Value, Short)
        Dim sgContrReg_speed_Slave As Single = CType(dgvParameter.Rows(7).Cells(1).Value, Single)
        Dim iContrReg_runtime_Slave As Byte = CType(dgvParameter.Rows(8).Cells(1).Value, Byte)

        ' Row 0 gives the number of air channels shown: 2 shows pnlLuft1 and pnlLuft2 and hides 3
        ' and 4, and 0 or less hides all four.
        If imax1 > 3 Then pnlLuft4.Visible = True Else pnlLuft4.Visible = False
        If imax1 > 2 Then pnlLuft3.Visible = True Else pnlLuft3.Visible = False
        If imax1 > 1 Then pnlLuft2.Visible = True Else pnlLuft2.Visible = False
        If imax1 > 0 Then pnlLuft1.Visible = True Else pnlLuft1.Visible = False
    End Sub

    Public Sub btnParamdateiSpeichern_Click(sender As System.Object, e As System.EventArgs) Handles btnParamdateiSpeichern.Click
        sfdParamFile.Title = "Parameter-Datei speichern"
        sfdParamFile.Filter = "Parameter Dateien (*.PAR)|*.PAR | Alle Dateien (*.*)|*.* "
        sfdParamFile.FileName = "*.par"
        If sfdParamFile.ShowDialog() = DialogResult.OK Then
            ParamFileSave(sfdParamFile.FileName)
        Else
            Exit Sub
        End If
        sblMeldung.Text = "Parameterdatei gespeichert:  " & sfdParamFile.FileName
        ' Clears the stored Startfile setting after each save.
        SaveSetting("IT-Cooling", "Startup", "Startfile", "")
    End Sub
    Private Sub ParamFileSave(ByVal DateiName As String)
        Dim mDateiLaufnummer As Integer
        Dim mZeile As String
        mDateiLaufnummer = FreeFile()                 ' nächste freie Datei-Nummer holen
        FileOpen(mDateiLaufnummer, DateiName, OpenMode.Output)
        For i As Integer = 0 To dgvParameter.RowCount - 1
            ' Each grid row is written as column 0;column 1;column 2 and ends with an explicit
            ' newline, because Print adds none.
            mZeile = dgvParameter.Rows.Item(i).Cells(0).Value + ";"
            If dgvParameter.Rows.Item(i).Cells(1).Value IsNot Nothing Then
                mZeile = mZeile & (dgvParameter.Rows.Item(i).Cells(1).Value.ToString + ";")
            Else
                ' A row with empty column 1 is still written, with an empty value field.
                mZeile = mZeile & ";"
                MsgBox("Wert " & Format(i + 1) & " ist leer. Bitte kontrollieren")
            End If
            ' A row with an empty column 2 is not written at all; since ParamFileRead fills rows
            ' by line order, every later row moves up one place when the file is loaded again.
            If dgvParameter.Rows.Item(i).Cells(2).Value IsNot Nothing Then
                mZeile = mZeile & (dgvParameter.Rows.Item(i).Cells(2).Value.ToString)
                mZeile = mZeile & vbNewLine
                Print(mDateiLaufnummer, mZeile)               ' Schreiben in die Datei
            End If
        Next
        FileClose(mDateiLaufnummer)
    End Sub
    Private Sub BuildGridParameter(ByVal Reihen As Integer)
        Dim Spalten As Integer = 3
        With dgvParameter
            .ColumnCount = Spalten
            .RowCount = Reihen
        End With
        For irow As Integer = 0 To Reihen - 1
            ' Row headers are 1-based, while code indexes rows from 0.
            dgvParameter.Rows(irow).HeaderCell.Value = Str(irow + 1)
        Next
        'Parameter 1
        dgvParameter.Rows(0).Cells(0).Value = "Regelintervall"
        dgvParameter.Rows(1).Cells(0).Value = "Alarmbedingung Bitcodiert"
        'Parameter 2
        dgvParameter.Rows(2).Cells(0).Value = "Übertemperatur"
        dgvParameter.Rows(0).Cells(2).Value = "1 [s]"
        dgvParameter.Rows(1).Cells(2).Value = "0 "
        dgvParameter.Rows(2).Cells(2).Value = "50 [°C]"
        ' Column 1 holds the plain number that SetMonitorData and ParamFileSave use, and column 2
        ' the same value as text with its unit.
        dgvParameter.Rows(0).Cells(1).Value = "1"
        dgvParameter.Rows(1).Cells(1).Value = "0 "
        dgvParameter.Rows(2).Cells(1).Value = "50"
    End Sub
    Private Sub btnParamdateiLesen_Click(sender As System.Object, e As System.EventArgs) Handles btnParamdateiLesen.Click
        Dim Frage = MsgBox("Wirklich alle Werte überschreiben? ", MsgBoxStyle.YesNo)
        If Frage = vbYes Then

            ' The status shows the file name from the previous dialog, since the dialog has not
            ' been shown yet.
            sblMeldung.Text = "File reading:  " & ofdParamFile.FileName
            ofdParamFile.Title = "Parameter-Datei öffnen"
            ofdParamFile.Filter = "Parameter Dateien (*.PAR)|*.PAR"
            ofdParamFile.FileName = "*.par"

            If ofdParamFile.ShowDialog() = DialogResult.OK Then
                ' Unlike the factory-data path, there is no Try here, so a file that cannot be
                ' read or parsed raises an unhandled exception.
                ParamFileRead(ofdParamFile.FileName)
                sblMeldung.Text = "Parameter einlesen:  " & Path.GetFullPath(ofdParamFile.FileName)
            Else
                Exit Sub
            End If
        End If
    End Sub
    Public Sub BuildGridDataSend()
        Dim Spalten As Integer = ntxtAnzahl.Value
        With dgvDataSend
            ' One column per register to send, each starting at 0.
            .ColumnCount = Spalten
            .RowCount = 1
            .Rows(0).HeaderCell.Value = "Dezimal"
        End With
        For iSp As Integer = 1 To Spalten
            dgvDataSend.Columns.Item(iSp - 1).Width = 41
            dgvDataSend.Columns.Item(iSp - 1).Name = Str(iSp)
            dgvDataSend.Rows(0).Cells(iSp - 1).Value = 0
        Next
        ' Two bytes per register, so 3 columns give a byte count of 6 for the function 16 frame.
        lblBytes.Text = DezToByte2(2 * Spalten)         'Daten Bytes
    End Sub
    Private Sub BuildGridDataRec(ByVal Spalten As Integer, ByVal Reihen As Integer)
        With dgvDataRec
            .ColumnCount = Spalten
            .RowCount = Reihen
            ' Both grids get the same shape so a register's hex and decimal cells line up at the
            ' same position.
            .Rows(0).HeaderCell.Value = "1"
        End With
        With dgvDataDezimal
            .ColumnCount = Spalten
            .RowCount = Reihen
            .Rows(0).HeaderCell.Value = "1"
        End With
        For icol As Integer = 1 To Spalten
            dgvDataRec.Columns.Item(icol - 1).Width = 41
            dgvDataRec.Columns.Item(icol - 1).Name = Str(icol)
            dgvDataDezimal.Columns.Item(icol - 1).Width = 41
            dgvDataDezimal.Columns.Item(icol - 1).Name = Str(icol)
        Next
        For irow As Integer = 1 To Reihen
            dgvDataRec.Rows(irow - 1).HeaderCell.Value = Str(irow)
            dgvDataDezimal.Rows(irow - 1).HeaderCell.Value = Str(irow)
        Next
    End Sub
    Private Sub btnStartUp_Click(sender As System.Object, e As System.EventArgs) Handles btnStartUp.Click
        ShowStartUp()
    End Sub
    Private Sub ClearContBox()
        indBMS1.Text = "No Controller 1"
        indBMS1.BackColor = Color.LightGray
    End Sub
    Private Sub ntxtStart_ValueChanged(sender As System.Object, e As System.EventArgs) Handles ntxtStart.ValueChanged
        Dim str As String
        Dim iAdr As Integer = Convert.ToInt32(ntxtStart.Value)
        ' The Mid statement never changes the string length, so lblHeader must already hold the
        ' full header; characters 7 to 11 take the four-character start register and its
        ' separating space.
        str = DezToByte4(iAdr)
        str = str & " "
        Dim lblString As String = lblHeader.Text
        Mid(lblString, 7, 5) = str              'byte 2 und 3 für Registerstart
        lblHeader.Text = lblString
    End Sub
    Private Sub cboFunc_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboFunc.SelectedIndexChanged
        Dim ifunc As Integer = Val(cboFunc.Text)
        Dim str As String = DezToByte2(ifunc) & " "
        Dim lblString As String = lblHeader.Text
        ' The function code sits in characters 4 to 6 after the two-character address and a space,
        ' so a shorter header is left unchanged.
        If Len(lblString) > 4 Then
            Mid(lblString, 4, 3) = str        'Byte 1 als Funktionscode
        Else
            Exit Sub
        End If
        lblHeader.Text = lblString
        ' Only function 16 carries register data, so the send grid and data label are used only
        ' for it.
        If Val(cboFunc.Text) = 16 Then
            dgvDataSend.Visible = True
            BuildGridDataSend()
            lblDaten.Text = SampleDataHex()
            dgvDataSend.Focus()
        Else
            dgvDataSend.Visible = False
            lblDaten.Text = ""
        End If
    End Sub
    Private Sub ntxtAdr_ValueChanged(sender As System.Object, e As System.EventArgs) Handles ntxtAdr.ValueChanged
        Dim str As String
        Dim iNo As Integer = Convert.ToInt32(ntxtAdr.Value)
        str = DezToByte2(iNo)
        str = str & " "
        Dim lblString As String = lblHeader.Text
        Mid(lblString, 1, 3) = str
        lblHeader.Text = lblString
    End Sub
    Private Sub ntxtAnzahl_ValueChanged(sender As System.Object, e As System.EventArgs) Handles ntxtAnzahl.ValueChanged
        ' The grid is rebuilt first so SampleDataHex below sees the new column count.
        BuildGridDataSend()
        Dim str As String
        Dim iAnz As Integer = Convert.ToInt32(ntxtAnzahl.Value)
        str = DezToByte4(iAnz)
        str = str & " "
        Dim lblString As String = lblHeader.Text
        ' With a length of 4, Mid writes only the four count characters and drops the appended
        ' space.
        Mid(lblString, 12, 4) = str 'Byte 5 und 6 Anzahl
        lblHeader.Text = lblString
        If Val(cboFunc.Text) = 16 Then
            lblDaten.Text = SampleDataHex()
        End If

    End Sub
    Private Sub dgvDataSend_CellBeginEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles dgvDataSend.CellBeginEdit
        ' CellBeginEdit fires before the edit is committed, so this refresh still uses the old
        ' cell value; CellEndEdit refreshes again with the new one.
        dgvDataSend_SelectionChanged(sender, e)
    End Sub
    Private Sub dgvDataSend_SelectionChanged(sender As System.Object, e As System.EventArgs) Handles dgvDataSend.SelectionChanged
        ' Every grid event ends here, so the data label and the CRC preview always follow the
        ' current grid contents.
        lblDaten.Text = SampleDataHex()
        Dim sCRC As String
        Dim str As String = lblHeader.Text & lblDaten.Text
        ' For function 16 the byte count sits between the header and the data, as "Senden" sends it.
        If Val(cboFunc.Text) = 16 Then str = lblHeader.Text & lblBytes.Text & lblDaten.Text
        str = ClearSpace(str)
        sCRC = CalcCRC(str)
        txtCRC.Text = sCRC
    End Sub
    Private Sub dgvDataSend_CellEndEdit(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvDataSend.CellEndEdit
        dgvDataSend_SelectionChanged(sender, e)
    End Sub
    Private Sub dgvDataSend_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgvDataSend.CellContentClick
        dgvDataSend_SelectionChanged(sender, e)
    End Sub
    Private Function SampleDataHex() As String
        Dim str As String = ""
        Dim sx As String
        Dim sd As String
        For ispal As Integer = 1 To dgvDataSend.ColumnCount 'Spalten
            sx = "0000"
            ' Cells that are not positive give "0000".
            If dgvDataSend.Rows(0).Cells(ispal - 1).Value > 0 Then
                sd = dgvDataSend.Rows(0).Cells(ispal - 1).Value
                sd = DezToByte4(CType(sd, Integer))
                ' Right("0000" & sd, 4) pads short results and keeps only the last four
                ' characters: "1F" becomes "001F".
                sx = Strings.Right("0000" & sd, 4)
            End If
            str = str & sx & " "
        Next
        Return str
    End Function
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' TimeSpan text is "hh:mm:ss" plus any fraction, so the first 8 characters give the
        ' elapsed time until one day has passed; from then on a day part such as "1.02:03:04" is
        ' cut to "1.02:03:".
        Dim duration As System.TimeSpan = Now - mStartTime
        Dim strs As String = duration.ToString()
        sblDauer.Text = Strings.Left(strs, 8)
        sblZeit.Text = Format(Now, "HH:mm:ss")
    End Sub
    Private Sub btnParamRead_Click(sender As System.Object, e As System.EventArgs) Handles btnParamRead.Click   'Parameter von Gerät einlesen

        Dim cmd As String = "0104000000"
        Dim rowLines As Integer = dgvParameter.RowCount  'number of total register/words des grids
        Dim strData As String = ""
        Dim iCount, iErrCode As Integer
        If Comm1.IsOpen = False Then
            MessageBox.Show("No Com Connected!")
            Exit Sub
        End If
        ' Hex adds no leading zero, so the count takes exactly two characters only for 16 to 255
        ' grid rows; 20 rows append "14".
        cmd = cmd & Hex(rowLines)               'total register/words will be read

        MB_WriteRTU(cmd)                        'send command
        strData = MB_DataRec(iErrCode, iCount)  'receiving data, errors no. : normal-0 /prescripes error-1 /chrksum-error-2
        If strData = "" Then
            Exit Sub
        End If
        ' Only the checksum code stops here; with another non-zero code, any received data is
        ' still processed.
        If iErrCode = 2 Then
            MsgBox("Checksum failure", vbExclamation, "Error message")
            Exit Sub
        End If
        txtTermRec.Text &= strData & vbNewLine       'Terminal show
        Dim SWork As String = Strings.Left(strData, Len(strData) - 4)   'minus CRC information
        Dim StrNumber As String = "&H" & Mid(strData, 5, 2)     'received register number
        ' Characters 5 and 6 hold the byte count, two bytes per register: "28" is 40 bytes, which
        ' is 20 registers.
        Dim iNumber As Integer = Val(StrNumber) / 2
        SWork = Strings.Right(SWork, Len(SWork) - 6)                        '6 : address + function code + count
        ' The number of registers written to the grid comes from the length of the data, four hex
        ' characters each, not from the byte count; a mismatch only gives a message.
        Dim itmp As Integer = Len(SWork) / 4                        'calculate registers number
        If iNumber <> itmp Then MsgBox(Str(iNumber) & " Werte empfangen")    'Achtung sollte gleich sein
        For i As Integer = 0 To itmp - 1                            '0 to number of all registers -1
            Dim sValue As String = "&H" & Mid(SWork, 1 + 4 * i, 4)
            ' Registers go in order into column 1 from row 0, so the grid needs at least as many
            ' rows as registers received.
            dgvParameter.Rows(i).Cells(1).Value = Val(sValue)       'red value now in the grid
        Next
    End Sub
End Class
