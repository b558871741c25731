''' <summary>
''' Each job of the 005 monitor on both of its panels, through the form's own controls on the two
''' stand-in boards, checked through the program's read-backs and display.
''' </summary>
Public Class MonitorTests

    <Fact>
    Public Sub Start_ReadsTopLeftAndGroupFromTheIni()
        Shown()
        ' The ini holds top, left and group on one line, so 120,80,32 should come back as top 120,
        ' left 80 and group &H20 (32).
        File.WriteAllText(Path.Combine(Folder, "UsbIO3Mon.ini"), "120,80,32" & vbCrLf)
        frmUsbIO3MainInit()
        Assert.Equal({120, 80, 32}, {IoFrmTop, IoFrmLeft, CInt(PTiom)})
        ' PTiom is module state that outlives this test, so it is put back to group 0 before any
        ' other test runs.
        PTiom = 0
    End Sub

    <Fact>
    Public Sub Open_OpensEachPanelsOwnBoard()
        Dim f = Opened()
        Assert.True(OpenFlag And OpenFlagA)
        ' CloseF and CloseFA are VB Booleans, so CInt gives 0 while a panel is open and -1 once it
        ' is closed.
        Assert.Equal({0, 0}, {CInt(CloseF), CInt(CloseFA)})
        Assert.True(f.TimIOM.Enabled And f.TimIOMA.Enabled)
        Assert.True(f.cmdByteOut.Enabled And f.cmdByteOutA.Enabled And f.lblOut(7).Enabled And f.lblInpA(7).Enabled)
        Assert.False(f.cmdOpen.Enabled Or f.cmdOpenA.Enabled)
        File.WriteAllText(Path.Combine(Folder, "board.txt"), "status 00")
        File.WriteAllText(Path.Combine(Folder, "boardA.txt"), "status 00")
        f.cmdClose.PerformClick()
        f.cmdCloseA.PerformClick()
        f.cmdOpen.PerformClick()
        f.cmdOpenA.PerformClick()
        Assert.False(f.lblOut(7).Enabled Or f.lblInpA(7).Enabled)
    End Sub

    <Fact>
    Public Sub Monitor_EachPanelShowsItsOwnBoardAndCommOn()
        Dim f = Opened()
        ' The panels get different values so that one panel showing the other's board would fail
        ' the check.
        PortOut(CShort(&H1), CShort(&H81))
        PortOut_A(CShort(&H2), CShort(&H3))
        Pump(400)
        Assert.Equal(" 1 0 1 0 0 1 0 1", f.lblInp(0).Text)
        Assert.Equal(" 1 0 0 0 0 0 0 1", f.lblOut(1).Text)
        Assert.Equal(" 0 1 0 1 1 0 1 0", f.lblInpA(0).Text)
        ' The labels list bit 0 first, so &H3 (bits 0 and 1) reads " 1 1 0 0 0 0 0 0"; &H81, A5
        ' and 5A read the same either way, so this line alone fixes the order.
        Assert.Equal(" 1 1 0 0 0 0 0 0", f.lblOutA(2).Text)
        Assert.Equal(-1, CInt(ConFlg))
        ' "Comm  On" has two spaces so that it is as long as "Comm Off".
        Assert.Equal("               Comm  On", f.lblConfA.Text)
    End Sub

    <Fact>
    Public Sub PortGroup_SwitchesEachPanelsGroup()
        Dim f = Opened()
        f.optPort(2).Checked = True
        f.optPortA(2).Checked = True
        Pump(400)
        ' Group n starts at port n times &H10, so option 2 gives &H20 and label index 7 shows port
        ' &H27.
        Assert.Equal({&H20, &H20}, {CInt(PTiom), CInt(PTiomA)})
        Assert.Equal(" 1 0 0 0 0 0 0 1", f.lblInp(7).Text)
        ' Port &H27 on the A board holds &H18 (bits 3 and 4), which reads " 0 0 0 1 1 0 0 0" with
        ' bit 0 first.
        Assert.Equal(" 0 0 0 1 1 0 0 0", f.lblInpA(7).Text)
    End Sub

    <Fact>
    Public Sub ClickABit_TogglesItOnThatPanelsBoard()
        Dim f = Opened()
        Pump(300)
        Press(f.lblOut(5), Cell(3), 5)
        Press(f.lblOutA(6), Cell(1), 5)
        ' Bit 3 on port 5 gives &H8 and bit 1 on port 6 gives 2, while the same port on the other
        ' board stays 0.
        Assert.Equal({&H8, 0}, {CInt(PortQinp(CShort(&H5))), CInt(PortQinp_A(CShort(&H5)))})
        Assert.Equal({0, 2}, {CInt(PortQinp(CShort(&H6))), CInt(PortQinp_A(CShort(&H6)))})
        Pump(300)
        ' A second press on the same cell toggles the bit back to 0.
        Press(f.lblOut(5), Cell(3), 5)
        Press(f.lblOutA(6), Cell(1), 5)
        Assert.Equal({0, 0}, {CInt(PortQinp(CShort(&H5))), CInt(PortQinp_A(CShort(&H6)))})
    End Sub

    <Fact>
    Public Sub ByteOut_WritesThePortOfEachPanelsBoard()
        Dim f = Opened()
        ' The combo texts are read as hex, so "12" is port &H12 and "5A" is the byte &H5A.
        f.cmbBytePT.Text = "12"
        f.cmbByteDT.Text = "5A"
        f.cmbBytePTA.Text = "12"
        f.cmbByteDTA.Text = "C3"
        f.cmdByteOut.PerformClick()
        f.cmdByteOutA.PerformClick()
        Assert.Equal({&H5A, &HC3}, {CInt(PortQinp(CShort(&H12))), CInt(PortQinp_A(CShort(&H12)))})
    End Sub

    <Fact>
    Public Sub BitOnAndBitOff_SetAndClearOneBitOnEachPanelsBoard()
        Dim f = Opened()
        f.cmbBtOnPT.Text = "03"
        f.cmbBtOnBT.Text = "4"
        f.cmbBtOnPTA.Text = "03"
        f.cmbBtOnBTA.Text = "6"
        f.cmdBitOn.PerformClick()
        f.cmdBitOnA.PerformClick()
        ' Bit 4 gives &H10 and bit 6 gives &H40 on port 3.
        Assert.Equal({&H10, &H40}, {CInt(PortQinp(CShort(&H3))), CInt(PortQinp_A(CShort(&H3)))})
        f.cmbBtOffPT.Text = "03"
        f.cmbBtOffBT.Text = "4"
        f.cmbBtOffPTA.Text = "03"
        f.cmbBtOffBTA.Text = "6"
        f.cmdBitOff.PerformClick()
        f.cmdBitOffA.PerformClick()
        Assert.Equal({0, 0}, {CInt(PortQinp(CShort(&H3))), CInt(PortQinp_A(CShort(&H3)))})
    End Sub

    <Fact>
    Public Sub ReadInputPort_ShowsEachPanelsBoardsInput()
        Dim f = Opened()
        f.cmbInPort.Text = "27"
        f.cmbInPortA.Text = "27"
        f.cmdIinput.PerformClick()
        f.cmdIinputA.PerformClick()
        ' The values come from the "in 27" lines that Opened wrote to each board file, shown as
        ' two hex digits.
        Assert.Equal({"81", "18"}, {f.lblInpData.Text, f.lblInpDataA.Text})
    End Sub

    <Fact>
    Public Sub ReadOutputRecorded_ShowsEachPanelsBoardsOutput()
        Dim f = Opened()
        PortOut(CShort(&H31), CShort(&H7))
        PortOut_A(CShort(&H31), CShort(&H70))
        f.cmbQPort.Text = "31"
        f.cmbQPortA.Text = "31"
        f.cmdQinput.PerformClick()
        f.cmdQinputA.PerformClick()
        ' The byte written is read back as two hex digits with a leading zero, so 7 shows as "07".
        Assert.Equal({"07", "70"}, {f.lblQData.Text, f.lblQDataA.Text})
    End Sub

    <Fact>
    Public Sub Close_ClosesEachPanelsBoardAndShowsCommOff()
        Dim f = Opened()
        Pump(300)
        f.cmdClose.PerformClick()
        f.cmdCloseA.PerformClick()
        Assert.False(OpenFlag Or OpenFlagA)
        Assert.Equal({-1, -1}, {CInt(CloseF), CInt(CloseFA)})
        Assert.False(f.cmdByteOut.Enabled Or f.cmdByteOutA.Enabled Or f.lblOut(0).Enabled Or f.lblOutA(0).Enabled)
        Assert.Equal("               Comm Off", f.lblConf.Text)
        Assert.Equal("               Comm Off", f.lblConfA.Text)
    End Sub

    <Fact>
    Public Sub Exit_SavesThePlaceAndGroupAndClosesBothBoards()
        Dim f = Opened()
        f.optPort(3).Checked = True
        f.Left = 60
        ' The handler is not public, so it is called directly; this runs the save-and-close code
        ' without closing the shown form.
        Dim closing = GetType(frmUsbIO3Main).GetMethod("frmUsbIO3Main_FormClosing", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        closing.Invoke(f, {f, New FormClosingEventArgs(CloseReason.UserClosing, False)})
        Assert.False(OpenFlag Or OpenFlagA)
        ' The group is cleared first, so the &H30 for option 3 can only come from the ini that the
        ' handler saved.
        PTiom = 0
        frmUsbIO3MainInit()
        Assert.Equal({f.Top, 60, &H30}, {IoFrmTop, IoFrmLeft, CInt(PTiom)})
    End Sub
End Class
