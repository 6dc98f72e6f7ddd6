' Drives a USB GPIO board through the FTD2XX driver by sending text commands ended with CR and
' reading reply lines ended with CR or LF. USB_Open must run first: it opens the device by its
' description string, sets timeouts, purges the buffers and only then sets OpenFlg, which the send
' and receive helpers check. Most port, GPIB and tone helpers go through UsbSndGetRep, which
' drains old input, writes the command and waits in UsbGetRep for a reply stored in the shared
' gRcv. A failed or mismatched reply triggers MyConCommInit, and the command is tried again, up to
' three times in all. OutTbl mirrors the output values written, at slots chosen by GetOutTblNo,
' and errors shown through DspErrMs end the program.
Option Strict Off
Option Explicit On

Module USB_GPIO

    'DLL APIs
    '*****************************************
    Public Declare Function GetTickCount Lib "kernel32" () As Integer
    Public Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" (ByVal lpszSoundName As String, ByVal uFlags As Integer) As Integer
    Public Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short
    Public Declare Function GetKeyboardType Lib "user32" (ByVal nTypeFlag As Integer) As Integer
    Public Declare Function ExitWindowsEx Lib "user32" (ByVal uFlags As Integer, ByVal dwReserved As Integer) As Integer

    ''' <summary>
    ''' DeviceNumber is passed as the first element of a byte array by reference, so the driver
    ''' receives the address of the whole array.
    ''' </summary>
    Public Declare Function FT_OpenEx Lib "FTD2XX.DLL" (ByRef DeviceNumber As Byte, ByVal flag As Integer, ByRef InHandle As Integer) As Integer
    Public Declare Function FT_Open Lib "FTD2XX.DLL" (ByVal intDeviceNumber As Short, ByRef TargHandle As Integer) As Integer
    Public Declare Function FT_Close Lib "FTD2XX.DLL" (ByVal TargHandle As Integer) As Integer
    Public Declare Function FT_Read Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByVal lpszBuffer As String, ByVal lngBufferSize As Integer, ByRef lngBytesReturned As Integer) As Integer
    Public Declare Function FT_Write Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByVal lpszBuffer As String, ByVal lngBufferSize As Integer, ByRef BytesWritten As Integer) As Integer
    Public Declare Function FT_SetBaudRate Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByVal lngBaudRate As Integer) As Integer
    Public Declare Function FT_SetDataCharacteristics Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByVal byWordLength As Byte, ByVal byStopBits As Byte, ByVal byParity As Byte) As Integer
    Public Declare Function FT_SetFlowControl Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByVal intFlowControl As Short, ByVal byXonChar As Byte, ByVal byXoffChar As Byte) As Integer
    Public Declare Function FT_ResetDevice Lib "FTD2XX.DLL" (ByVal TargHandle As Integer) As Integer
    Public Declare Function FT_SetDtr Lib "FTD2XX.DLL" (ByVal TargHandle As Integer) As Integer
    Public Declare Function FT_ClrDtr Lib "FTD2XX.DLL" (ByVal TargHandle As Integer) As Integer
    Public Declare Function FT_SetRts Lib "FTD2XX.DLL" (ByVal TargHandle As Integer) As Integer
    Public Declare Function FT_ClrRts Lib "FTD2XX.DLL" (ByVal TargHandle As Integer) As Integer
    Public Declare Function FT_GetModemStatus Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByRef lngModemStatus As Integer) As Integer
    Public Declare Function FT_Purge Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByVal lngMask As Integer) As Integer
    Public Declare Function FT_GetStatus Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByRef lngRxBytes As Integer, ByRef lngTxBytes As Integer, ByRef lngEventsDWord As Integer) As Integer
    Public Declare Function FT_GetQueueStatus Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByRef lngRxBytes As Integer) As Integer
    Public Declare Function FT_GetEventStatus Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByRef lngEventsDWord As Integer) As Integer
    Public Declare Function FT_SetChars Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByVal byEventChar As Byte, ByVal byEventCharEnabled As Byte, ByVal byErrorChar As Byte, ByVal byErrorCharEnabled As Byte) As Integer
    Public Declare Function FT_SetTimeouts Lib "FTD2XX.DLL" (ByVal TargHandle As Integer, ByVal lngReadTimeout As Integer, ByVal lngWriteTimeout As Integer) As Integer
    Public Declare Function FT_SetBreakOn Lib "FTD2XX.DLL" (ByVal TargHandle As Integer) As Integer
    Public Declare Function FT_SetBreakOff Lib "FTD2XX.DLL" (ByVal TargHandle As Integer) As Integer
    'Program Constants
    '*****************************************
    Public Const FT_OK As Short = 0
    Public Const FT_INVALID_HANDLE As Short = 1
    Public Const FT_DEVICE_NOT_FOUND As Short = 2
    Public Const FT_DEVICE_NOT_OPENED As Short = 3
    Public Const FT_IO_ERROR As Short = 4
    Public Const FT_INSUFFICIENT_RESOURCES As Short = 5

    'Configuration Constants
    Public Const FT_BITS_8 As Short = &H8S
    Public Const FT_BITS_7 As Short = &H7S
    Public Const FT_STOP_BITS_1 As Short = 0
    Public Const FT_STOP_BITS_1_5 As Short = 1
    Public Const FT_STOP_BITS_2 As Short = 2
    Public Const FT_PARITY_NONE As Short = 0
    Public Const FT_PARITY_ODD As Short = 1
    Public Const FT_PARITY_EVEN As Short = 2
    Public Const FT_PARITY_MARK As Short = 3
    Public Const FT_PARITY_SPACE As Short = 4
    Public Const FT_FLOW_NONE As Short = &H0S
    Public Const FT_FLOW_RTS_CTS As Short = &H100S
    Public Const FT_FLOW_DTR_DSR As Short = &H200S
    Public Const FT_FLOW_XON_XOFF As Short = &H400S
    Public Const FT_PURGE_RX As Short = 1
    Public Const FT_PURGE_TX As Short = 2


    Public TargHandle As Integer
    Public strWriteBuffer As String
    ''' <summary>
    ''' Each FT_Read below is capped at Len of this value, which stays 300 because assigning "" pads
    ''' the fixed-length string with spaces.
    ''' </summary>
    Public strReadBuffer As New Microsoft.VisualBasic.Compatibility.VB6.FixedLengthString(300)

    Public BytesWritten, RxBytes, TxBytes, EventsDWord, BytesRead As Integer
    Public strLoggerBuffer As String
    ''' <summary>
    ''' flTimedout and flFatalError are reset and set by UsbGetRep and read afterwards by USB_Read
    ''' to classify the failure.
    ''' </summary>
    Public flFailed As Boolean
    Public flTimedout As Boolean
    Public flFatalError As Boolean

    Public strReadData As String
    '=========================================================================================
    '==========================USB GPIO module================================================
    '=========================================================================================
    Public OutTbl(32) As Short
    Public BlkInTbl(8) As Short
    Public OpenFlg As Boolean
    Public ExtIoF As Short
    Public VerStr As String
    Private Const Descript As String = "ADK USBGP-I/O (H8)"

    ''' <summary>
    ''' Last reply line collected by UsbGetRep, without its terminator; the parsing functions read
    ''' fixed character positions from it.
    ''' </summary>
    Public gRcv As String
    Public flg, erf As Short
    ''' <summary>
    ''' Start tick for WaitH, kept at module level and overwritten by every call.
    ''' </summary>
    Private c As Integer
    Public Sub USB_Open()
        Dim d(32) As Byte
        Dim i As Short
        flFailed = True
        ' d is zero-filled and 33 bytes long, so copying the 18 characters leaves a zero byte
        ' after them as a terminator.
        For i = 1 To Len(Descript)
            d(i - 1) = Asc(Mid(Descript, i, 1))
        Next i
        ' DspErrMs ends the application, so the Exit Sub and USB_Close calls after each error
        ' message are never reached.
        If (FT_OpenEx(d(0), 2, TargHandle) <> FT_OK) Then
            DspErrMs("USB I/O board is not found")
            Exit Sub
        End If
        ' Read timeout 1000 ms, write timeout 0.
        If (FT_SetTimeouts(TargHandle, 1000, 0) <> FT_OK) Then
            DspErrMs("SetFlowControl Failed")
            USB_Close()
            Exit Sub
        End If
        If (FT_Purge(TargHandle, FT_PURGE_RX Or FT_PURGE_TX) <> FT_OK) Then
            DspErrMs("Buff Reset Failed")
            USB_Close()
            Exit Sub
        End If
        ' Set only after every setup step succeeded, so no helper talks to a half-configured
        ' device.
        OpenFlg = True
    End Sub
    Public Sub USB_Close()
        ' Closing an unopened board does nothing, so USB_Close can be called at any time.
        If (OpenFlg = False) Then Exit Sub
        If (FT_Close(TargHandle) <> FT_OK) Then
            DspErrMs("Close Failed")
            Exit Sub
        End If
        OpenFlg = False
    End Sub


    ''' <summary>
    ''' erdf only selects whether a failure is shown; every call in this module passes 0, so write
    ''' failures there pass silently.
    ''' </summary>
    Public Sub USB_Write(ByVal WrtMes As String, ByRef erdf As Short)
        strWriteBuffer = WrtMes & vbCr
        BytesWritten = 0
        If (FT_Write(TargHandle, strWriteBuffer, Len(strWriteBuffer), BytesWritten) <> FT_OK) Then
            If (erdf <> 0) Then
                DspErrMs("Write Failed")
            End If
        End If
    End Sub
    ''' <summary>
    ''' erdf works both ways: nonzero on entry enables error messages, and on exit it is 0 for
    ''' success, 1 for timeout or 2 for a read error.
    ''' </summary>
    Public Function USB_Read(ByRef erdf As Short) As String
        flg = UsbGetRep(1000)
        If (flTimedout) Then
            If (erdf <> 0) Then Call DspErrMs("FT_Read timeout")
            USB_Read = ""
            erdf = 1
        ElseIf (flFatalError) Then
            If (erdf <> 0) Then Call DspErrMs("FT_Read error")
            USB_Read = ""
            erdf = 2
        Else
            erdf = 0
            USB_Read = gRcv
        End If
    End Function
    Public Sub AllInit()
        Dim i As Object
        USB_Write("ET", 0)
        For i = 0 To 31
            OutTbl(i) = 0
        Next i
    End Sub
    Public Sub AllOutCls()
        Dim i As Object
        USB_Write("EC", 0)
        For i = 0 To 31
            OutTbl(i) = 0
        Next i
    End Sub
    Public Sub PortOut(ByRef PT As Short, ByRef DT As Short)
        ' The data is cut to its last two hex digits; for example PT=&H21 and DT=5 send "EO2105".
        ' OutTbl is updated even if the write fails.
        USB_Write("EO" & Right("00" & Hex(PT), 2) & Right("0" & Hex(DT), 2), 0)
        OutTbl(GetOutTblNo(PT)) = DT
    End Sub
    Public Function PortQinp(ByRef PT As Short) As Short
        ' Same "EO" prefix as PortOut but without data; the value is taken from characters 4 and 5
        ' of the reply, and the exchange status is left only in flg.
        flg = UsbSndGetRep("EO" & Right("0" & Hex(PT), 2), 0)
        PortQinp = Val("&H" & Mid(gRcv, 4, 2))
    End Function
    Public Sub BitOn(ByRef PT As Short, ByRef BT As Short)
        Dim OT As Short
        ' BT selects bit 0 to 7 and becomes a single hex digit; for example PT=3 and BT=5 send
        ' "EN035" and OR 32 into OutTbl(3).
        If (BT > 7) Then Exit Sub
        USB_Write("EN" & Right("0" & Hex(PT), 2) & Hex(BT), 0)
        OT = GetOutTblNo(PT)
        OutTbl(OT) = OutTbl(OT) Or (2 ^ BT)
    End Sub
    Public Sub BitOff(ByRef PT As Short, ByRef BT As Short)
        Dim OT As Short
        If (BT > 7) Then Exit Sub
        USB_Write("EF" & Right("0" & Hex(PT), 2) & Hex(BT), 0)
        OT = GetOutTblNo(PT)
        ' Clears the same bit mask that BitOn sets, keeping the mirror in step with the board.
        OutTbl(OT) = OutTbl(OT) And Not (2 ^ BT)
    End Sub
    Public Function PortIinp(ByRef PT As Short) As Short
        flg = UsbSndGetRep("EI" & Right("0" & Hex(PT), 2), 0)
        PortIinp = Val("&H" & Mid(gRcv, 4, 2))
    End Function
    Private Sub USB_Close_ReOpen()
        ' 10 ms pauses separate closing, reopening and the next command.
        WaitH(10)
        USB_Close()
        WaitH(10)
        USB_Open()
        WaitH(10)
    End Sub
    Public Sub GetStatus()
        flg = UsbSndGetRep("FC", 0)
        ' The last two characters of the "FC" reply are read as hex into ExtIoF, and the whole "V"
        ' reply is kept as VerStr.
        ExtIoF = Val("&H" & Right(gRcv, 2))
        WaitH(10)
        flg = UsbSndGetRep("V", 0)
        VerStr = gRcv
    End Sub
    Public Sub GetIOblockData(ByRef pn As Short, ByRef dary() As Short)
        Dim er As Short
        Dim i As Short
        ' Only bits 4 and 5 survive, so the block number is 0, 16, 32 or 48 (e.g. &H35 becomes
        ' &H30, sending "FB30"); pn is ByRef, so the caller sees the masked value.
        pn = pn And 48
        er = UsbSndGetRep("FB" & Right("00" & Hex(pn), 2), 0)
        i = 0
        ' er is reused as the loop counter after the exchange status is discarded; dary needs at
        ' least 16 elements, filled from two-digit hex pairs starting at character 6.
        For er = 0 To 15
            dary(er) = Val("&H" & Mid(gRcv, 6 + i, 2))
            i = i + 2
        Next
    End Sub
    Public Function GetOutTblNo(ByRef PT As Short) As Short
        GetOutTblNo = 0
        ' Ports map as high nibble times 8 plus low nibble, e.g. &H21 gives 17; a low nibble of 8
        ' or more, or PT of 56 or more, falls back to slot 0.
        If ((PT And 15) < 8) Then
            If (PT < 56) Then
                GetOutTblNo = (PT \ 16) * 8 + (PT And 15)
            End If
        End If
    End Function
    Public Sub InitGpib()
        flg = UsbSndGetRep("GI", 0)
    End Sub
    Public Sub SendGpib(ByRef adr As Short, ByRef snd As String)
        ' The address becomes two hex digits followed by the text to send, as one command.
        flg = UsbSndGetRep("GS" & Right("0" & Hex(adr), 2) & snd, 0)
    End Sub
    Public Function GetGpib(ByRef adr As Short) As String
        flg = UsbSndGetRep("GR" & Right("0" & Hex(adr), 2), 0)
        ' Returns the raw reply line, including any echoed prefix.
        GetGpib = gRcv
    End Function
    Public Function GetValGpib(ByRef adr As Short) As Double
        Dim i As Short
        Dim rcv As String
        Dim j As Short
        Dim u As Boolean

        For j = 0 To 1
            flg = UsbSndGetRep("GR" & Right("0" & Hex(adr), 2), 0)
            ' A "GR:" prefix is removed by skipping three characters before the value is parsed.
            If (InStr(gRcv, "GR:") <> 0) Then
                rcv = Mid(gRcv, 4)
            Else
                rcv = gRcv
            End If
            i = Len(rcv)

            flg = -1

            ' Only replies longer than four characters count as values; a doubled sign such as
            ' "++1.5" is reduced to "+1.5" before Val.
            If (i > 4) Then
                u = (Left(rcv, 2) = "++" Or Left(rcv, 2) = "--")
                If (u = True) Then
                    rcv = Mid(rcv, 2)
                End If

                GetValGpib = Val(rcv)
                flg = 0
                Exit For
            Else
                ' A short reply leads to a second read; the loop ends early only if code run
                ' during DoEvents sets flg to 0.
                flg = -1
                Application.DoEvents()
                If (flg = 0) Then
                    Exit For
                End If
            End If
        Next j

        u = (flg <> 0)
        ' A sentinel value is returned when neither read produced a usable number.
        If (u = True) Then GetValGpib = -9.999E-99
    End Function
    Public Sub SetDTMF(ByRef cod As Short)
        flg = UsbSndGetRep("KD" & Right("0" & Hex(cod), 2), 0)
    End Sub
    Public Sub SetFreq(ByRef frq As Integer)
        ' The frequency is sent as four hex digits, e.g. 1000 becomes "KF03E8"; higher values keep
        ' only their low four digits.
        flg = UsbSndGetRep("KF" & Right("000" & Hex(frq), 4), 0)
    End Sub
    Public Sub SetLevel(ByRef lv0 As Short, ByRef lv1 As Short)
        Dim s As String
        Dim lv(2)
        Dim i As Short
        lv(0) = lv0
        lv(1) = lv1
        ' Levels are treated as zero or negative: positive values become 0 and the magnitude is
        ' capped, so -10 and -70 send "KL0A40".
        For i = 0 To 1
            If (lv(i) > 0) Then lv(i) = 0
            lv(i) = Math.Abs(lv(i))
            If (lv(i) > 63) Then lv(i) = 64
        Next
        s = "KL" & Right("0" & Hex(lv(0)), 2) & Right("0" & Hex(lv(1)), 2)
        flg = UsbSndGetRep(s, 0)
    End Sub
    ''' <summary>
    ''' Clears pending input, up to the 300-character read buffer, and sends Cm without waiting
    ''' for a reply.
    ''' </summary>
    Public Sub SndCommand(ByVal Cm As String)
        ' Does nothing when the board is not open, without any message.
        If (OpenFlg = False) Then Exit Sub
        flg = FT_GetQueueStatus(TargHandle, RxBytes)
        If (RxBytes <> 0) Then
            flg = FT_Read(TargHandle, strReadBuffer.Value, Math.Min(RxBytes, Len(strReadBuffer.Value)), BytesRead)
        End If
        strReadBuffer.Value = ""
        USB_Write(Cm, 0)
    End Sub
    Public Function GetDpItems(ByRef dpnum As Short, ByRef DpRate As Single, ByRef pps As Single) As Short
        Dim g, h As Single
        Dim n As Short
        Dim er As Short
        ' Waits up to 5000 ms for a reply that was not requested here, so the board must already
        ' be sending it.
        er = UsbGetRep(5000)
        If (er = 0) Then
            ' The trailing "&" makes Val read the four hex digits as a Long, so values above
            ' &H7FFF stay positive.
            n = Val(Mid(gRcv, 4, 1)) : dpnum = Val("&H" & Mid(gRcv, 5, 1)) : g = Val("&H" & Mid(gRcv, 6, 4) & "&") : h = Val("&H" & Mid(gRcv, 10, 4) & "&")
            If dpnum = 1 Or dpnum = 0 Then
                DpRate = 0 : pps = 0
            Else
                ' g is spread over dpnum-1 gaps and h over dpnum parts; e.g. dpnum=3, g=100 and
                ' h=150 give 50 and 50, so DpRate=50 and pps=100. The 0 and 1 cases are handled
                ' above, avoiding division by zero.
                g = g / (dpnum - 1)
                h = h / dpnum
                DpRate = h / (g + h) * 100
                pps = 10000 / (g + h)
            End If
        Else
            ' 9 tells the caller that no reply arrived in time.
            n = 9 : DpRate = 0 : pps = 0
        End If
        GetDpItems = n
    End Function

    Public Function GetPulseWidth(ByRef pulwid As Single) As Short
        Dim er As Short
        Dim n As Short

        ' Waits up to 10000 ms; the count comes from character 4 and the width from four hex
        ' digits at 5 to 8.
        er = UsbGetRep(10000)
        If (er = 0) Then
            n = Val(Mid(gRcv, 4, 1)) : pulwid = Val("&H" & Mid(gRcv, 5, 4) & "&")
        Else
            n = 9 : pulwid = 0
        End If
        GetPulseWidth = n
    End Function

    Public Function UsbSndGetRep(ByVal Cm As String, ByVal tout As Short) As Short
        Dim er, n As Short
        If (OpenFlg = False) Then UsbSndGetRep = -1 : Exit Function
        ' A nonzero tout is appended as two hex digits and also lengthens the wait: tout=5 sends
        ' Cm & "05" and waits 1250 ms, while tout=0 waits 1200 ms.
        If (tout <> 0) Then
            Cm = Cm & Right("0" & Hex(tout), 2)
        End If
        tout = tout * 10 + 1200
        For n = 0 To 2
            ' Drops stale input first, up to the read buffer's 300 characters, so the next reply
            ' belongs to this command.
            flg = FT_GetQueueStatus(TargHandle, RxBytes)
            If (RxBytes <> 0) Then
                flg = FT_Read(TargHandle, strReadBuffer.Value, Math.Min(RxBytes, Len(strReadBuffer.Value)), BytesRead)
            End If
            USB_Write(Cm, 0)
            er = UsbGetRep(tout)
            ' A reply counts only if its first character matches the command's, so an answer left
            ' over from another command is rejected and the link is reset before the retry.
            If (er <> 0) Or Left(Cm, 1) <> Left(gRcv, 1) Then
                MyConCommInit()
                er = -1
            End If
            If er = 0 Then Exit For
            Application.DoEvents()
        Next n
        ' 0 on success, -1 after three failed attempts or when the board is not open.
        UsbSndGetRep = er
    End Function

    ''' <summary>
    ''' Polls until a CR or LF arrives or wt_tim ms pass. Returns 0 with the line in gRcv, or -1 on
    ''' timeout, a read error or when the board is not open. Characters after the terminator in the
    ''' same read are dropped.
    ''' </summary>
    Public Function UsbGetRep(ByVal wt_tim As Short) As Short
        Dim n, er As Short
        Dim wtimeout As Integer
        Dim rcvc As String
        Dim i As Object
        If OpenFlg = False Then UsbGetRep = -1 : Exit Function
        flTimedout = False
        flFatalError = False
        n = -1
        ' The whole wait is measured from here, across all passes.
        wtimeout = GetTickCount()
        Do
            er = FT_GetQueueStatus(TargHandle, RxBytes)
            ' Cleared on each outer pass, so only characters gathered since the queue last ran
            ' empty form the line.
            gRcv = ""
            strReadBuffer.Value = ""
            Do While RxBytes <> 0
                er = FT_Read(TargHandle, strReadBuffer.Value, Math.Min(RxBytes, Len(strReadBuffer.Value)), BytesRead)
                ' FT_IO_ERROR is accepted like FT_OK, so the bytes read are still used.
                If er = FT_OK Or er = FT_IO_ERROR Then
                    If BytesRead > 0 Then
                        For i = 1 To BytesRead
                            rcvc = Mid(strReadBuffer.Value, i, 1)
                            If Not (rcvc = vbCr Or rcvc = vbLf) Then
                                If (rcvc <> "") Then
                                    ' Control characters other than CR and LF are dropped from the
                                    ' line.
                                    If (Asc(rcvc) >= &H20S) Or _
                                    (Asc(rcvc) < 0) Then gRcv = gRcv & rcvc
                                End If
                            Else
                                n = 0
                                Exit For
                            End If
                        Next
                        If n = 0 Then
                            Exit Function
                        End If
                    End If
                Else
                    flFatalError = True
                    Exit Do
                End If
                If n = 0 Then Exit Do
                ' The 50 ms pause lets the rest of a reply arrive before the queue is checked
                ' again.
                Call WaitH(50)
                er = FT_GetQueueStatus(TargHandle, RxBytes)
            Loop
            If n = 0 Then Exit Do
            ' Checked once per outer pass; while the queue is empty the loop polls without
            ' pausing.
            If (GetTickCount() - wtimeout) >= wt_tim Then flTimedout = True
        Loop While (flTimedout = False And flFatalError = False)
        UsbGetRep = n
    End Function

    ''' <summary>
    ''' Sends "Z", waits 100 ms, then throws away whatever came back, up to the 300-character read
    ''' buffer.
    ''' </summary>
    Public Sub MyConCommInit()
        Dim er As Short

        Dim c_tik As Integer

        Application.DoEvents()
        USB_Write("Z", 0)
        c_tik = GetTickCount()
        ' Busy-waits on the tick count for 100 ms so the board can answer "Z" before its output is
        ' drained.
        Do
        Loop While (c_tik + 100) > GetTickCount()

        er = FT_GetQueueStatus(TargHandle, RxBytes)
        If (RxBytes <> 0) Then
            er = FT_Read(TargHandle, strReadBuffer.Value, Math.Min(RxBytes, Len(strReadBuffer.Value)), BytesRead)
        End If
        strReadBuffer.Value = ""
    End Sub
    Public Sub WaitH(ByRef tw As Short)

        c = GetTickCount()
        ' Blocks the calling thread for tw ms; window messages are not processed meanwhile.
        Do Until (GetTickCount() - c >= tw)
        Loop

    End Sub
    Public Sub DspErrMs(ByRef mess As String)
        ' End terminates the application after the message box closes, so code after any call to
        ' this routine does not run.
        MsgBox(mess)
        End
    End Sub
End Module
