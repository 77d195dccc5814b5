Module modModbusCommon
    Public Const gVersion As String = "Version: 2.1.1.5"

    Dim ex
    Public CancelSend As Integer

    Public Const PARACOUNT As Integer = 20 ' 10 Bereiche, Lese/Sies und Sollwerte


    ' MB_READ_MEMORY = '01' Lesen Coils 0x (read discrete output bits)
    ' MB_READ_MEMORY = '02' Lesen Inputs 1x (read discrete input bits)
    ' MB_READ_MEMBORY = '03' Lesen Registers 4x (read multiple registers)

    Public Function MB_Check(Data As String) As Integer
        Dim Timeout As Long
        Dim StartTime As Date
        Dim Temp As String
        Dim Sum As String

        MB_Check = 0

        ' CRC zu Chaine addieren und senden
        Sum = CalcCRC(Data)
        Temp = Data + Sum
        MB_BytesSend(Temp)

        StartTime = Now ' Zeit des Timeouts starten
        Do
            ' Waits until one full second has passed; returns 1 when any bytes arrived, 0 on
            ' timeout. The reply content is not checked here.
            Timeout = DateDiff(DateInterval.Second, StartTime, Now) ' vergangene Zeit ermitteln
            If frmStart.Comm1.BytesToRead > 0 Then
                frmStart.ReceiveBytes()
                MB_Check = MB_Check + 1
                Exit Do
            End If
        Loop Until Timeout >= 1
    End Function ' Check

    Sub MB_BytesSend(Data As String)
        Dim ByteOut() As Byte
        Dim HexNumber As String
        Dim l As Integer
        Dim i As Integer

        l = Len(Data) / 2
        ReDim ByteOut(l - 1)
        Try
            ' Stale bytes are discarded so an old reply is not read as the answer to this frame.
            frmStart.Comm1.DiscardInBuffer()
            frmStart.Comm1.DiscardOutBuffer()
            For i = 1 To l
                HexNumber = "&H" & Mid(Data, 2 * i - 1, 2) ' Für jedes Byte Hexzahl festleben
                ByteOut(i - 1) = Val(HexNumber) ' in Byte umrechnen
            Next

            frmStart.txtTermSend.Text += Data + vbCrLf
            frmStart.Comm1.Write(ByteOut, 0, l)
        Catch ex As Exception
            MsgBox("Error MB_BytesSend: " + ex.Message)
        End Try

    End Sub

    Public Function MB_DataRec(ByRef Fehl As Integer, anzahl As Integer) As String
        Dim x As Long
        Dim Data As String

        Dim CRCRek As String

        Try
            Fehl = 1
            anzahl = 0
            MB_DataRec = ""
            frmStart.ReceiveBytes()

            If frmStart.lblReceive_Direct.Text.Length > 0 Then
                MB_DataRec = frmStart.lblReceive_Direct.Text
                Fehl = 0
            Else
                MsgBox("Keine Antwort ...", 0, "Anfrageantwort")
                Exit Function
            End If

            ' The last four hex digits are the received CRC; only the digits before them go into
            ' the check.
            Data = Right(MB_DataRec, 4) 'hinteren Teil -CRC- abspalten
            x = Len(MB_DataRec) - 4

            Dim receiveChain(x / 2) As Byte

            For i As Double = 0 To x / 2 - 1
                receiveChain(i) = ("&H" & Mid(MB_DataRec, 2 * i + 1, 2)) 'nochmal die CRC überprüfen
            Next
            CRCRek = CRC(receiveChain, x / 2)

            ' Both sides are hex text in low-byte-first order, so a plain string compare works.
            If Data <> CRCRek Then
                Fehl = 2
            End If
        Catch ex As Exception
            MB_DataRec = ""
            MsgBox("Error MB_DataRec: " & ex.Message)
        End Try
    End Function

    Sub MB_DataSelect(Data, ByRef Adr, ByRef Stat, ByRef channel, ByRef AD1, ByRef AD2, ByRef AD3, ByRef CRC)
        Adr = Microsoft.VisualBasic.Left(Data, 2)
        Stat = Mid(Data, 3, 2)
        ' Two-byte fields arrive low byte first and are reordered here, e.g. "3412" gives "1234".
        channel = Mid(Data, 7, 2) & Mid(Data, 5, 2)
        AD1 = Mid(Data, 11, 2) & Mid(Data, 9, 2)
        AD2 = Mid(Data, 15, 2) & Mid(Data, 13, 2)
        AD3 = Mid(Data, 19, 2) & Mid(Data, 17, 2)
        CRC = Mid(Data, 21, 4)
    End Sub

    Function CRC(ByVal buf() As Byte, ByVal BufLen As Integer) As Object

        ' Buffer enthält die auszuwertenden bytes
        ' BufLen gibt die anzahl Zeichen im Buffer an
        Dim CheckSum As Long
        Dim Temp As Integer
        Dim n, x As Integer


        Try

            ' Modbus CRC-16: start at FFFF and use the reflected polynomial A001.
            CheckSum = &HFFFF

            For n = 0 To BufLen - 1 'Für Bytezahl im Paket
                ' Übernimmt das Byte 1 in den Schleifendurchgängen als XOR-Operation direkt mit der laufenden 
                CheckSum = CheckSum Xor buf(n) 'CRC-Summe! 
                ' Geht die 8 Bit des Bytes durch 
                For x = 0 To 7
                    ' The low bit is saved before the shift, because it decides whether A001 is
                    ' XORed in.
                    Temp = CheckSum And &H1S 'CRC-Summe verUNDen mit 1 bit
                    'unterstes Bit löschen, durch 2 dividieren (geshiftet) und maskieren
                    CheckSum = ((CheckSum And &HFFFE) / 2) And &H7FFF
                    'wenn temp rausgeshiftetes Bit =1 dann (checksum) mit 0A001 (1101000000000001)
                    If Temp > 0 Then CheckSum = CheckSum Xor &HA001 '...und verXORen
                Next
            Next

            CRC = Right(Hex(CheckSum), 4) 'in Hex umrechnen und vorn mit 0 auff. (*** "CheckSum=1" gibt "01" ***)
            ' Pads to four digits: a checksum of 1 gives "0001".
            CRC = Right("00" + CRC, 4)
            ' Swaps the bytes: 1234 becomes "3412".
            CRC = Right(CRC, 2) + Left(CRC, 2)

        Catch ex As Exception
            CRC = ""
            MsgBox("Error CRC: " & ex.Message)
        End Try
    End Function

    Function CalcCRC(Data As String) As String
        ' Data: Byte-Kette für die CRC auszurechnen ist
        Dim Buf() As Byte
        Dim l As Integer ' Länge der Byte-Kette
        Dim i As Double
        Dim ByteChar As String
        Dim Sum As String


        l = Len(Data)
        ReDim Buf(l / 2)

        For i = 0 To l / 2 - 1
            ByteChar = "&H" & Mid(Data, 2 * i + 1, 2)  ' hex zu char konvertieren
            Buf(i) = ByteChar ' Char zu Byte übernehm
        Next

        ' Only the first l/2 bytes go into the CRC; the extra array slot is ignored.
        Sum = CRC(Buf, l / 2)
        CalcCRC = Sum

    End Function

    Public Sub MB_SchreibLes(MBString)
        Dim iErrCode As Integer
        Dim str As String

        iErrCode = 0
        str = "" ' große Datenkette, getrennt durch ";"
        ' Cleared first so MB_DataRec sees only the reply to this request.
        frmStart.lblReceive_Direct.Text = ""

        Call MB_WriteRTU(MBString)
        str = MB_DataRec(iErrCode, 0)

    End Sub

    Public Sub MB_WriteRTU(Kette As String)
        Dim CRC As String

        ' Test, ob gerade Anzahl Zeichen
        If Len(Kette) / 2 <> Int(Len(Kette) / 2) Then
            MsgBox("Ungerade Anzahl Zeichen! Abbruch!", vbExclamation)
            Exit Sub
        End If

        ' --- Prüfziffer berechnen und anfügen
        CRC = modModbusCommon.CalcCRC(Kette)
        ' The CRC comes back with its low byte first, which is the order Modbus RTU puts on the
        ' line.
        Kette = Kette + CRC

        ' Kette als Bytes aussenden
        Call MB_BytesSend(Kette)

    End Sub


End Module
