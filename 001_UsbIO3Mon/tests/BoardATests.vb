''' <summary>
''' The USB_IO3A calls that 004 and 005 use, through the module itself on the stand-in A board,
''' with the output table OutTblA checked where the call keeps it.
''' </summary>
Public Class BoardATests
    ''' <summary>
    ''' One settings file in the temp folder serves every test of the class; it is written once and
    ''' never removed.
    ''' </summary>
    Private Shared ReadOnly Settings As String = Path.Combine(Path.GetTempPath(), "UsbIO3Mon.Tests.board.txt")

    ''' <summary>
    ''' A shared constructor runs once, before the first instance, so the file and USBIO3A_BOARD are
    ''' in place before any USB_Open_A. Status 3C, port 00 = 5A and port 26 = C1 are the values the
    ''' tests below expect back.
    ''' </summary>
    Shared Sub New()
        File.WriteAllText(Settings, "status 3C" & vbLf & "in 00 5A" & vbLf & "in 26 C1" & vbLf)
        Environment.SetEnvironmentVariable("USBIO3A_BOARD", Settings)
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts on a freshly reopened board
    ''' with all outputs cleared. Closing first drops whatever an earlier test left open.
    ''' </summary>
    Public Sub New()
        USB_Close_A()
        USB_Open_A()
        AllOutCls_A()
    End Sub

    Private Declare Sub board_lose_replies Lib "mpusbapi_vb.dll" (ByVal id As String, ByVal n As Integer)

    ''' <summary>
    ''' Reads a private shared field of USB_IO3A by name; the target is Nothing because the field is
    ''' static.
    ''' </summary>
    Private Shared Function Pipe(ByVal name As String) As Integer
        Return GetType(USB_IO3A).GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
    End Function

    <Fact>
    Public Sub OpenAndClose_OpenAndCloseBothPipes()
        Assert.Equal(0, CInt(erfA))
        ' A closed pipe reads back as -1, so any other value means the open set it.
        Assert.NotEqual(-1, Pipe("myOutPipe"))
        Assert.NotEqual(-1, Pipe("myInPipe"))
        USB_Close_A()
        Assert.Equal({-1, -1}, {Pipe("myOutPipe"), Pipe("myInPipe")})
        USB_Open_A()
        ' The reopened board answers again: port 00 gives the 5A from the settings file.
        Assert.Equal(&H5A, CInt(PortIinp_A(CShort(0))))
    End Sub

    <Fact>
    Public Sub PortOut_WritesThePortThatPortQinpReadsBack()
        ' Port &H21 is group 2, row 1, so OutTblA keeps it in slot 2 * 8 + 1 = 17.
        PortOut_A(CShort(&H21), CShort(&HA5))
        Assert.Equal(&HA5, CInt(PortQinp_A(CShort(&H21))))
        Assert.Equal(&HA5, CInt(OutTblA(17)))
    End Sub

    <Fact>
    Public Sub BitOnAndBitOff_SetAndClearOneBitAndIgnoreBitsAbove7()
        BitOn_A(CShort(&H12), CShort(3))
        BitOn_A(CShort(&H12), CShort(7))
        ' Bits 3 and 7 give &H08 Or &H80 = &H88, and bit 8 changes nothing. Port &H12 sits in slot
        ' 1 * 8 + 2 = 10.
        BitOn_A(CShort(&H12), CShort(8))
        Assert.Equal(&H88, CInt(PortQinp_A(CShort(&H12))))
        BitOff_A(CShort(&H12), CShort(3))
        Assert.Equal(&H80, CInt(PortQinp_A(CShort(&H12))))
        Assert.Equal(&H80, CInt(OutTblA(10)))
    End Sub

    <Fact>
    Public Sub PortIinp_ReadsTheSettingsFilesInputs()
        Assert.Equal(&HC1, CInt(PortIinp_A(CShort(&H26))))
        ' Port 27 has no line in the settings file and reads 0.
        Assert.Equal(0, CInt(PortIinp_A(CShort(&H27))))
    End Sub

    <Fact>
    Public Sub AReplyThatDoesNotCome_IsAskedForAgainOnReopenedPipes()
        ' After one call asking for one lost reply, the read must still return port 26's C1.
        board_lose_replies("vid_0b2d&pid_0053", 1)
        Assert.Equal(&HC1, CInt(PortIinp_A(CShort(&H26))))
    End Sub

    <Fact>
    Public Sub GetIOblockData_GivesTheGroupsOutputsThenInputs()
        PortOut_A(CShort(&H20), CShort(&H3))
        ' Any port of a group names the whole group. The reply holds the outputs first, then the
        ' inputs, with port 26's C1 as the seventh input byte.
        Assert.Equal("0300000000000000000000000000C100", GetIOblockData_A(CShort(&H27)))
    End Sub

    <Fact>
    Public Sub GetStatus_KeepsTheExtensionStatusAndVersion()
        GetStatus_A()
        Assert.Equal(&H3C, CInt(ExtIoFA))
        Assert.Equal("Stand-in V1.00", VerStrA)
    End Sub

    <Fact>
    Public Sub AllOutCls_ClearsTheBoardAndTheTable()
        ' Port &H37 is slot 3 * 8 + 7 = 31, the last of the 32.
        PortOut_A(CShort(&H37), CShort(&HFF))
        AllOutCls_A()
        Assert.Equal(0, CInt(PortQinp_A(CShort(&H37))))
        Assert.Equal(0, CInt(OutTblA(31)))
    End Sub
End Class
