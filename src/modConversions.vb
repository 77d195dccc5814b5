' Helpers that turn integers into fixed-width hex fields for the Modbus frames. They also turn hex
' and binary text back into numbers or bit strings, convert epoch seconds to dates and back, and
' split CR LF or semicolon separated text. Most work on strings through Hex, Val with an &H
' prefix, Mid, Left and Right. UnixSeconds also writes into frmStart.lblHexSec.
Imports System.Math

Module modConversions

    ''' <summary>
    ''' Keeps the lowest two hex digits: 40 gives "28" and 256 gives "00".
    ''' </summary>
    Public Function DezToByte2(Zahl As Integer) As String
        Dim Res As String = "0" & Hex(Zahl)
        Return Right(Res, 2)
    End Function

    ''' <summary>
    ''' For example, 300 gives "012C". Above 65535 only the low 16 bits remain.
    ''' </summary>
    Public Function DezToByte4(Zahl As Integer) As String
        If Zahl > 0 Then
            Dim Res As String = "000" & Hex(Zahl)
            Return Right(Res, 4)
        Else
            Return "0000"
        End If
    End Function

    Public Function DezLongToByte8(Zahl As Long) As String
        ' Returns eight hex digits, e.g. 1600000000 Unix seconds give "5F5E1000".
        If Zahl > 0 Then
            Dim Res As String = "0000000" & Hex(Zahl)
            Return Right(Res, 8)
        Else
            Return "00000000"
        End If
    End Function

    ''' <summary>
    ''' Adds the seconds to midnight of the epoch day with no time-zone shift. On failure it shows a
    ''' message and returns 0.
    ''' </summary>
    Public Function VB_CTime(dblSec As Double)
        Dim datStart As Object
        Dim datWert As Object = 0

        Try
            datStart = DateSerial(1970, 1, 1)
            datWert = DateAdd("s", dblSec, datStart)
        Catch ex As Exception
            MsgBox("Error CTime " & ex.Message)
        End Try

        Return (datWert)
    End Function

    ''' <summary>
    ''' As a side effect, writes the hex count to frmStart.lblHexSec for btnTimeSet.
    ''' </summary>
    Public Function UnixSeconds(datDatum As DateTime) As Long
        UnixSeconds = DateDiff("s", DateSerial(1970, 1, 1), datDatum)
        frmStart.lblHexSec.Text = Hex(UnixSeconds)
        Return UnixSeconds
    End Function

    ''' <summary>
    ''' The first character is the most significant: "101" gives 4 + 0 + 1 = 5.
    ''' </summary>
    Public Function BinToDez(ByVal Ein As String)
        Dim Wert As Single = 0
        Dim iL As Integer

        iL = Len(Ein)

        For n = iL To 1 Step -1
            Wert = Wert + Val(Mid(Ein, Len(Ein) + 1 - n, 1)) * 2 ^ (n - 1)
        Next n

        Return (Wert)
    End Function

    ''' <summary>
    ''' Each four-digit hex word becomes a decimal, with Str's leading space, followed by ";". For
    ''' example, "000A0100" gives " 10; 256;".
    ''' </summary>
    Public Function HexToCsv(ein As String) As String
            Dim Ldw As String
            Dim sWert As String = ""
            Dim lWert As Long

            HexToCsv = ""

            If Len(ein) / 4 <> Int(Len(ein) / 4) Then sWert = "Bytelänge falsch"

            For i = 1 To Len(ein) / 4
                Ldw = Mid(ein, 4 * i - 3, 4)
                lWert = Val("&H" & Ldw)
                HexToCsv = HexToCsv & Str(lWert) & ";"
            Next

    End Function

    ''' <summary>
    ''' Left-pads to exactly 16 digits: "2C" gives "0000000000101100". Wider values keep their low
    ''' 16 bits.
    ''' </summary>
    Public Function HexToBin(ByVal Wort As String) As String
        Dim Ein As String = ""
        Dim Aus As String
        Dim Res As String

        Aus = Convert.ToString(Convert.ToInt32(Wort, 16), 2)
        Ein = "0000000000000000" & Aus
        Res = Right(Ein, 16)
        Return Res

    End Function

    Public Function IntToBin(iZahl As Integer) As String
        Dim Res As String = Convert.ToString(iZahl, 2)
        Return Res
    End Function

    ''' <summary>
    ''' Subtracts each power of two from 128 down that fits: 5 gives "00000101". Negatives give all
    ''' zeros and values above 255 give all ones.
    ''' </summary>
    Public Function DezToBin(ByVal Wort As Integer) As String
        Dim Ein As String = ""
        Dim Dez As Integer = Wort
        Dim Res As String

        Res = ""

        For k = 7 To 0 Step -1

            If Dez - 2 ^ k < 0 Then
                Res = Res & "0"
            Else
                Res = Res & "1"
                Dez = Dez - CInt(2 ^ k)
            End If
        Next k
        DezToBin = Res
    End Function

    ''' <summary>
    ''' "-1" gives 65535.
    ''' </summary>
    Public Function DezAusHexWert(Zahl As String) As Long
        If Val(Zahl) < 0 Then
            Return 65536 + Val(Zahl)
        Else
            Return Val(Zahl)
        End If
    End Function

    Public Sub StringToHex(Les As String)
        'Auftrennen in 5er gruppen ...<....>
        Dim CharHex As String
        For i = 1 To Len(Les)
            If Mid(Les, i, 1) = "<" Then
                Mid(Les, i, 1) = " "
            End If
        Next
        Do
            If InStr(Les, ">") <> 0 Then
                Dim t As String = Left(Les, InStr(Les, ">"))
                Les = Right(Les, Len(Les) - Len(t))
            Else
                Exit Do
            End If
        Loop Until Len(Les) <= 0

    End Sub

    ''' <summary>
    ''' Each pair of hex digits becomes one character: "4142" gives "AB".
    ''' </summary>
    Public Function StringToChr(Les As String) As String
        Dim CharHex As String
        Dim StringChr As String
        Dim i, j As Integer

        StringChr = ""
        If Len(Les) > 0 Then

            For i = 1 To Len(Les) Step 2
                CharHex = Mid(Les, i, 2)
                StringChr = StringChr & Chr("&H" & CharHex)
            Next i
            j = i
            Return StringChr
        Else
            Return ("")
        End If
    End Function

    ''' <summary>
    ''' Returns 1 if every character is 0 to 9, otherwise 0. An empty string gives 1.
    ''' </summary>
    Public Function Dezfilter(Eingabe As String)
        Dim Z As String
        Dezfilter = 0

        For i As Integer = 1 To Len(Eingabe)
            Z = Mid(Eingabe, i, 1)
            If Asc(Z) < 48 Or Asc(Z) > 57 Then Exit Function
        Next
        Dezfilter = 1
    End Function

    ''' <summary>
    ''' Returns the trimmed first line and removes it, with its CR LF, from the ByRef argument. "ab"
    ''' CR LF "cd" returns "ab" and leaves "cd"; the next call returns "cd". An empty input returns
    ''' "0".
    ''' </summary>
    Private Function TrennCR(ByRef Eingang) As String
        TrennCR = 0
        Dim Pos As Integer
        Dim Len1 As Integer
        Try
            If Eingang = "" Then Exit Function
            ' The last line may end without a line break.
            If InStr(Eingang, vbCrLf) = 0 Then Eingang = Eingang & vbCrLf
            Pos = InStr(Eingang, vbCrLf)
            Len1 = Len(Eingang)
            If Len1 = 1 Then
                Eingang = ""
                TrennCR = ""
                Exit Function
            End If

            If Pos = 1 Then
                TrennCR = ""
            Else
                TrennCR = Left(Eingang, Pos - 1)
                TrennCR = Trim(TrennCR)
            End If
            Eingang = Right(Eingang, Len1 - Pos - 1)
        Catch ex As Exception
            MsgBox("Error Zeilenende:" & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' "12; 34" returns "12" and leaves " 34". An empty input returns "0", and ";" alone returns
    ''' "".
    ''' </summary>
    Public Function TrennSemi(ByRef Eingang As String) As String
        TrennSemi = ""
        Try
            TrennSemi = 0
            If Eingang = "" Then Exit Function
            ' The last field may end without ";".
            If InStr(Eingang, ";") = 0 Then Eingang = Eingang & ";"

            Dim Pos As Integer = InStr(Eingang, ";")
            Dim Len1 As Integer = Len(Eingang)
            If Len1 = 1 Then
                Eingang = ""
                TrennSemi = ""
                Exit Function
            End If
            If Pos = 1 Then
                TrennSemi = ""
            Else
                TrennSemi = Left(Eingang, Pos - 1)
                TrennSemi = Trim(TrennSemi)
            End If
            Eingang = Right(Eingang, Len1 - Pos)
        Catch ex As Exception
            MsgBox("Error Trennsemi " & ex.Message)
        End Try
    End Function

    Public Function ClearSpace(Text As String) As String
        Return Replace(Text, " ", "", 1, -1)
    End Function

    ''' <summary>
    ''' Hex millivolts become volts with at most two decimals, in the current culture's format:
    ''' "0CE4" is 3300, which gives 3.3.
    ''' </summary>
    Public Function Calc_mV(X As String) As String
        Dim tmpX As String = "&H" & X
        Dim mV As Single = Val(tmpX) / 1000
        Return Format(mV, "0.##")
    End Function

    ''' <summary>
    ''' Stelle 1 is the lowest bit. Wert 1 sets the bit and any other value clears it: 5 with Stelle
    ''' 2 and Wert 1 gives 7. Bad arguments only show a message.
    ''' </summary>
    Public Function SetBitInByte(Ein As Byte, Stelle As Integer, Wert As Byte) As Byte
        SetBitInByte = 0
        If Stelle < 1 Then MsgBox("Stelle muss 1 ... 8 sein")
        If Wert <> 0 And Wert <> 1 Then MsgBox("Wert darf nur  0 oder 1 sein")
        If Wert = 1 Then
            Dim mask As Integer = 2 ^ (Stelle - 1)
            SetBitInByte = Ein Or mask
        Else
            'd.h. mask and Eingang
            Dim mask As Integer = 2 ^ (Stelle - 1)
            Dim inv As Integer = 255 - mask
            SetBitInByte = Ein And inv
        End If
    End Function

End Module
