Imports System.Text
Imports System.Runtime.InteropServices

Module USB_IO3WB
    Private Declare Function GetLastError Lib "kernel32" () As Integer
    Private Declare Function timeGetTime Lib "winmm.dll" () As Integer      'API:get system time in m-sec
    Private Declare Function GetTickCount Lib "kernel32" () As Integer
    Private Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" _
       (ByVal lpszSoundName As String, _
        ByVal uFlags As Integer) As Integer
    Private Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short         'API Get Key state
    Private Declare Function GetKeyboardType Lib "user32" (ByVal nTypeFlag As Integer) As Integer
    Private Declare Function ExitWindowsEx Lib "user32" (ByVal uFlags As Integer, ByVal dwReserved As Integer) As Integer
    ' DLL function for the Windows API Sleep function:
    Private Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    Private Const INVALID_HANDLE_VALUE As Short = (-1)
    Private Const ERROR_INVALID_HANDLE As Short = 6

    ''' <summary>
    ''' Device interface GUID that FindMyDevice passes to FindDeviceFromGuid to locate the board
    ''' through its driver.
    ''' </summary>
    Private Const WINUSB_DEMO_GUID_STRING As String = "{F4A51050-0033-4c8d-9DED-730ABD2CDBB0}"

    Dim myDeviceManagement As DeviceManagement = New DeviceManagement
    Dim myWinUsbDevice As WinUsbDevice = New WinUsbDevice
    Private deviceNotificationHandle As IntPtr

    ' Initialize flag ,sendbuffer and buffer receive data for control - IO
    Public IomFlg As Boolean                '' IO FORM RUN control (1-->RUN 0-->Can not Run)
    Public OpenFlag As Boolean = False      '' USB/COMMUNICATION open/close
    Private UerrN As Integer                '' USB Open N time
    Private UerrR As Integer                '' USB Error re-open N count
    Public OutTbl(32) As Short              '' Out-put Data Table
    Public BlkInTbl(8) As Short             '' Block In-put Data Table
    Public ExtIoF As Short                  '' Ext IO Conect Flg

    Public VerStr As String        ''Board version of USB-IO3 
    Public gRcv As String
    Public flg As Short                             '' Tout Error Flag
    Public erf As Short                             '' Usb Open Error Flag

    Dim WaitStart As Integer               '' WaitH() value

    '' ***********************************************************************
    '' * 
    '' *                      FindMyDevice
    '' * 
    '' *  Description:
    '' *      Find Windows USB device based on GUID 
    '' *      Estimate if find USB Device 
    '' *      Estimate and Get Device Handles
    '' *      Initialize Device
    '' * 
    '' *  Arguments:
    '' *      Global varibles
    '' *
    '' *  Returns:
    '' *      True if Device Found else false
    '' *
    '' ***********************************************************************
    Private Function FindMyDevice() As Boolean
        Dim bResult As Boolean
        Dim devicePathName As String = ""       'Initial empty
        Dim HandleResult As Boolean
        Dim winUSBGuid As Guid
        Try
            ' When the link is already open nothing is searched and the function returns True, so
            ' a re-search needs OpenFlag set False first.
            If OpenFlag = False Then
                '' Serach device
                winUSBGuid = New Guid(WINUSB_DEMO_GUID_STRING)
                bResult = myDeviceManagement.FindDeviceFromGuid(winUSBGuid, devicePathName)
                '' Check device
                If bResult Then         '' If Find GUID and USB Device
                    HandleResult = myWinUsbDevice.GetDeviceHandle(devicePathName)       '' Estimate and Get Device Handles
                    If HandleResult Then
                        OpenFlag = True
                    Else
                        OpenFlag = False
                        ' Releases whatever GetDeviceHandle left open when it fails, so the next
                        ' search starts from no handles.
                        myWinUsbDevice.CloseDeviceHandle()
                    End If
                End If
                '' Init Device
                If OpenFlag = True Then
                    ' The device is initialized only after a handle is held; if it is not found a
                    ' message box is shown and False is returned.
                    myWinUsbDevice.InitializeDevice()
                Else
                    MessageBox.Show("Device not found.")
                End If
            End If
        Catch ex As Exception
            ' Exceptions from the search or the handle calls go to the caller unchanged.
            Throw
        End Try
        Return (OpenFlag)
    End Function

    '' ********************************************************************************************
    '' * 
    '' *                      Check_OS_XpOrLater
    '' * 
    '' *  Description:
    '' *      Check the version of the OS.
    '' *      If the OS is XP,the funtion returns true.
    '' *      If the OS is not XP or later,the function returns false and displays MessageBox.
    '' * 
    '' *  Arguments:
    '' *      None
    '' *
    '' *  Returns:
    '' *      True if OS is XP or later else false
    '' *
    '' *****************************************************************************************
    Private Function Check_OS_XpOrLater() As Boolean
        Dim findResult As Boolean
        findResult = myWinUsbDevice.IsWindowsXpOrLater()
        Try
            If (Not findResult) Then
                MessageBox.Show("The operating system is not Windows XP or later." & Chr(13) + Chr(10) & _
                                "The WinUsb driver requires Windows XP or later.")
            End If
        Catch ex As Exception
            Throw
        End Try
        Return findResult
    End Function

    '' **************************************************************************************
    '' * 
    '' *                      SendDataViaTransfer
    '' * 
    '' *  Description:
    '' *      The host sends data via Bulk Transfer to the device.
    '' * 
    '' *  Arguments:
    '' *      Command DATA (string)
    '' *
    '' *  Returns:
    '' *      True if transfer succeeds else false
    '' *
    '' *************************************************************************************
    Private Function SendDataViaTransfer(ByVal senddata As String) As Boolean
        Dim senddatas As String = ""
        Dim encoding As New System.Text.ASCIIEncoding          ' Translates strings into arrays of bytes.
        Dim bytesToSend As Byte()
        Dim bytesToSend_Length As UInt32
        Dim bResult As Boolean
        ''
        senddatas = senddata & Chr(13)
        ' Translate the string to an array of bytes.
        bytesToSend = encoding.GetBytes(senddatas)
        ' Each command goes out as ASCII followed by CR, e.g. "EO10FF" is sent as 7 bytes;
        ' non-ASCII characters become "?" under ASCIIEncoding.
        bytesToSend_Length = Convert.ToUInt32(bytesToSend.Length)
        ' Send data.
        bResult = myWinUsbDevice.SendViaBulkTransfer(bytesToSend, bytesToSend_Length)
        Return bResult
    End Function

    '' *********************************************************************************************
    '' * 
    '' *                      ReadDataViaBulkTransfer
    '' * 
    '' *  Description:
    '' *      The host reads data via Bulk transfer from the device.
    '' *      The received data up to the CR code is stored in gRcv.
    '' *
    '' *  Arguments:
    '' *      None
    '' *
    '' *  Returns:
    '' *      True if read succeeds else false
    '' *
    '' ***********************************************************************************************
    Private Function ReadDataViaBulkTransfer() As Boolean
        ' One read takes at most 64 bytes and waits up to 50 msec.
        Dim bytesToRead(64 - 1) As Byte
        Dim received_Length As UInt32
        Dim bytesResult As Boolean
        Dim millisecondsTimeout As UInt32 = 50

        Dim RcvLng As Integer = 0                '' CR code Pos
        Dim i As Integer
        Dim encoding As New System.Text.ASCIIEncoding          ' Translates bytes into strings.

        myWinUsbDevice.ReadViaBulkTransfer(myWinUsbDevice.myDevInfo.bulkInPipe, _
                                           millisecondsTimeout, bytesToRead, _
                                           received_Length, _
                                           bytesResult)

        If bytesResult = True Then
            ' The whole 64-byte buffer is decoded, not just received_Length bytes, and cut after
            ' the first CR with the CR kept; with no CR, gRcv keeps all 64 characters, unfilled
            ' zero bytes included.
            gRcv = encoding.GetString(bytesToRead)
            For i = 1 To gRcv.Length
                If Mid(gRcv, i, 1) = Chr(13) Then
                    gRcv = Left(gRcv, i)
                    Exit For
                End If
            Next
        Else
            ' On a failed read gRcv is empty, so the Mid and Val parsing in the callers gives 0.
            gRcv = ""
        End If

        ReadDataViaBulkTransfer = bytesResult
    End Function

    '' **************************************************************************************
    '' * 
    '' *                      USB_Write
    '' * 
    '' *  Description:
    '' *      Main program USB Wite Command Data
    '' * 
    '' *  Arguments:
    '' *      Command DATA (string)
    '' *
    '' *  Returns:
    '' *
    '' *************************************************************************************
    Private Sub USB_Write(ByVal WrtMes As String)
        Dim rtn As Boolean
        ' A write while closed is silently skipped; a failed write closes the link, after which
        ' UsbSndGetRep returns -1 without sending.
        If (OpenFlag) Then
            rtn = SendDataViaTransfer(WrtMes)                   '' USB Write Command code
            If Not rtn Then USB_Close()
        End If
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      USB_Read
    '' * 
    '' *  Description:
    '' *      Main program USB READ COMMAND DATA
    '' * 
    '' *  Arguments:
    '' *      none
    '' *
    '' *  Returns:
    '' *      Return Read DATA (string)
    '' *
    '' ***************************************************************************
    Private Function USB_Read() As String
        ReadDataViaBulkTransfer()
        Return (gRcv)
    End Function

    '' ***************************************************************************
    '' * 
    '' *                      CheckInvalidHandle
    '' * 
    '' *  Description:
    '' *      If the device is removed or moves to another USB port, 
    '' *      SetupDi functions report that the device is present, 
    '' *      but CreateFile fails with error code 6,invalid_handle.
    '' *      Close the device's open handles and set OpenFlag false. 
    '' *      This causes the application to start looking for the device.
    '' * 
    '' *  Arguments:
    '' *      none
    '' *
    '' *  Returns:
    '' *     Results 
    '' *
    '' ***************************************************************************
    Private Sub CheckInvalidHandle()
        ' Error 6 closes the handle and clears OpenFlag so the next USB_Open searches again; any
        ' other code is only shown.
        If (GetLastError() = ERROR_INVALID_HANDLE) Then
            OpenFlag = False    'find a new device
            myWinUsbDevice.CloseDeviceHandle()
            OpenFlag = False
        Else
            MsgBox("Error code: " & Str(GetLastError()))
        End If
    End Sub

    '' *****************************************************************************
    '' * 
    '' *                      USB_Open
    '' * 
    '' *  Description:
    '' *      04/20/26-04/20/30-04/21/03 Rev.add Gen.04.60
    '' *      Open USB COMMUNICATION
    '' * 
    '' *  Arguments:
    '' *      none
    '' *
    '' *  Returns:
    '' * 
    '' * 
    '' *****************************************************************************
    Public Sub USB_Open()
        OpenFlag = FindMyDevice()
        If OpenFlag Then
            ' erf is 0 when the board is open and 1 when it is not.
            erf = 0
        Else
            erf = 1
        End If
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      USB_Close
    '' * 
    '' *  Description:
    '' *     Close USB COMMUNICATION
    '' * 
    '' *  Arguments:
    '' *      none
    '' *
    '' *
    '' *  Returns:
    '' *     
    '' *
    '' ***************************************************************************
    Public Sub USB_Close()
        ' Closing an already closed link does nothing.
        If OpenFlag = False Then Exit Sub

        myWinUsbDevice.CloseDeviceHandle()
        OpenFlag = False
    End Sub
    '' --------------------------------------------------------
    '' -----------------  All command ------------------------
    '' --------------------------------------------------------
    '' ***************************************************************************
    '' * 
    '' *                      AllInit
    '' * 
    '' *  Description:
    '' *     All area Initialize
    '' * 
    '' *  Arguments:
    '' *      none
    '' *
    '' *  Returns:
    '' *     
    '' ***************************************************************************
    Public Sub AllInit()
        Dim i As Short
        ' Any nonzero result, including -1 when the link is closed, goes to TimeOutMessage, which
        ' ends the program, so the table is cleared only after the board replies.
        flg = UsbSndGetRep("ET")        '' 11/08/04
        If flg Then TimeOutMessage()
        ' Indexes 0 to 31 cover every slot GetOutTblNo can return.
        For i = 0 To 31
            OutTbl(i) = &H0S
        Next i
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      AllOutCls
    '' * 
    '' *  Description:
    '' *     All area Clear
    '' * 
    '' *  Arguments:
    '' *      none
    '' *
    '' *  Returns:
    '' *     
    '' ***************************************************************************
    Public Sub AllOutCls()
        Dim i As Short
        flg = UsbSndGetRep("EC")        '' 11/08/04
        If flg Then TimeOutMessage()
        For i = 0 To 31
            OutTbl(i) = &H0S
        Next i
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      PortOut
    '' * 
    '' *  Description:
    '' *     Port data out
    '' * 
    '' *  Arguments:
    '' *      ptno        short       OUT port no.
    '' *      data        short       OUT data
    '' *
    '' *  Returns:
    '' *     
    '' ***************************************************************************
    Public Sub PortOut(ByRef pt As Short, ByRef DT As Short)
        '' Device Comm=DC Port Out=O
        flg = UsbSndGetRep("EO" & Right("00" & Hex(pt), 2) & Right("0" & Hex(DT), 2))
        ' Only the last two hex digits of pt and DT are sent, e.g. pt = 16, DT = 255 sends
        ' "EO10FF".
        If flg Then TimeOutMessage()
        ' OutTbl is the local copy of what was written; ports GetOutTblNo cannot map land in
        ' OutTbl(0).
        OutTbl(GetOutTblNo(pt)) = DT
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      PortQinp
    '' * 
    '' *  Description:
    '' *     Port data Read
    '' * 
    '' *  Arguments:
    '' *      ptno        short       in port no.
    '' *
    '' *  Returns:
    '' *      in data
    '' ***************************************************************************
    Public Function PortQinp(ByRef pt As Short) As Short
        '' Device Comm=DC Port Query
        Sleep(1)
        ' "EO" with a port number and no data asks for that output port's value.
        flg = UsbSndGetRep("EO" & Right("0" & Hex(pt), 2))
        If flg Then TimeOutMessage()
        ' The value is the two hex characters at positions 4 and 5 of the reply, e.g. "A5" gives
        ' 165.
        PortQinp = Val("&H" & Mid(gRcv, 4, 2))
    End Function

    '' ***************************************************************************
    '' * 
    '' *                      BitOn
    '' * 
    '' *  Description:
    '' *     Bit on
    '' * 
    '' *  Arguments:
    '' *      ptno        short       out port no.
    '' *      btno        short       bit position 0-7
    '' *
    '' *  Returns:
    '' *     
    '' ***************************************************************************
    Public Sub BitOn(ByRef pt As Short, ByRef bt As Short)
        Dim ptn As Short

        ' Only bits 0 to 7 exist per port; larger bit numbers send nothing and leave OutTbl
        ' unchanged.
        If bt > 7 Then Exit Sub

        '' Device Comm=DC 
        flg = UsbSndGetRep("EN" & Right("0" & Hex(pt), 2) & Hex(bt))
        ' Parsed as Not (flg = 0), so it acts like the If flg tests elsewhere.
        If Not flg = 0 Then TimeOutMessage()
        ptn = GetOutTblNo(pt)
        ' 2 ^ bt gives the bit mask, e.g. bt = 5 sets &H20 in the stored port value.
        OutTbl(ptn) = OutTbl(ptn) Or 2 ^ bt
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      BitOff
    '' * 
    '' *  Description:
    '' *     Bit off
    '' * 
    '' *  Arguments:
    '' *      ptno        short       OUT port no.
    '' *      btno        short       bit position 0-7
    '' *
    '' *  Returns:
    '' *     
    '' ***************************************************************************
    Public Sub BitOff(ByRef pt As Short, ByRef bt As Short)
        Dim ptn As Short

        If bt > 7 Then Exit Sub

        '' Device Comm=DC Bit Off
        flg = UsbSndGetRep("EF" & Right("0" & Hex(pt), 2) & Hex(bt))
        If Not flg = 0 Then TimeOutMessage()
        ptn = GetOutTblNo(pt)
        ' And Not 2 ^ bt clears only that bit, e.g. bt = 5 clears &H20 and keeps the rest.
        OutTbl(ptn) = OutTbl(ptn) And Not 2 ^ bt
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      PortIinp
    '' * 
    '' *  Description:
    '' *     in port Read
    '' * 
    '' *  Arguments:
    '' *      ptno        short       return in port no.
    '' *
    '' *  Returns:
    '' *      in data
    '' ***************************************************************************
    Public Function PortIinp(ByRef pt As Short) As Short
        '' Device Comm=DC Port i-In=I
        Sleep(1)
        flg = UsbSndGetRep("EI" & Right("0" & Hex(pt), 2))
        If flg Then TimeOutMessage()
        ' Input data is the two hex characters at positions 4 and 5 of the "EI" reply.
        PortIinp = Val("&H" & Mid(gRcv, 4, 2))
    End Function

    '' ***************************************************************************
    '' * 
    '' *                      GetStatus
    '' * 
    '' *  Description:
    '' *     Get USB status and IO Ext status
    '' *     Get Version Data move VerStr
    '' * 
    '' *  Arguments:
    '' *      none
    '' *
    '' *  Returns:
    '' *     
    '' ***************************************************************************
    Public Sub GetStatus()
        '' Device Comm=FC Port e-In=E
        flg = UsbSndGetRep("FC")
        ' ExtIoF is parsed from the "FC" reply before any timeout check; with an empty reply it
        ' becomes 0.
        ExtIoF = Val("&H" & Mid(gRcv, 4, 2))
        ' WaitH keeps the form responsive for 10 msec between the two commands.
        WaitH(10)
        flg = UsbSndGetRep("V")        ''Only Version Data Get (No Waite time)
        If flg Then TimeOutMessage()
        ' VerStr holds the whole reply line, trailing CR included.
        VerStr = gRcv
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      GetIOblockData
    '' * 
    '' *  Description:
    '' *     Ext Port Block Data Get
    '' * 
    '' *  Arguments:
    '' *      pn short       'aa' expressed condition
    '' *      pn = 0 - 9  : <aa="00"> all block in-data Blocksize*4 bytes  /*' 17/03/04 */
    '' *      pn = 10     : <aa="10"> all block out-data Blocksize*4 bytes /*' 17/03/25 */
    '' *      pn = 11     : <aa="11"> Error & Out Flag data(Block size) bytes /*' 17/03/25 */
    '' *
    '' *  Returns:
    '' *      gRcv - string
    '' *
    '' ***************************************************************************
    Public Function GetIOblockData(ByVal pn As Short) As String
        Dim er As Short
        ' Only bits 4 and 5 of pn are kept, e.g. pn = 17 (&H11) sends "FB10" and any pn from 0 to
        ' 15 sends "FB00".
        pn = pn And &H30
        er = UsbSndGetRep("FB" & Right("00" & Hex(pn), 2))
        If er Then TimeOutMessage()
        ' The block data is everything from the sixth reply character on, trailing CR included.
        GetIOblockData = Mid(gRcv, 6)
    End Function

    '' ***************************************************************************
    '' * 
    '' *                      SetDTMF
    '' * 
    '' *  Description:
    '' *     Set DTMF Frequency
    '' * 
    '' *  Arguments:
    '' *      cod      short       DTMF code (in) Ref.DataSheet
    '' *
    '' *  Returns:
    '' *     
    '' ***************************************************************************
    Public Sub SetDTMF(ByRef cod As Short)
        flg = UsbSndGetRep("KD" & Right("0" & Hex(cod), 2))
        If flg Then TimeOutMessage()
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      SetFreq
    '' * 
    '' *  Description:
    '' *     Set TONE Frequency
    '' * 
    '' *  Arguments:
    '' *      frq      short       Freq Out (in) (Range 0-4095)
    '' *
    '' *  Returns:
    '' *     
    '' ***************************************************************************
    Public Sub SetFreq(ByRef frq As Integer)
        ' The frequency goes as four hex digits, e.g. frq = 1000 sends "KF03E8" and 4095 sends
        ' "KF0FFF".
        flg = UsbSndGetRep("KF" & Right("000" & Hex(frq), 4))
        If flg Then TimeOutMessage()
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      SetLevel
    '' * 
    '' *  Description:
    '' *     Set Freq Level
    '' * 
    '' *  Arguments:
    '' *      lv0      short       Freq Level
    '' *      lv1      short        0 - 64
    '' *               
    '' *  Returns:
    '' *     
    '' ***************************************************************************
    Public Sub SetLevel(ByRef lv0 As Short, ByRef lv1 As Short)
        Dim i As Short
        Dim s As String
        Dim ab(2) As Short
        ab(0) = lv0
        ab(1) = lv1
        For i = 0 To 1
            ' Levels are taken as zero or negative: positive inputs become 0, then the magnitude
            ' is capped at 64.
            If ab(i) > 0 Then ab(i) = 0
            ' Math.Abs throws OverflowException for -32768.
            ab(i) = Math.Abs(ab(i))  '' Marthematics ABS
            If ab(i) > 63 Then ab(i) = 64
        Next i
        ' For example lv0 = -20 and lv1 = -100 send "KL1440".
        s = "KL" & Right("0" & Hex(ab(0)), 2) & Right("0" & Hex(ab(1)), 2)
        flg = UsbSndGetRep(s)
        If flg Then TimeOutMessage()
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      GetDpItems, Pulse Item
    '' * 
    '' *  Description:
    '' *      Get the break rateGet the interval between the dialup numbers
    '' *      'Get Dial Pulse items
    '' * 
    '' *  Arguments:
    '' *      tdp!     single
    '' *      dpnum%   short
    '' *      tout     in       10 msec timeout time(ex. 100 = 1000msec > 1 sec)
    '' *
    '' *  Returns:
    '' *      dpnum% - Number of detected pulses
    '' *      dprate!- Break rate (Break/Total*100)
    '' *      pps!   - Pulse Per Second
    '' *      66 - 1 min time out...
    '' *      99 - Other Time out
    '' *
    '' ***************************************************************************
    Public Function GetDpItems(ByRef dpnum As Short, ByRef dprate As Single, ByRef pps As Single, ByVal tout As Integer) As Short
        Dim er As Short
        Dim tbk As Single      '' break : T BREAK
        Dim ttp As Single
        IomFlg = False
        ' The timeout argument counts 10 msec steps plus a fixed 100 msec, e.g. tout = 100 waits
        ' up to 1100 msec.
        tout = (tout) * 10 + 100

        ' No command is sent here; only a reply the board sends on its own is awaited.
        er = UsbGetRep(tout)

        If er = 0 Then
            ' Reply layout: position 4 result digit, 5 pulse count (hex), 6 to 9 break total, 10
            ' to 13 second total, both four hex digits.
            GetDpItems = Val(Mid(gRcv, 4, 1))
            dpnum = Val("&H" & Mid(gRcv, 5, 1))
            ' The trailing & makes Val read the hex digits as Long, so values of &H8000 and above
            ' stay positive.
            tbk = Val("&H" & Mid(gRcv, 6, 4) & "&") '' Pause T
            ttp = Val("&H" & Mid(gRcv, 10, 4) & "&")
            ' With zero or one pulse there is no interval to average, and the divisions below
            ' would divide by zero.
            If dpnum = 1 Or dpnum = 0 Then
                dprate = 0
                pps = 0
            Else
                ' Worked example: dpnum = 10, totals 5400 and 4000 give averages 600 and 400,
                ' dprate = 400 / 1000 * 100 = 40 and pps = 10000 / 1000 = 10.
                tbk = tbk / (dpnum - 1) '' average break time
                ttp = ttp / dpnum '' average break&make total time
                dprate = ttp / (tbk + ttp) * 100 '' break rare %
                pps = 10000 / (tbk + ttp) '' Pulse per secondary
            End If
        Else                '' timeout
            ' 9 marks a timeout; TimeOutMessage then ends the program, so callers never see it,
            ' and IomFlg stays False.
            GetDpItems = 9
            dprate = 0
            pps = 0
            TimeOutMessage()
        End If
        IomFlg = True
    End Function

    '' ***************************************************************************
    '' * 
    '' *                      GetPulseWidth
    '' * 
    '' *  Description:
    '' *      Get MAK-BRK Interval Time Length
    '' *      Normaly MakeTime = BrakeTime = 50msec;
    '' *      But 16 Button plate Diffrent time pulse Code expect
    '' * 
    '' *  Arguments:
    '' *      ptul!       single      Make or Brake time (uSec)
    '' *      tout        in          10 msec timeout time(ex. 100 = 1000msec > 1 sec)
    '' *
    '' *  Returns:
    '' *      66 - 1 min time out...
    '' *      99 - Other Time out
    '' *
    '' ***************************************************************************
    Public Function GetPulseWidth(ByRef pulwid As Single, ByVal tout As Integer) As Short
        Dim er As Short

        IomFlg = False
        tout = (tout) * 10 + 100
        er = UsbGetRep(tout)
        If er = 0 Then
            GetPulseWidth = Val(Mid(gRcv, 4, 1))
            ' Six hex digits from position 5, read as Long, e.g. "00C350" gives 50000.
            pulwid = Val("&H" & Mid(gRcv, 5, 6) & "&")
        Else                '' timeout
            GetPulseWidth = 9
            pulwid = 0
            TimeOutMessage()
        End If
        IomFlg = True
    End Function

    '' ***************************************************************************
    '' * 
    '' *                      GetIntervalPulse
    '' * 
    '' *  Description:
    '' *      Get the interval between pulses in a dialing sequence
    '' * 
    '' *  Arguments:
    '' *      intpul! single       interval TIME (output)
    '' *      tout    in          10 msec timeout time(ex. 100 = 1000msec > 1 sec)
    '' *
    '' *  Returns:
    '' *        66 - 1 min time out...
    '' *        99 - Other Time out
    '' *
    '' ***************************************************************************
    Public Function GetIntervalPulse(ByRef intpul As Single, ByVal tout As Integer) As Short
        Dim er As Short

        IomFlg = False
        tout = (tout) * 10 + 100
        er = UsbGetRep(tout)
        If er = 0 Then
            GetIntervalPulse = Val(Mid(gRcv, 4, 1))
            intpul = Val("&H" & Mid(gRcv, 5, 6) & "&")
        Else                '' timeout
            GetIntervalPulse = 9
            intpul = 0
            TimeOutMessage()
        End If
        IomFlg = True
    End Function
        
    '' ***************************************************************************
    '' * 
    '' *                      UsbSndGetRep
    '' * 
    '' *  Description:
    '' *     Function
    '' * 
    '' *  Arguments:
    '' *      String Data from Port
    '' *
    '' *  Returns:
    '' *
    '' ***************************************************************************
    Private Function UsbSndGetRep(ByVal Cm As String, Optional ByVal tout As Short = 0) As Short
        Dim c As String
        Dim i As Short

        ''Command send to Device
        If Not OpenFlag Then Return -1

        IomFlg = False                  '' Form Run Permision OFF
        ' A nonzero tout is appended as two hex digits and also lengthens the wait: tout = 0 waits
        ' 1200 msec, tout = 50 appends "32" and waits 1700 msec.
        If tout Then Cm = Cm & Right("0" & Hex(tout), 2)

        tout = tout * 10 + 1200
        Do
            Call USB_Write(Cm)                       '' USB Write
            UsbSndGetRep = UsbGetRep(tout)           '' Get(Read) Reply Code
            ' IomFlg is set True after each attempt, whether it timed out or not.
            IomFlg = True                            '' Form Run Permision ON
            If UsbSndGetRep = 0 Then Exit Function
            ' The command is tried twice at most: one retry after a close and reopen, and a second
            ' failure ends the program through TimeOutMessage.
            If i >= 1 Then
                TimeOutMessage()                '' USB Probem and under re-Rerun
                Exit Function
            End If
            i = i + 1
            UerrR = UerrR + 1
            ' If the reopen fails, OpenFlag stays False, the retried write is skipped and the wait
            ' times out.
            Call USB_Close_ReOpen()
            ' One read right after reopening takes whatever data is pending before the command is
            ' sent again.
            ReadDataViaBulkTransfer()
            c = gRcv
        Loop
    End Function

    '' ***************************************************************************
    '' * 
    '' *                      UsbGetRep  (No WaitH)
    '' * 
    '' *  Description:
    '' *     Function
    '' * 
    '' *  Arguments:
    '' *      wt_tim  in     wait milliseconds     
    '' *
    '' *  Returns:
    '' *      USB READ DATA FROM DATA IN-PORT (STRING) (IN VARIABLE = REP_STR)
    '' *
    '' ***************************************************************************
    Private Function UsbGetRep(ByVal wt_tim As Integer) As Short
        Dim tomax As Integer                    '' MAX WAIT TIME = MSEC(TMAX)
        ' The loop runs at least once; each failed pass costs up to 50 msec of read timeout plus
        ' 10 msec of WaitH.
        tomax = GetTickCount() + wt_tim
        Do
            If ReadDataViaBulkTransfer() Then   '' MAKE INPUT STRING DATA = Rep_Str
                erf = 0                         '' GET REPLY CODE DATA = FLG%
                Exit Do
            End If
            WaitH(10)
            erf = 1
        Loop While GetTickCount() < tomax   '' ERROR TIMER CHECK (1SEC = 1000M SEC)
        ' 0 means a reply is in gRcv, 1 means none came before the deadline; erf is left with the
        ' same value.
        UsbGetRep = erf
    End Function

    '' ***************************************************************************
    '' *                       MyConCommInit()
    '' ***************************************************************************
    ''Device is welcome connected!
    Private Sub MyConCommInit()                          '' re-Read Data Throw!
        Application.DoEvents()                  ' for USB
        USB_Write("ET")                           '' Port 4 bit control port output data
        Dim rtn As String = UsbGetRep(1000)
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      USB_Close_ReOpen
    '' * 
    '' *  Description:
    '' *     Function
    '' * 
    '' *  Arguments:
    '' *
    '' *  Returns:
    '' *
    '' ***************************************************************************
    Private Sub USB_Close_ReOpen()
        ' OpenFlag must be False before FindMyDevice, which does nothing while it is True.
        OpenFlag = False
        myWinUsbDevice.CloseDeviceHandle()
        ' The form keeps handling events during the 1 s wait before the search; a failed search
        ' shows "Device not found.".
        WaitH(1000)
        OpenFlag = FindMyDevice()
        WaitH(10)
    End Sub

    '' ***************************************************************************
    '' * 
    '' *                      WaitH
    '' * 
    '' *  Description:
    '' *     Waite time (1 = msec)
    '' * 
    '' *  Arguments:
    '' *      tw  in     wait milliseconds     
    '' *
    '' *  Returns:
    '' *     none
    '' *
    '' ***************************************************************************
    Private Sub WaitH(ByRef tw As Long)
        WaitStart = GetTickCount()
        Do
            ' Elapsed time is taken by subtracting tick counts and events are processed on every
            ' pass, so handlers can run during any wait.
            If GetTickCount() - WaitStart >= tw Then Exit Do
            Application.DoEvents()
        Loop
    End Sub
    
    '' ***************************************************************************
    '' * 
    '' *                      GetOutTblNo
    '' * 
    '' *  Description:
    '' *     Array variable Out Table No. (PortNo -> OutTbl Area No)
    '' *     ex.) Port 16  (&H10) -> OutTbl(8) Out Data Area
    '' *
    '' *  Arguments:
    '' *      pt      short in     user Port No     
    '' *
    '' *  Returns:
    '' *      Array Out table DATA Storage No.
    '' *
    '' ***************************************************************************
    Private Function GetOutTblNo(ByRef pt As Short) As Short
        GetOutTblNo = 0 ''&&&07-11
        ' Only ports whose low hex digit is 0 to 7 and whose value is below 56 map, as (pt \ 16) *
        ' 8 + low digit, e.g. &H23 gives 19 and &H37 gives 31; all others give 0.
        If (pt And 15) < 8 Then
            If pt < 56 Then GetOutTblNo = (pt \ 16) * 8 + (pt And 15)
        End If
    End Function

    '' *********************************************************************************
    '' * PROCEDURE NAME : TimeOutMessage()
    '' *
    '' * DESCRIPTION      : Msg USb Time out & Finish Form Loss USB Command Error
    '' *
    '' * COPY TO          :
    '' *
    '' * INPUT STRING     :
    '' *
    '' * OUTPUT STRING    :
    '' *
    '' * INPUT INTEGER    :
    '' *
    '' * OUTPUT INTEGER   :
    '' *
    '' * RETRUN VALUE     :
    '' *
    '' **********************************************************************************
    Public Sub TimeOutMessage()
        Dim m As String

        m = "Time Out! Review TimeOut value and Rerun."

        ' DspErrMs ends the program itself, so the End below is not reached; no statement after a
        ' TimeOutMessage call runs.
        DspErrMs(m)
        End
    End Sub

    '' *********************************************************************************
    '' * PROCEDURE NAME : DspErrMs
    '' *
    '' * DESCRIPTION      : Common Error message & Finish X series Form
    '' *
    '' * COPY TO          :common.bas
    '' *
    '' * INPUT STRING     :
    '' *
    '' * OUTPUT STRING    :
    '' *
    '' * INPUT INTEGER    :
    '' *
    '' * OUTPUT INTEGER   :
    '' *
    '' * RETRUN VALUE     :
    '' *
    '' **********************************************************************************/
    Private Sub DspErrMs(ByRef mess As String)
        ' End stops the whole program at once, right after the box is closed.
        MsgBox(mess & vbCrLf & "Stop to RUN !")
        End
    End Sub

End Module
