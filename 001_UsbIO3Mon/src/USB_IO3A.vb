'=========== MCHPUSB DLL Function Prototypes =================

Module USB_IO3A

    Private Declare Function MPUSBGetDLLVersion Lib "mpusbapi_vb.dll" Alias "MPUSBGetDLLVersion" () As Integer
    Private Declare Function MPUSBGetDeviceCount Lib "mpusbapi_vb.dll" Alias "MPUSBGetDeviceCount" (ByVal pVID_PID As String) As Integer
    Private Declare Function MPUSBOpen Lib "mpusbapi_vb.dll" Alias "MPUSBOpen" (ByVal instance As Integer, ByVal pVID_PID As String, ByVal pEP As String, ByVal dwDir As Integer, ByVal dwReserved As Integer) As Integer
    Private Declare Function MPUSBClose Lib "mpusbapi_vb.dll" Alias "MPUSBClose" (ByVal handle As Integer) As Integer
    Private Declare Function MPUSBRead Lib "mpusbapi_vb.dll" Alias "MPUSBRead" (ByVal handle As Integer, ByVal pData As IntPtr, ByVal dwLen As Integer, ByRef pLength As Integer, ByVal dwMilliseconds As Integer) As Integer
    Private Declare Function MPUSBWrite Lib "mpusbapi_vb.dll" Alias "MPUSBWrite" (ByVal handle As Integer, ByVal pData As IntPtr, ByVal dwLen As Integer, ByRef pLength As Integer, ByVal dwMilliseconds As Integer) As Integer
    Private Declare Function MPUSBReadInt Lib "mpusbapi_vb.dll" Alias "MPUSBReadInt" (ByVal handle As Integer, ByVal pData As Integer, ByVal dwLen As Integer, ByRef pLength As Integer, ByVal dwMilliseconds As Integer) As Integer
    Private Declare Function GetLastError Lib "kernel32" Alias "GetLastError" () As Integer

    Private Declare Function timeGetTime Lib "winmm.dll" Alias "timeGetTime" () As Integer


    Const INVALID_HANDLE_VALUE As Short = -1
    Const ERROR_INVALID_HANDLE As Short = 6
    Const vid_pid = "vid_0b2d&pid_0053"
    Const out_pipe = "\MCHP_EP1"
    Const in_pipe = "\MCHP_EP1"
    Const MPUSB_FAIL As Short = 0
    Const MPUSB_SUCCESS As Short = 1
    Const MP_WRITE As Short = 0
    Const MP_READ As Short = 1

    Private myInPipe As Integer
    Private myOutPipe As Integer

    ''' <summary>
    ''' Send_Buf and Rec_Buf are both declared with BUF_SIZE - 1 as the upper bound, so each holds
    ''' 65 bytes, indexed 0 to 64.
    ''' </summary>
    Private Const BUF_SIZE As Short = 65   ' 63+2
    Private Send_Buf(BUF_SIZE - 1) As Byte
    Private Rec_Buf(BUF_SIZE - 1) As Byte
    Private LenRcv As Integer

    ''' <summary>
    ''' Holds the last value written to each output port, indexed through GetOutTblNo. PortOut_A,
    ''' BitOn_A and BitOff_A update it only after the device command has gone through.
    ''' </summary>
    Public OutTblA(32) As Short
    Public BlkInTblA(8) As Short
    Public ExtIoFA As Short

    Private TST As String
    ''' <summary>
    ''' Set by OpenMPUSBDevice and USB_Open_A, and cleared by both close routines. UsbSndGetRep
    ''' refuses to send any command while it is False.
    ''' </summary>
    Public OpenFlagA As Boolean              'True: Open 'False:Close
    ''' <summary>
    ''' False while a command or reply exchange is in progress, and True once the reply has been
    ''' read or has failed.
    ''' </summary>
    Private IomFlg As Boolean          ' True : completion
    Private UerrN As Integer                 'Not response to USB command
    Private UerrR As Integer                 'OK but retry over

    Private WaitStart As Integer

    Public VerStrA As String
    ''' <summary>
    ''' Holds the last reply string read by GetStrUSB or USB_Read. The public command routines parse
    ''' their results out of it at fixed character positions.
    ''' </summary>
    Public gRcvA As String
    Public flgA As Short
    ''' <summary>
    ''' Only OpenMPUSBDevice, PutStrUSB, GetStrUSB and USB_Read set it. UsbGetRep passes its value
    ''' on as the reply status.
    ''' </summary>
    Public erfA As Short             ' Error code : 0 = Normal, Others = Abnormal

    Private Sub OpenMPUSBDevice()
        Dim idx As Integer
        OpenFlagA = False

        ' erfA is set to 1 before the open attempt and becomes 0 only when both pipes open, so any
        ' early exit leaves it marking failure.
        idx = MPUSBGetDeviceCount(vid_pid)
        erfA = 1
        If (idx > 0) Then

            idx = 0
            ' Tries device instances 0 to 255 in turn until the write pipe opens. If none opens,
            ' idx ends at 256 and the read-pipe open below is still attempted with that index.
            Do
                myOutPipe = MPUSBOpen(idx, vid_pid, out_pipe, MP_WRITE, 0)
                If (myOutPipe <> INVALID_HANDLE_VALUE) Then Exit Do
                idx = idx + 1
                If idx > 255 Then Exit Do
            Loop
            ' The read pipe is opened on the same instance index that gave the working write pipe.
            myInPipe = MPUSBOpen(idx, vid_pid, in_pipe, MP_READ, 0)
            If ((myOutPipe = INVALID_HANDLE_VALUE) Or (myInPipe = INVALID_HANDLE_VALUE)) Then
                MsgBox(Str(myOutPipe) + " " + Str(myInPipe) + " When open pipes, error occurs")
                ' On a partial open, the write pipe is closed and both handles are reset. This
                ' leaves the module in the same closed state that CloseMPUSBDevice produces.
                If (myOutPipe <> INVALID_HANDLE_VALUE) Then MPUSBClose(myOutPipe)
                myOutPipe = INVALID_HANDLE_VALUE
                myInPipe = INVALID_HANDLE_VALUE
                Exit Sub
            Else
                erfA = 0
                OpenFlagA = True
            End If
        Else
            MsgBox("Peripheral device is not connected")
        End If

    End Sub

    Private Sub CloseMPUSBDevice()

        ' Each handle is closed only if it is valid and is then reset to INVALID_HANDLE_VALUE, so
        ' calling this twice closes nothing twice.
        If (myOutPipe <> INVALID_HANDLE_VALUE) Then
            MPUSBClose(myOutPipe)
            myOutPipe = INVALID_HANDLE_VALUE
        End If
        If (myInPipe <> INVALID_HANDLE_VALUE) Then
            MPUSBClose(myInPipe)
            myInPipe = INVALID_HANDLE_VALUE
        End If
        OpenFlagA = False
    End Sub

    Private Function Send_Receive(ByRef SendData() As Byte, ByRef SendLength As Integer, ByRef ReceiveData() As Byte, _
                                    ByRef ReceiveLength As Integer, ByVal SendDelay As Integer, ByVal ReceiveDelay As Integer) As Integer
        Dim SendAddr, ReceiveAddr As IntPtr
        Dim tmpLength, RcvTmp As Integer
        Dim SendHandle, ReceiveHandle As System.Runtime.InteropServices.GCHandle


        ' Both arrays are pinned so the DLL gets fixed addresses for the whole call. Every exit
        ' path must free both handles.
        SendHandle = System.Runtime.InteropServices.GCHandle.Alloc(SendData, System.Runtime.InteropServices.GCHandleType.Pinned)
        SendAddr = SendHandle.AddrOfPinnedObject

        ReceiveHandle = System.Runtime.InteropServices.GCHandle.Alloc(ReceiveData, System.Runtime.InteropServices.GCHandleType.Pinned)
        ReceiveAddr = ReceiveHandle.AddrOfPinnedObject
        ' RcvTmp keeps the expected reply length, because ReceiveLength is ByRef and MPUSBRead
        ' overwrites it with the byte count it actually read.
        RcvTmp = ReceiveLength
        If ((myOutPipe <> INVALID_HANDLE_VALUE) And (myInPipe <> INVALID_HANDLE_VALUE)) Then

            If MPUSBWrite(myOutPipe, SendAddr, SendLength, tmpLength, SendDelay) = MPUSB_SUCCESS Then

                UsbIO3A_Main.Sleep(1)
                ' Reads up to 65 bytes whatever length the caller expects. The result is
                ' MPUSB_SUCCESS (1) on an exact length match and 2 on a short reply, while a
                ' longer reply falls through to MPUSB_FAIL.
                If MPUSBRead(myInPipe, ReceiveAddr, 65, ReceiveLength, ReceiveDelay) = MPUSB_SUCCESS Then
                    If (ReceiveLength = RcvTmp) Then
                        Send_Receive = MPUSB_SUCCESS
                        SendHandle.Free()
                        ReceiveHandle.Free()
                        Exit Function
                    ElseIf (ReceiveLength < RcvTmp) Then
                        Send_Receive = 2
                        SendHandle.Free()
                        ReceiveHandle.Free()
                        Exit Function
                    End If
                Else
                    CheckInvalidHandle()
                End If
            Else
                CheckInvalidHandle()
            End If
        End If
        Send_Receive = MPUSB_FAIL
        SendHandle.Free()
        ReceiveHandle.Free()
    End Function

    ''' <summary>
    ''' After a failed write or read, an invalid-handle error closes both pipes, and any other error
    ''' only shows its code.
    ''' </summary>
    Private Sub CheckInvalidHandle()
        If GetLastError() = ERROR_INVALID_HANDLE Then
            CloseMPUSBDevice()
        Else
            MsgBox("Error code: " + Str(GetLastError()))
        End If
    End Sub


    Private Function Send(ByRef SendData() As Byte, ByRef SendLength As Integer, ByVal SendDelay As Integer) As Integer
        Dim SendAddr As IntPtr
        Dim tmpLength As Integer
        Dim SendHandle As System.Runtime.InteropServices.GCHandle

        SendHandle = System.Runtime.InteropServices.GCHandle.Alloc(SendData, System.Runtime.InteropServices.GCHandleType.Pinned)
        SendAddr = SendHandle.AddrOfPinnedObject

        ' A write is attempted only when both handles are valid, even though only the output pipe
        ' is used.
        If ((myOutPipe <> INVALID_HANDLE_VALUE) And (myInPipe <> INVALID_HANDLE_VALUE)) Then
            If MPUSBWrite(myOutPipe, SendAddr, SendLength, tmpLength, SendDelay) = MPUSB_SUCCESS Then
                Send = MPUSB_SUCCESS
                SendHandle.Free()
                Exit Function
            Else
                CheckInvalidHandle()
            End If
        End If
        Send = MPUSB_FAIL
        SendHandle.Free()
    End Function

    Private Function GetStrUSB(ByVal tout As Integer) As String
        Dim i As Short
        Dim ReceiveAddr As IntPtr
        Dim ReceiveHandle As System.Runtime.InteropServices.GCHandle
        Dim rcva As String = ""

        ReceiveHandle = System.Runtime.InteropServices.GCHandle.Alloc(Rec_Buf, System.Runtime.InteropServices.GCHandleType.Pinned)
        ReceiveAddr = ReceiveHandle.AddrOfPinnedObject
        UsbIO3A_Main.Sleep(1)
        erfA = 1
        ' Any result other than MPUSB_FAIL counts as a reply and clears erfA. The bytes are
        ' converted one by one with Chr, and every carriage return (0x0D) is dropped.
        If MPUSBRead(myInPipe, ReceiveAddr, BUF_SIZE, LenRcv, tout) <> MPUSB_FAIL Then
            erfA = 0
            For i = 0 To LenRcv - 1
                If Rec_Buf(i) <> &HD Then rcva = rcva + Chr(Rec_Buf(i))
            Next
            For i = 1 To LenRcv
                If Mid(rcva, i, 1) = vbCr Then
                    rcva = Strings.Left(rcva, i)
                    Exit For
                End If
            Next
        End If
        ReceiveHandle.Free()
        GetStrUSB = rcva
    End Function

    Private Sub PutStrUSB(ByVal snd As String)
        Dim i As Short
        Dim sndLen As Integer

        If ((myOutPipe <> INVALID_HANDLE_VALUE) And (myInPipe <> INVALID_HANDLE_VALUE)) Then

            ' The string is copied byte by byte into Send_Buf and terminated with a carriage
            ' return.
            For i = 0 To (Len(snd) - 1)
                Send_Buf(i) = Asc(Mid(snd, i + 1, 1))
            Next
            Send_Buf(i) = &HD
            ' A fixed 20 bytes are always sent, so the device receives the message, its CR, and
            ' whatever bytes from earlier messages remain in Send_Buf.
            sndLen = 20
            If (Send(Send_Buf, sndLen, 1000) <> MPUSB_SUCCESS) Then
                erfA = 1
                Call DspErrMs("Failed to send data")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends one CR-terminated command with up to three attempts. Each of the first two failures
    ''' adds one to UerrN, reads with a 10 ms timeout to flush any pending reply, and then closes
    ''' and reopens the device.
    ''' </summary>
    Private Sub USB_Write(ByVal WrtMes As String)
        Dim i, RCNT As Short
        Dim sndLen As Integer

        RCNT = 0

        Do While True
            ' If a reopen failed, the handles are now invalid, and the loop leaves silently here
            ' instead of reporting.
            If Not ((myOutPipe <> INVALID_HANDLE_VALUE) And (myInPipe <> INVALID_HANDLE_VALUE)) Then Exit Sub

            For i = 0 To (Len(WrtMes) - 1)
                Send_Buf(i) = Asc(Mid(WrtMes, i + 1, 1))
            Next
            Send_Buf(i) = &HD

            sndLen = 20
            If (Send(Send_Buf, sndLen, 1000) <> MPUSB_SUCCESS) Then
                If (RCNT < 2) Then
                    RCNT = RCNT + 1
                    UerrN = UerrN + 1
                    Call GetStrUSB(10)
                    Call USB_Close_ReOpen()
                Else
                    Exit Do
                End If
            Else
                Exit Sub
            End If
        Loop
        ' This point is reached only after the third failed send. DspErrMs then shows the message
        ' and ends the program.
        erfA = 1
        Call DspErrMs("Failed to send data (USB_Write)")
    End Sub

    Private Function USB_Read() As String
        Dim i As Short
        Dim ReceiveAddr As IntPtr
        Dim rcva As String = ""
        Dim ReceiveHandle As System.Runtime.InteropServices.GCHandle

        ReceiveHandle = System.Runtime.InteropServices.GCHandle.Alloc(Rec_Buf, System.Runtime.InteropServices.GCHandleType.Pinned)
        ReceiveAddr = ReceiveHandle.AddrOfPinnedObject

        ' Uses a fixed 1000 ms timeout. A read failure shows an error, and DspErrMs ends the
        ' program.
        If MPUSBRead(myInPipe, ReceiveAddr, BUF_SIZE, LenRcv, 1000) <> MPUSB_FAIL Then
            For i = 0 To LenRcv - 1
                If Rec_Buf(i) <> &HD Then rcva = rcva + Chr(Rec_Buf(i))
            Next
            For i = 1 To LenRcv
                If Mid(rcva, i, 1) = vbCr Then
                    rcva = Left(rcva, i)
                    erfA = 0
                    Exit For
                End If
            Next
        Else
            erfA = 1
            Call DspErrMs("USB Read error")
        End If
        gRcvA = rcva
        ReceiveHandle.Free()
        USB_Read = gRcvA

    End Function

    Public Sub USB_Open_A()

        OpenMPUSBDevice()
        ' OpenFlagA mirrors erfA, which OpenMPUSBDevice leaves at 0 only when both pipes opened.
        If (erfA = 0) Then
            OpenFlagA = True
        Else
            OpenFlagA = False
        End If

    End Sub

    Public Sub USB_Close_A()

        If Not (OpenFlagA) Then Exit Sub

        CloseMPUSBDevice()
        OpenFlagA = False

    End Sub

    ''' <summary>
    ''' Sends the "ET" command and clears the output shadow table. Any nonzero status, including -1
    ''' when the device is not open, ends the program through TimeOutMessage.
    ''' </summary>
    Public Sub AllInit_A()
        Dim i As Short

        flgA = UsbSndGetRep("ET", 0)
        If flgA Then TimeOutMessage()
        ' Only entries 0 to 31 are cleared, which is the full range GetOutTblNo can return.
        For i = 0 To 31
            OutTblA(i) = 0
        Next
    End Sub

    Public Sub AllOutCls_A()
        Dim i As Short

        flgA = UsbSndGetRep("EC", 0)
        If flgA Then TimeOutMessage()
        For i = 0 To 31
            OutTblA(i) = 0
        Next
    End Sub

    Public Sub PortOut_A(ByRef pt As Short, ByRef DT As Short)
        Dim oto As Short

        ' Builds "EO", then a two-digit hex port, then two-digit hex data. For example, port 32
        ' with data 255 gives "EO20FF".
        flgA = UsbSndGetRep("EO" + Right("00" & Hex(pt), 2) + Right("0" & Hex(DT), 2), 0)
        If flgA Then TimeOutMessage()
        oto = GetOutTblNo(pt)
        OutTblA(oto) = DT

    End Sub

    Public Function PortQinp_A(ByRef pt As Short) As Short
        UsbIO3A_Main.Sleep(1)
        ' Sends "EO" with only the port and no data. Characters 4 and 5 of the reply are then read
        ' as a hex byte.
        flgA = UsbSndGetRep("EO" + Right("0" & Hex(pt), 2), 0)
        If flgA Then TimeOutMessage()
        PortQinp_A = Val("&H" + Mid(gRcvA, 4, 2))

    End Function

    Public Sub BitOn_A(ByRef pt As Short, ByRef bt As Short)
        Dim oto As Short
        ' Bit numbers above 7 are ignored without sending anything.
        If (bt > 7) Then Exit Sub

        ' The bit number goes out as one hex digit. For example, port 0x12 with bit 3 sends
        ' "EN123" and then ORs 8 into the shadow entry.
        flgA = UsbSndGetRep("EN" + Right("0" & Hex(pt), 2) + Hex(bt), 0)
        If flgA Then TimeOutMessage()

        oto = GetOutTblNo(pt)
        OutTblA(oto) = OutTblA(oto) Or (2 ^ bt)

    End Sub

    Public Sub BitOff_A(ByRef pt As Short, ByRef bt As Short)
        Dim oto As Short
        If (bt > 7) Then Exit Sub

        flgA = UsbSndGetRep("EF" + Right("0" & Hex(pt), 2) + Hex(bt), 0)
        If flgA Then TimeOutMessage()

        oto = GetOutTblNo(pt)
        OutTblA(oto) = OutTblA(oto) And Not (2 ^ bt)
    End Sub

    Public Function PortIinp_A(ByRef pt As Short) As Short

        UsbIO3A_Main.Sleep(1)
        flgA = UsbSndGetRep("EI" + Right("0" & Hex(pt), 2), 0)
        If flgA Then TimeOutMessage()
        PortIinp_A = Val("&H" + Mid(gRcvA, 4, 2))

    End Function

    Public Sub GetStatus_A()

        ' The "FC" reply status is not checked. ExtIoFA is taken from reply characters 4 and 5 as
        ' hex, and then the full "V" reply becomes VerStrA.
        flgA = UsbSndGetRep("FC", 0)
        ExtIoFA = Val("&H" + Mid(gRcvA, 4, 2))

        Call WaitH(10)
        flgA = UsbSndGetRep("V", 0)
        If flgA Then TimeOutMessage()
        VerStrA = gRcvA

    End Sub


    Public Function GetIOblockData_A(ByVal pn As Short) As String
        Dim erf As Short

        ' Only bits 4 and 5 of pn are kept, so the block number sent is 00, 10, 20 or 30 in hex.
        ' For example, 0x37 sends "FB30". The text from reply character 6 onward is returned.
        pn = pn And &H30
        erf = UsbSndGetRep("FB" + Right("00" & Hex(pn), 2), 0)
        If erf Then TimeOutMessage()
        GetIOblockData_A = Mid(gRcvA, 6)

    End Function


    Public Sub SetDTMF_A(ByRef cod As Short)

        flgA = UsbSndGetRep("KD" + Right("0" & Hex(cod), 2), 0)
        If flgA Then TimeOutMessage()

    End Sub
    Public Sub SetFreq_A(ByRef frq As Integer)


        ' The frequency is sent as its last four hex digits. For example, 1000 gives "3E8", padded
        ' to "0003E8", and "03E8" is kept.
        flgA = UsbSndGetRep("KF" + Right("000" & Hex(frq), 4), 0)
        If flgA Then TimeOutMessage()

    End Sub

    Public Sub SetLevel_A(ByRef lv0 As Short, ByRef lv1 As Short)
        Dim i As Short, lv(2) As Short, Sv As String

        lv(0) = lv0
        lv(1) = lv1
        ' Positive levels become 0, negative levels lose their sign, and magnitudes above 63
        ' become 64. For example, -10 and -70 send "KL0A40".
        For i = 0 To 1
            If lv(i) > 0 Then lv(i) = 0
            lv(i) = Math.Abs(lv(i))
            If lv(i) > 63 Then lv(i) = 64
        Next
        Sv = "KL" + Right("0" + Hex(lv(0)), 2) + Right("0" + Hex(lv(1)), 2)

        flgA = UsbSndGetRep(Sv, 0)
        If flgA Then TimeOutMessage()

    End Sub

    Public Function GetDpItems_A(ByRef dpnum As Short, ByRef dprate As Single, ByRef pps As Single, ByVal tout As Integer) As Short
        Dim trc As Short, ipit As Short
        Dim ztm As Single, otm As Single

        IomFlg = False
        ' The timeout becomes tout × 10 + 100 ms, so a tout of 50 waits 600 ms. No command is sent
        ' here; the code only waits for a reply the device sends by itself.
        tout = tout * 10 + 100
        trc = UsbGetRep(tout)
        If trc = 0 Then
            ' The reply layout is as follows: character 4 is the status digit, character 5 is the
            ' hex count, characters 6 to 9 are the zero time, and characters 10 to 13 are the one
            ' time. The "&" suffix makes Val read the hex as Long, so values above 7FFF stay
            ' positive.
            ipit = Val(Mid(gRcvA, 4, 1))
            dpnum = Val("&H" + Mid(gRcvA, 5, 1))
            ztm = Val("&H" + Mid(gRcvA, 6, 4) + "&")
            otm = Val("&H" + Mid(gRcvA, 10, 4) + "&")
            If (dpnum = 1 Or dpnum = 0) Then
                dprate = 0
                pps = 0
            Else
                ' Zero time is divided over the gaps between items and one time over the items.
                ' For example, a count of 3 with ztm 200 and otm 300 gives 100 and 100, so dprate
                ' is 50 and pps is 10000/200 = 50.
                ztm = ztm / (dpnum - 1)
                otm = otm / (dpnum)
                dprate = otm / (ztm + otm) * 100
                pps = 10000 / (ztm + otm)
            End If
        Else
            ' On a timeout the result is set to 9 and the outputs are zeroed before TimeOutMessage
            ' ends the program. dpnum is left unchanged.
            ipit = 9
            dprate = 0
            pps = 0
            Call TimeOutMessage()
        End If
        IomFlg = True
        GetDpItems_A = ipit

    End Function


    Public Function GetPulseWidth_A(ByRef pulwid As Single, ByVal tout As Integer) As Short
        Dim trc As Short, ipit As Short

        IomFlg = False
        tout = tout * 10 + 100
        trc = UsbGetRep(tout)
        If trc = 0 Then
            ipit = Val(Mid(gRcvA, 4, 1))
            ' The width is six hex characters starting at reply character 5, read as Long.
            pulwid = Val("&H" + Mid(gRcvA, 5, 6) + "&")
        Else
            ipit = 9
            pulwid = 0
            Call TimeOutMessage()
        End If
        IomFlg = True
        GetPulseWidth_A = ipit

    End Function

    Public Function GetIntervalPulse_A(ByRef intpul As Single, ByVal tout As Integer) As Short
        Dim trc As Short, ipit As Short

        IomFlg = False
        tout = tout * 10 + 100
        trc = UsbGetRep(tout)
        If trc = 0 Then
            ipit = Val(Mid(gRcvA, 4, 1))
            ' Uses the same reply layout as GetPulseWidth_A: the status digit at character 4 and
            ' six hex characters from character 5.
            intpul = Val("&H" + Mid(gRcvA, 5, 6) + "&")
        Else
            ipit = 9
            intpul = 0
            Call TimeOutMessage()
        End If
        IomFlg = True
        GetIntervalPulse_A = ipit

    End Function

    ''' <summary>
    ''' Returns -1 without sending when the device is not open. On success it returns through Exit
    ''' Function with the default value 0.
    ''' </summary>
    Private Function UsbSndGetRep(ByVal Cm As String, ByVal tout As Short) As Short
        Dim erf As Short
        Dim RCNT As Short

        If Not (OpenFlagA) Then
            UsbSndGetRep = -1
            Exit Function
        End If
        IomFlg = False
        ' A nonzero tout is appended as two hex digits. The reply wait becomes tout × 10 + 1200
        ' ms, so a tout of 0 waits 1200 ms.
        If (tout <> 0) Then
            Cm = Cm + Right("0" & Hex(tout), 2)
        End If
        tout = tout * 10 + 1200
        Do While True
            USB_Write(Cm)
            erf = UsbGetRep(tout)
            IomFlg = True
            If erf <> 0 Then

                ' Makes up to three attempts. Each of the first two failures adds one to UerrR,
                ' reopens the device, and flushes stale input with a 10 ms read before the command
                ' is sent again.
                If (RCNT < 2) Then
                    RCNT = RCNT + 1
                    UerrR = UerrR + 1
                    Call USB_Close_ReOpen()
                    Call GetStrUSB(10)
                Else
                    Exit Do
                End If
            Else
                Exit Function
            End If
        Loop
        ' After three failed replies, TimeOutMessage shows its message and ends the program.
        Call TimeOutMessage()
        UsbSndGetRep = erf
    End Function

    Private Function UsbGetRep(ByVal wt_tim As Integer) As Short
        gRcvA = GetStrUSB(wt_tim)
        UsbGetRep = erfA
    End Function

    Private Sub MyConCommInit()

        Dim s1 As String

        System.Windows.Forms.Application.DoEvents()
        Call USB_Write("ET")
        ' The Short status from UsbGetRep is stored in s1 converted to a string, and nothing reads
        ' it afterwards.
        s1 = UsbGetRep(1000)

    End Sub

    ''' <summary>
    ''' Waits at least tw milliseconds, as measured by UsbIO3A_Main.GetTickCount, while calling
    ''' DoEvents so the user interface keeps responding.
    ''' </summary>
    Private Sub WaitH(ByRef tw As Short)
        WaitStart = UsbIO3A_Main.GetTickCount()
        Do While ((UsbIO3A_Main.GetTickCount() - WaitStart) < tw)
            System.Windows.Forms.Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Maps a port number, with the block in the high nibble and the port in the low nibble, to a
    ''' table index of block × 8 + port. For example, 0x23 gives 2 × 8 + 3 = 19 and 0x37 gives 31. A
    ''' low nibble of 8 or more, or a value of 56 or more, maps to 0.
    ''' </summary>
    Private Function GetOutTblNo(ByRef pt As Short) As Short
        Dim i As Short
        i = 0
        If (pt And &HF) < 8 Then
            If pt < 56 Then
                i = (pt \ 16) * 8 + (pt And &HF)
            End If
        End If
        GetOutTblNo = i
    End Function


    ''' <summary>
    ''' The handles are reset once closed, so they stay INVALID_HANDLE_VALUE, with erfA 1, if the
    ''' reopen fails.
    ''' </summary>
    Private Sub USB_Close_ReOpen()

        Call MPUSBClose(myOutPipe)
        Call MPUSBClose(myInPipe)
        myOutPipe = INVALID_HANDLE_VALUE
        myInPipe = INVALID_HANDLE_VALUE
        ' Waits one second between closing and reopening the device.
        Call WaitH(1000)
        Call OpenMPUSBDevice()
        Call WaitH(10)
    End Sub

    ''' <summary>
    ''' Shows a message and then ends the whole application with End, so callers never regain
    ''' control after a failure.
    ''' </summary>
    Private Sub TimeOutMessage()
        Dim er As String = "Time Out! Review TimeOut value and Rerun."

        Call DspErrMs(er)

        End

    End Sub
    Private Sub DspErrMs(ByRef mess As String)
        MsgBox(mess & vbCrLf & "Stop to RUN !")
        End
    End Sub

End Module
