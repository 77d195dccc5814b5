' Service and logging handlers of the start form. Each button builds a Modbus RTU frame as a hex
' string for unit 01: function 04 reads input registers and function 10 writes registers. The
' frame is sent through MB_SchreibLes or MB_WriteRTU, and any reply is read back as hex text from
' lblReceive_Direct. Bit masks are drawn onto rows of panels and labels. btnTimeRead has to run
' before btnTimeSet, because only it fills lblHexSec, and logging depends on btnLog being
' disabled, the flag LogFileWrite checks on each timLogbuch tick.
Imports System.IO
Imports System.Math
Partial Public Class frmStart
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each parameter from column 1 of dgvParameter becomes four hex digits. A value above 65535
    ''' keeps only its low 16 bits, and zero or negative values are sent as 0000.
    ''' </summary>
    Private Sub btnParamWrite_Click(sender As Object, e As EventArgs) Handles btnParamWrite.Click
        'Parameter schreiben 20 word
        Dim TXD As String = "0110000000"
        Dim iErrCode, iCount As Integer
        Dim ParamHex As String = ""

        If Not Comm1.IsOpen Then
            MessageBox.Show("No Com Connected!")
            Exit Sub
        End If

        ' Hex(PARACOUNT) gives "14", so the register count is 20 (0x0014), starting at register
        ' 0000 of unit 01 with function 10.
        TXD = TXD & Hex(PARACOUNT)
        For i As Integer = 0 To PARACOUNT - 1
            Dim iDez As Integer = dgvParameter.Rows(i).Cells(1).Value
            Dim sHex As String = DezToByte4(iDez)
            ParamHex = ParamHex + sHex
        Next
        ' The byte count is half the hex length: 20 parameters give 80 hex digits, or 40 bytes,
        ' which is sent as "28".
        Dim byteCount As String = DezToByte2(Len(ParamHex) / 2)
        TXD = TXD & byteCount & ParamHex
        txtTermSend.Text = txtTermSend.Text & ParamHex & vbCrLf
        MB_WriteRTU(TXD)

        MB_DataRec(iErrCode, iCount)

    End Sub

    ''' <summary>
    ''' Reads the controller clock from input registers 0x0050 and 0x0051. Calling UnixSeconds also
    ''' stores the PC time in hex in lblHexSec, which btnTimeSet sends later.
    ''' </summary>
    Private Sub btnTimeRead_Click(sender As Object, e As EventArgs) Handles btnTimeRead.Click
        Dim TXD As String = "010400500002"
        Dim ZeitUnix As Date
        Dim AnzahlSek As Long

        ' Seconds are counted from the epoch in local time with no time-zone conversion, here and
        ' in VB_CTime, so both clocks are shown on the same basis.
        AnzahlSek = UnixSeconds(Now)
        lblAnzahlSek.Text = AnzahlSek
        lblPcTime.Text = Format(Now, "d.M.yy H:mm:ss")

        MB_SchreibLes(TXD)

        ' The reply starts with two digits each of address, function code and byte count, so the
        ' data starts at position 7. Its eight digits are the high register followed by the low
        ' register.
        Dim sZeit As String = Mid(lblReceive_Direct.Text, 7, 8)
        Dim sTimeHigh As String = Mid(lblReceive_Direct.Text, 7, 4)
        Dim sTimeLow As String = Mid(lblReceive_Direct.Text, 11, 4)
        lblTimeHigh.Text = sTimeHigh
        lblTimeLow.Text = sTimeLow

        ZeitUnix = CDate(VB_CTime(Val("&H" & sZeit)))
        lblUnixDateTime.Text = ZeitUnix
    End Sub

    ''' <summary>
    ''' Sends the PC time captured by the last btnTimeRead, not the time of the click. The frame
    ''' asks for two registers from 0x0050, carrying four data bytes.
    ''' </summary>
    Private Sub btnTimeSet_Click(sender As Object, e As EventArgs) Handles btnTimeSet.Click
        Dim ret As String
        ret = MsgBox("Wirklich Uhrzeit stellen? " & lblPcTime.Text, MsgBoxStyle.YesNo)
        If ret = vbNo Then Exit Sub
        '+++++++++++++++++++++++++++++++++++++++
        sblMeldung.Text = "Uhrzeit stellen"
        Dim TXD As String = "01100050000204"
        Dim ZeitHex As String
        ZeitHex = ClearSpace(lblHexSec.Text)
        ' The high word goes first and the low word second, as btnTimeRead reads them; for
        ' example "5F5E1000" is sent as "5F5E" then "1000".
        Dim TXD_TimeLow As String = Strings.Right(ZeitHex, 4)
        Dim TXD_TimeHigh As String = Strings.Left(ZeitHex, 4)

        TXD = TXD & TXD_TimeHigh & TXD_TimeLow
        MB_SchreibLes(TXD)
    End Sub

    Private Sub btnAscii_Click(sender As Object, e As EventArgs) Handles btnAscii.Click
        frmAscii.Show()
    End Sub

    Private Sub btnTestInput_Click(sender As Object, e As EventArgs) Handles btnTestInput.Click
        Dim MaskByte As Byte
        If Len(MaskIn.Text) = 0 Then
            MaskByte = 0
        End If
        ' Text that is not a number gives Val 0 and lights no panel.
        If Val(MaskIn.Text) > 255 Then
            MsgBox("Wert zu groß")
            Exit Sub
        End If

        If Val(MaskIn.Text) < 0 Then
            MsgBox("Wert ist negativ")
            Exit Sub
        End If
        MaskByte = Val(MaskIn.Text)
        SetByteToInReihe(MaskByte)
    End Sub

    ''' <summary>
    ''' Shows bits 0 to 5 of Wert, bit i on panel i+1. For example, 5 lights pnlIn1 and pnlIn3, and
    ''' bits 6 and 7 are not shown.
    ''' </summary>
    Public Sub SetByteToInReihe(Wert As Byte)
        Dim pnlWert() As Panel = New Panel() {pnlIn1,
            pnlIn2, pnlIn3, pnlIn4, pnlIn5, pnlIn6}

        For i As Integer = 0 To 5
            If (Wert And (CLng(2 ^ i))) > 0 Then
                pnlWert(i).BackColor = Color.Lime
            Else
                pnlWert(i).BackColor = Color.Transparent
            End If
        Next
    End Sub

    ''' <summary>
    ''' The limit 2047 covers eleven bits: six output panels and the first five status labels.
    ''' </summary>
    Private Sub btnTestOutput_Click(sender As Object, e As EventArgs) Handles btnTestOutput.Click
        Dim MaskOutShort As Int16
        If Len(MaskOut.Text) = 0 Then
            MaskOutShort = 0
        End If
        If Val(MaskOut.Text) > 2047 Then
            MsgBox("Wert zu groß")
            Exit Sub
        End If

        If Val(MaskOut.Text) < 0 Then
            MsgBox("Wert ist negativ")
            Exit Sub
        End If
        MaskOutShort = Val(MaskOut.Text)
        DeviceStatusShow(MaskOutShort)
    End Sub

    Public Sub SetByteToOutReihe(Wert As Byte)
        Dim pnlWert() As Panel = New Panel() {pnlOut1,
            pnlOut2, pnlOut3, pnlOut4, pnlOut5, pnlOut6}

        For i As Integer = 0 To 5
            If (Wert And (CLng(2 ^ i))) > 0 Then
                pnlWert(i).BackColor = Color.Lime
            Else
                pnlWert(i).BackColor = Color.Transparent
            End If
        Next
    End Sub

    ''' <summary>
    ''' HexToBin yields 16 binary digits. The rightmost six go to the output panels. The leftmost
    ''' ten are the word shifted right by six, so lblDS1 to lblDS8 show status bits 6 to 13. For
    ''' 2047, all six panels light and StatusBits is 31, which makes lblDS1 to lblDS5 bold.
    ''' </summary>
    Public Sub DeviceStatusShow(Status As Int16)
        Dim lblWert() As Label = New Label() {lblDS1, lblDS2, lblDS3, lblDS4, lblDS5, lblDS6, lblDS7, lblDS8}
        Dim StatusBin As String = HexToBin(Hex(Status))
        Dim ByteNow As Integer = BinToDez(Strings.Right(StatusBin, 6))
        SetByteToOutReihe(ByteNow)
        Dim StatusBits = BinToDez(Strings.Left(StatusBin, 10))
        For i As Integer = 0 To 7
            If (StatusBits And (CLng(2 ^ i))) > 0 Then
                lblWert(i).BackColor = Color.PaleGreen
                lblWert(i).Font = New Font(lblWert(i).Font, FontStyle.Bold)
            Else
                lblWert(i).BackColor = Color.Transparent
                lblWert(i).Font = New Font(lblWert(i).Font, FontStyle.Regular)
            End If
        Next

    End Sub

    ''' <summary>
    ''' The caption is the only record of the mode: "Servicemode aus" means service mode is on and a
    ''' click turns it off. Register 0x003C gets 0 or 1, and the relay boxes and btnSetOutMask are
    ''' enabled only while the mode is on.
    ''' </summary>
    Private Sub btnServiceOn_Click(sender As Object, e As EventArgs) Handles btnServiceOn.Click
        If Not Comm1.IsOpen Then
            MsgBox("Keine Verbindung", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim TXD As String
        If btnServiceOn.Text = "Servicemode aus" Then
            TXD = "0110003C0001020000"
            MB_SchreibLes(TXD)

            btnServiceOn.Text = "Servicemode ein"
            btnServiceOn.BackColor = Color.White
            btnSetOutMask.Enabled = False
            chkRelais1.Enabled = False
            chkRelais2.Enabled = False
            chkRelais3.Enabled = False
            chkRelais4.Enabled = False
            chkRelais5.Enabled = False
            chkRelais6.Enabled = False
        Else
            TXD = "0110003C0001020001"
            MB_SchreibLes(TXD)

            btnServiceOn.Text = "Servicemode aus"
            btnSetOutMask.Enabled = True
            btnServiceOn.BackColor = Color.Coral
            chkRelais1.Enabled = True
            chkRelais2.Enabled = True
            chkRelais3.Enabled = True
            chkRelais4.Enabled = True
            chkRelais5.Enabled = True
            chkRelais6.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Writes register 0x002A, whose bits 0 to 5 are chkRelais1 to chkRelais6. With relays 1 and 3
    ''' checked the value is 5, sent as "0005".
    ''' </summary>
    Private Sub btnSetOutMask_Click(sender As Object, e As EventArgs) Handles btnSetOutMask.Click
        Dim RelaisMask As String = "0110002A000102"
        Dim Mask As String
        Dim RelaisMaskVal As Integer

        Dim chkRelais() As CheckBox = New CheckBox() {chkRelais1, chkRelais2, chkRelais3,
            chkRelais4, chkRelais5, chkRelais6}

        For i As Integer = 0 To 5
            If chkRelais(i).Checked Then
                RelaisMaskVal = RelaisMaskVal + CInt(2 ^ i)

            End If
        Next
        Mask = DezToByte4(RelaisMaskVal)
        RelaisMask = RelaisMask & Mask
        MB_SchreibLes(RelaisMask)
    End Sub

    ''' <summary>
    ''' Asks for two registers from 0x0045, but only the first data word is shown, on lblRel1 to
    ''' lblRel6.
    ''' </summary>
    Private Sub btnServiceReadInputs_Click(sender As Object, e As EventArgs) Handles btnServiceReadInputs.Click
        Dim TXD As String = "010400450002"
        MB_SchreibLes(TXD)

        Try
            Dim RelaisIstHex As String = Mid(lblReceive_Direct.Text, 7, 4)
            Label33.Text = "Inputs " & Val("&H" & RelaisIstHex)

            ' A word above 255 cannot become a Byte, so this conversion throws and the Catch below
            ' reports it.
            Dim iRelaisIstbyte As Byte = "&H" & RelaisIstHex
            Dim RelaisIstWert As Integer = Val("&H" & RelaisIstHex)

            Dim lblIst() As Label = New Label() {lblRel1, lblRel2, lblRel3, lblRel4, lblRel5, lblRel6}

            For i As Integer = 0 To 5
                If (RelaisIstWert And (CLng(2 ^ i))) > 0 Then
                    lblIst(i).BackColor = Color.Lime
                Else
                    lblIst(i).BackColor = Color.Transparent
                End If
            Next
        Catch ex As Exception
            MsgBox("Error controller responding: " & ex.Message)
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Writes registers 0x0030 to 0x0034, which is ten data bytes. Zero or negative set values go
    ''' out as 0000.
    ''' </summary>
    Private Sub btnWriteNominal_Click(sender As Object, e As EventArgs) Handles btnWriteNominal.Click
        Dim Result As String

        Dim Soll1 As Int16 = udSoll1.Value
        Dim Soll2 As Int16 = udSoll2.Value
        Dim Soll3 As Int16 = udSoll3.Value
        Dim Soll4 As Int16 = udSoll4.Value
        Dim SollValve As Int16 = udSollValve.Value

        ' Cleared first, so the text read after MB_SchreibLes can only come from this exchange.
        lblReceive_Direct.Text = ""

        Dim TXD As String = "0110003000050A"
        Dim Soll1Hex As String = DezToByte4(Soll1)
        Dim Soll2Hex As String = DezToByte4(Soll2)
        Dim Soll3Hex As String = DezToByte4(Soll3)
        Dim Soll4Hex As String = DezToByte4(Soll4)
        Dim SollValveHex As String = DezToByte4(SollValve)

        TXD = TXD & Soll1Hex & Soll2Hex & Soll3Hex & Soll4Hex & SollValveHex
        Try
            MB_SchreibLes(TXD)

            Result = lblReceive_Direct.Text

            If Len(Result) < 8 Then Exit Sub
        Catch ex As Exception
            MsgBox("Error controller responding: " & ex.Message)
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' The disabled button is the logging flag. Cancel, returned as 2, enables it again and opens
    ''' nothing.
    ''' </summary>
    Private Sub btnLog_Click(sender As Object, e As EventArgs) Handles btnLog.Click
        btnLog.Enabled = False
        Dim Cancel As String = MsgBox("Logging file *.log in directory:" & vbCr & CurDir(), MsgBoxStyle.OkCancel)
        If Cancel = 2 Then
            btnLog.Enabled = True
            Exit Sub
        End If
        LogFileOpen()
        timLogbuch.Enabled = True
    End Sub

    Private Sub LogFileClose()
        FileClose(mLogFileNr) 'Close the file
    End Sub

    ''' <summary>
    ''' The name is the current time to the minute plus .LOG, in the working directory. Output mode
    ''' creates the file or empties an existing one of that name.
    ''' </summary>
    Private Sub LogFileOpen()
        mFileNr = FreeFile()

        Dim s As String = Format(Now, "yyyy_MM_dd_hh_mm") & ".LOG"
        mLogFileNr = FreeFile()
        FileOpen(mLogFileNr, s, OpenMode.Output, OpenAccess.Default, OpenShare.Default, -1)
    End Sub

    ''' <summary>
    ''' A line over 200 characters is written as its first 200 characters plus LF and CR, then the
    ''' rest as a normal line; 250 characters become 200 and 50.
    ''' </summary>
    Public Sub LogFileWrite(TXD As String)
        If TXD = "" Then Exit Sub
        If btnLog.Enabled Then Exit Sub
        If Len(TXD) > 200 Then
            Dim T1 As String = Strings.Left(TXD, 200)
            TXD = Strings.Right(TXD, Len(TXD) - Len(T1))
            T1 = T1 & vbLf & vbCr
            Print(mLogFileNr, T1)
            PrintLine(mLogFileNr, TXD)
        Else

            PrintLine(mLogFileNr, TXD)
        End If
    End Sub

    ''' <summary>
    ''' Whole seconds since midnight at the previous log tick.
    ''' </summary>
    Dim SekLetzt As Integer

    Private Sub timLogbuch_Tick(sender As Object, e As EventArgs) Handles timLogbuch.Tick
        Dim LogInfo As String = Format(Now, "") & ";"
        Dim Sek As Integer
        ' Timer restarts from zero at midnight. Whenever the rounded count does not rise, the log
        ' file is closed and a new one is opened under the current minute's name.
        Sek = CInt(DateAndTime.Timer)
        If Sek > SekLetzt Then
            SekLetzt = Sek
        Else
            LogFileClose()
            mFileNr = FreeFile()
            LogFileOpen()
        End If

        ' Fields are separated by semicolons, following the timestamp.
        Dim Info1 As String = "Status: " & lblStatus.Text & ";"
        Info1 = Info1 & "Fehler: " & lblFehlercode.Text & ";"
        Info1 = Info1 & "Temp1 " & lblTemp1.Text & ";"
        Info1 = Info1 & "Temp2 " & lblTemp2.Text & ";"

        Dim Info2 As String = "Lüfter:" & lblLuft1Ist.Text & ";"
        Info2 = Info2 & lblLuft2Ist.Text & ";"
        Info2 = Info2 & lblLuft3Ist.Text & ";"
        Info2 = Info2 & lblLuft4Ist.Text & ";"
        Info2 = Info2 & "Ventil: " & lblValvePos.Text

        LogInfo = LogInfo & Info1 & Info2


        Beep()
        LogFileWrite(LogInfo)
    End Sub

    Private Sub btnInfo_Click(sender As Object, e As EventArgs) Handles btnInfo.Click

        frmAbout.Show()
        ' The manual is opened by a relative name, so it has to be in the working directory. Where
        ' the runtime cannot open a document itself (Mono), xdg-open is asked to.
        Try : System.Diagnostics.Process.Start("Kurzanleitung.pdf") : Catch ex As System.ComponentModel.Win32Exception : System.Diagnostics.Process.Start("xdg-open", "Kurzanleitung.pdf") : End Try
    End Sub

    ''' <summary>
    ''' Same fallback as btnInfo, with the extension in upper case, which matters on a
    ''' case-sensitive file system.
    ''' </summary>
    Private Sub btnPDF_Click(sender As Object, e As EventArgs) Handles btnPDF.Click
        Try : System.Diagnostics.Process.Start("Kurzanleitung.PDF") : Catch ex As System.ComponentModel.Win32Exception : System.Diagnostics.Process.Start("xdg-open", "Kurzanleitung.PDF") : End Try
    End Sub

    Private Sub btnErrorTest_Click(sender As Object, e As EventArgs) Handles btnErrorTest.Click
        ReadError()
    End Sub
End Class
