''' <summary>
''' One test for each job of the 003 monitor, through the form's own controls on the stand-in
''' board, checked through the program's read-backs and display.
''' </summary>
Public Class MonitorJobsTests

    <Fact>
    Public Sub Start_ReadsTopLeftAndGroupFromTheIni()
        ' Shown points DirData at Folder, so the ini written next is the one the start-up read
        ' finds.
        Shown()
        ' Top 120, left 80 and group 32, which is &H20.
        File.WriteAllText(Path.Combine(Folder, "UsbIO3Mon.ini"), "120,80,32" & vbCrLf)
        frmUsbIO3MainInit()
        Assert.Equal({120, 80, 32}, {IoFrmTop, IoFrmLeft, CInt(PTiom)})
        ' PTiom is module state shared by every test, so it is put back to group 0.
        PTiom = 0
    End Sub

    <Fact>
    Public Sub Open_FindsTheBoardAndEnablesTheAllowedRowsButtonsAndMonitor()
        Dim f = Shown()
        ' A form left open by an earlier test is closed first; otherwise the Open button would be
        ' disabled.
        If Not f.cmdOpen.Enabled Then f.cmdClose.PerformClick()
        ' Status 03 sets bits 0 and 1, which enable both halves of group 0, so rows 0 and 7 end up
        ' enabled.
        Board("03")
        f.optPort(0).Checked = True
        f.cmdOpen.PerformClick()
        Assert.True(OpenFlag)
        Assert.True(f.TimIOM.Enabled)
        Assert.True(f.cmdByteOut.Enabled And f.cmdStatusVersion.Enabled And f.cmdClose.Enabled)
        Assert.False(f.cmdOpen.Enabled)
        Assert.True(f.lblOut(7).Enabled And f.lblInp(0).Enabled)
    End Sub

    <Fact>
    Public Sub Monitor_RedrawsTheGroupsRowsAndCountsTheLinkLive()
        Dim f = Opened()
        ' The rows draw bit 0 leftmost. &H81 shows ones at both ends, input A5 reads 1 0 1 0 0 1 0
        ' 1, and 3C reads 0 0 1 1 1 1 0 0.
        PortOut(CShort(&H1), CShort(&H81))
        ' ConFlg is cleared, so a -1 afterwards can only come from a tick during the pump.
        ConFlg = 0
        Pump(400)
        Assert.Equal(" 1 0 1 0 0 1 0 1", f.lblInp(0).Text)
        Assert.Equal(" 0 0 1 1 1 1 0 0", f.lblInp(1).Text)
        Assert.Equal(" 1 0 0 0 0 0 0 1", f.lblOut(1).Text)
        Assert.Equal(-1, CInt(ConFlg))
    End Sub

    <Fact>
    Public Sub PortGroup_SwitchesTheMonitoredGroup()
        Dim f = Opened()
        f.optPort(2).Checked = True
        Pump(400)
        ' Option 2 selects group &H20, and input row 7 then shows port 27's 81.
        Assert.Equal(&H20, CInt(PTiom))
        Assert.Equal(" 1 0 0 0 0 0 0 1", f.lblInp(7).Text)
    End Sub

    <Fact>
    Public Sub ClickABit_TogglesItOnTheBoard()
        Dim f = Opened()
        f.optPort(1).Checked = True
        ' Pumping lets a tick draw row 5 first. The press then finds a shown " 0" and sets bit 3
        ' of port &H15, giving 8.
        Pump(300)
        ' Cell(3) = (152 * 3 + 95) \ 15 = 36 pixels, 540 twips, inside bit 3's 152-twip cell; y 5
        ' is 75 twips.
        Press(f.lblOut(5), Cell(3), 5)
        Assert.Equal(&H8, CInt(PortQinp(CShort(&H15))))
        ' The second pump redraws the 1, so the same press clears the bit again.
        Pump(300)
        Press(f.lblOut(5), Cell(3), 5)
        Assert.Equal(0, CInt(PortQinp(CShort(&H15))))
    End Sub

    <Fact>
    Public Sub ByteOut_WritesThePort()
        Dim f = Opened()
        ' Both boxes are read as hex, so "12" is port &H12, in slot 1 * 8 + 2 = 10.
        f.cmbBytePT.Text = "12"
        f.cmbByteDT.Text = "5A"
        f.cmdByteOut.PerformClick()
        Assert.Equal(&H5A, CInt(PortQinp(CShort(&H12))))
        Assert.Equal(&H5A, CInt(OutTbl(10)))
    End Sub

    <Fact>
    Public Sub BitOnAndBitOff_SetAndClearOneBit()
        Dim f = Opened()
        f.cmbBtOnPT.Text = "03"
        f.cmbBtOnBT.Text = "4"
        f.cmdBitOn.PerformClick()
        f.cmbBtOnBT.Text = "6"
        f.cmdBitOn.PerformClick()
        ' Bits 4 and 6 give &H10 Or &H40 = &H50; clearing bit 4 leaves &H40.
        Assert.Equal(&H50, CInt(PortQinp(CShort(&H3))))
        f.cmbBtOffPT.Text = "03"
        f.cmbBtOffBT.Text = "4"
        f.cmdBitOff.PerformClick()
        Assert.Equal(&H40, CInt(PortQinp(CShort(&H3))))
        Assert.Equal(&H40, CInt(OutTbl(3)))
    End Sub

    <Fact>
    Public Sub BitAbove7_SendsNothing()
        Dim f = Opened()
        f.cmbBtOnPT.Text = "03"
        f.cmbBtOnBT.Text = "8"
        f.cmdBitOn.PerformClick()
        ' Opened cleared every output, so a 0 here means bit 8 wrote nothing.
        Assert.Equal(0, CInt(PortQinp(CShort(&H3))))
        Assert.Equal(0, CInt(OutTbl(3)))
    End Sub

    <Fact>
    Public Sub ReadInputPort_ShowsTheInput()
        Dim f = Opened()
        f.cmbInPort.Text = "01"
        f.cmdIinput.PerformClick()
        ' Port 01 is 3C in the settings file that Opened writes.
        Assert.Equal("3C", f.lblInpData.Text)
    End Sub

    <Fact>
    Public Sub ReadOutputRecorded_ShowsTheOutput()
        Dim f = Opened()
        PortOut(CShort(&H31), CShort(&H7))
        f.cmbQPort.Text = "31"
        f.cmdQinput.PerformClick()
        Assert.Equal("07", f.lblQData.Text)
    End Sub

    <Fact>
    Public Sub BlockInp_ShowsTheGroupsOutputsAndInputs()
        Dim f = Opened()
        PortOut(CShort(&H1), CShort(&HC3))
        f.cmbFBport.Text = "00"
        f.cmdFBinput.PerformClick()
        ' In the block read of group 0, port 01's C3 is the second output byte, and A5 and 3C are
        ' inputs 00 and 01.
        Assert.Equal("00C3000000000000", f.lblFBoutDT.Text)
        Assert.Equal("A53C000000000000", f.lblFBinpDT.Text)
    End Sub

    <Fact>
    Public Sub StatusAndVersion_ShowsTheExtensionStatusAndVersionLine()
        Dim f = Opened()
        f.cmdStatusVersion.PerformClick()
        Assert.Equal("0F", f.lblStatus.Text)
        ' This monitor's version line keeps its trailing carriage return.
        Assert.Equal("Stand-in V1.00" & vbCr, f.lblVersion.Text)
    End Sub

    <Fact>
    Public Sub OutputAllClear_ClearsEveryPort()
        Dim f = Opened()
        PortOut(CShort(&H2), CShort(&HFF))
        PortOut(CShort(&H37), CShort(&H11))
        f.cmdOutClr.PerformClick()
        ' Each sum is 0 only when both ports, and both slots 2 and 31, were cleared.
        Assert.Equal(0, CInt(PortQinp(CShort(&H2))) + CInt(PortQinp(CShort(&H37))))
        Assert.Equal(0, CInt(OutTbl(2)) + CInt(OutTbl(31)))
    End Sub

    <Fact>
    Public Sub Close_ClosesTheBoardAndDisablesTheControls()
        Dim f = Opened()
        f.cmdClose.PerformClick()
        Assert.False(OpenFlag)
        Assert.False(f.TimIOM.Enabled Or f.cmdByteOut.Enabled Or f.lblOut(0).Enabled)
        Assert.True(f.cmdOpen.Enabled)
        ' The off text is compared with its leading spaces.
        Assert.Equal("               Comm Off", f.lblConf.Text)
    End Sub

    <Fact>
    Public Sub Exit_SavesThePlaceAndGroupAndClosesTheBoard()
        Dim f = Opened()
        f.optPort(3).Checked = True
        f.Top = 150
        f.Left = 60
        ' The closing handler is invoked directly, so the form itself is never closed and stays
        ' usable for later tests.
        Dim closing = GetType(frmUsbIO3Main).GetMethod("frmUsbIO3Main_FormClosing", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        closing.Invoke(f, {f, New FormClosingEventArgs(CloseReason.UserClosing, False)})
        Assert.False(OpenFlag)
        ' PTiom is cleared, so a &H30 afterwards can only come from the saved ini.
        PTiom = 0
        frmUsbIO3MainInit()
        Assert.Equal({150, 60, &H30}, {IoFrmTop, IoFrmLeft, CInt(PTiom)})
    End Sub
End Class
