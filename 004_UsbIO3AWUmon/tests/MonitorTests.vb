''' <summary>
''' One test for each job of the 004 monitor, through frmUsbIO3AMain's own controls on the
''' stand-in A board, checked through the program's read-backs and display.
''' </summary>
Public Class MonitorJobsTests

    <Fact>
    Public Sub Start_ReadsTopLeftAndGroupFromItsIni()
        ' Shown has set DirData to Folder, where frmUsbIO3MainInit opens UsbIO3AMon.ini and reads
        ' top, left and PTiomA as three comma-separated fields.
        Shown()
        File.WriteAllText(Path.Combine(Folder, "UsbIO3AMon.ini"), "120,80,32" & vbCrLf)
        ' GetAttr raises an error on a missing file, which would jump to the error message
        ' instead; here the file exists.
        frmUsbIO3MainInit()
        Assert.Equal({120, 80, 32}, {IoFrmTop, IoFrmLeft, CInt(PTiomA)})
        ' PTiomA is shared module state, so it is reset to 0 to keep group 2 from reaching later
        ' tests.
        PTiomA = 0
    End Sub

    <Fact>
    Public Sub Open_FindsTheBoardAndEnablesTheAllowedRowsButtonsAndMonitor()
        Dim f = Shown()
        ' A board left open by an earlier test is closed first, so Open can be clicked.
        If Not f.cmdOpenA.Enabled Then f.cmdCloseA.PerformClick()
        ' Status 03 has bits 0 and 1, which enable both halves of group 0, so rows 7 and 0 are
        ' enabled.
        Board("03")
        f.optPort(0).Checked = True
        f.cmdOpenA.PerformClick()
        Assert.True(OpenFlagA)
        Assert.True(f.TimIOMA.Enabled)
        Assert.True(f.cmdByteOutA.Enabled And f.cmdStatusVersionA.Enabled And f.cmdCloseA.Enabled)
        Assert.False(f.cmdOpenA.Enabled)
        Assert.True(f.lblOut(7).Enabled And f.lblInp(0).Enabled)
    End Sub

    <Fact>
    Public Sub Monitor_RedrawsTheGroupsRowsAndCountsTheLinkLive()
        Dim f = Opened()
        ' Port 01 = &H81 draws ones at both ends, and inputs A5 and 3C show bit 0 leftmost.
        PortOut_A(CShort(&H1), CShort(&H81))
        ' Starting ConFlgA at 0 means a -1 afterwards can only come from a successful tick during
        ' the 400 ms pump.
        ConFlgA = 0
        Pump(400)
        Assert.Equal(" 1 0 1 0 0 1 0 1", f.lblInp(0).Text)
        Assert.Equal(" 0 0 1 1 1 1 0 0", f.lblInp(1).Text)
        Assert.Equal(" 1 0 0 0 0 0 0 1", f.lblOut(1).Text)
        Assert.Equal(-1, CInt(ConFlgA))
    End Sub

    <Fact>
    Public Sub PortGroup_SwitchesTheMonitoredGroup()
        Dim f = Opened()
        ' Option 2 gives PTiomA = 2 * &H10 = &H20, and input row 7 is port 27, which is 81 in the
        ' settings file.
        f.optPort(2).Checked = True
        Pump(400)
        Assert.Equal(&H20, CInt(PTiomA))
        Assert.Equal(" 1 0 0 0 0 0 0 1", f.lblInp(7).Text)
    End Sub

    <Fact>
    Public Sub ClickABit_TogglesItOnTheBoard()
        Dim f = Opened()
        f.optPort(1).Checked = True
        ' The pump lets a tick draw row 5 as zeros, so the press at bit 3 turns that bit on and
        ' port &H15 reads 8.
        Pump(300)
        Press(f.lblOut(5), Cell(3), 5)
        Assert.Equal(&H8, CInt(PortQinp_A(CShort(&H15))))
        ' After the next redraw bit 3 shows 1, and the same press turns it off.
        Pump(300)
        Press(f.lblOut(5), Cell(3), 5)
        Assert.Equal(0, CInt(PortQinp_A(CShort(&H15))))
    End Sub

    <Fact>
    Public Sub ByteOut_WritesThePort()
        Dim f = Opened()
        ' The boxes are parsed as hex: "12" is port &H12, OutTblA slot 1 * 8 + 2 = 10.
        f.cmbBytePTA.Text = "12"
        f.cmbByteDTA.Text = "5A"
        f.cmdByteOutA.PerformClick()
        Assert.Equal(&H5A, CInt(PortQinp_A(CShort(&H12))))
        Assert.Equal(&H5A, CInt(OutTblA(10)))
    End Sub

    <Fact>
    Public Sub BitOnAndBitOff_SetAndClearOneBit()
        Dim f = Opened()
        f.cmbBtOnPTA.Text = "03"
        f.cmbBtOnBTA.Text = "4"
        f.cmdBitOnA.PerformClick()
        f.cmbBtOnBTA.Text = "6"
        f.cmdBitOnA.PerformClick()
        ' Bits 4 and 6 make &H50; clearing bit 4 leaves &H40 in both port 3 and slot 3.
        Assert.Equal(&H50, CInt(PortQinp_A(CShort(&H3))))
        f.cmbBtOffPTA.Text = "03"
        f.cmbBtOffBTA.Text = "4"
        f.cmdBitOffA.PerformClick()
        Assert.Equal(&H40, CInt(PortQinp_A(CShort(&H3))))
        Assert.Equal(&H40, CInt(OutTblA(3)))
    End Sub

    <Fact>
    Public Sub BitAbove7_SendsNothing()
        Dim f = Opened()
        f.cmbBtOffPTA.Text = "03"
        ' Bit 9 is past 7, so the port written with FF keeps all its bits.
        f.cmbBtOffBTA.Text = "9"
        PortOut_A(CShort(&H3), CShort(&HFF))
        f.cmdBitOffA.PerformClick()
        Assert.Equal(&HFF, CInt(PortQinp_A(CShort(&H3))))
    End Sub

    <Fact>
    Public Sub ReadInputPort_ShowsTheInput()
        Dim f = Opened()
        f.cmbInPortA.Text = "01"
        f.cmdIinputA.PerformClick()
        ' Port 01 is 3C in the settings that Board writes.
        Assert.Equal("3C", f.lblInpDataA.Text)
    End Sub

    <Fact>
    Public Sub ReadOutputRecorded_ShowsTheOutput()
        Dim f = Opened()
        PortOut_A(CShort(&H31), CShort(&H7))
        f.cmbQPortA.Text = "31"
        f.cmdQinputA.PerformClick()
        ' The read shows what was written to port 31, padded to two digits: 7 gives "07".
        Assert.Equal("07", f.lblQDataA.Text)
    End Sub

    <Fact>
    Public Sub BlockInp_ShowsTheGroupsOutputsAndInputs()
        Dim f = Opened()
        PortOut_A(CShort(&H1), CShort(&HC3))
        f.cmbFBportA.Text = "00"
        f.cmdFBinputA.PerformClick()
        ' In the group 0 block, C3 is the second output byte (port 01), and A5 and 3C are inputs
        ' 00 and 01.
        Assert.Equal("00C3000000000000", f.lblFBoutDTA.Text)
        Assert.Equal("A53C000000000000", f.lblFBinpDTA.Text)
    End Sub

    <Fact>
    Public Sub StatusAndVersion_ShowsTheExtensionStatusAndVersionLine()
        Dim f = Opened()
        f.cmdStatusVersionA.PerformClick()
        Assert.Equal("0F", f.lblStatusA.Text)
        ' Unlike the 003 form, this version shows without a trailing carriage return.
        Assert.Equal("Stand-in V1.00", f.lblVersionA.Text)
    End Sub

    <Fact>
    Public Sub OutputAllClear_ClearsEveryPort()
        Dim f = Opened()
        PortOut_A(CShort(&H2), CShort(&HFF))
        PortOut_A(CShort(&H37), CShort(&H11))
        f.cmdOutClrA.PerformClick()
        ' Each sum is 0 only when both ports, and both table slots 2 and 31, were cleared.
        Assert.Equal(0, CInt(PortQinp_A(CShort(&H2))) + CInt(PortQinp_A(CShort(&H37))))
        Assert.Equal(0, CInt(OutTblA(2)) + CInt(OutTblA(31)))
    End Sub

    <Fact>
    Public Sub Close_ClosesTheBoardAndDisablesTheControls()
        Dim f = Opened()
        f.cmdCloseA.PerformClick()
        Assert.False(OpenFlagA)
        Assert.False(f.TimIOMA.Enabled Or f.cmdByteOutA.Enabled Or f.lblOut(0).Enabled)
        Assert.True(f.cmdOpenA.Enabled)
        ' The expected text matches, leading spaces included, the off text that Main's loop
        ' writes.
        Assert.Equal("               Comm Off", f.lblConfA.Text)
    End Sub

    <Fact>
    Public Sub Exit_SavesThePlaceAndGroupAndClosesTheBoard()
        Dim f = Opened()
        f.optPort(3).Checked = True
        f.Top = 150
        f.Left = 60
        ' Invoking the private closing handler closes the board without closing the form, so later
        ' tests can keep using it.
        Dim closing = GetType(frmUsbIO3AMain).GetMethod("frmUsbIO3Main_FormClosing", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        closing.Invoke(f, {f, New FormClosingEventArgs(CloseReason.UserClosing, False)})
        Assert.False(OpenFlagA)
        ' Clearing PTiomA first means a &H30 afterwards can only come from the saved ini.
        PTiomA = 0
        ' frmUsbIO3MainInit reads back top 150, left 60 and group 3's &H30 as written at closing.
        frmUsbIO3MainInit()
        Assert.Equal({150, 60, &H30}, {IoFrmTop, IoFrmLeft, CInt(PTiomA)})
    End Sub
End Class

''' <summary>
''' The rules of 004's own code that the jobs rest on: the rows that DisplayIOMA draws, the row
''' masks of SetEnablePortNumA and the click cells of its lblOut_MouseDown.
''' </summary>
Public Class MonitorRulesTests

    <Fact>
    Public Sub DisplayIOMA_DrawsTheReplysGroupBitZeroLeftmost()
        Dim f = Shown()
        ' The group digit is 2, so outputs fill OutTblA slots 16 to 23. Each output byte from 01
        ' to 80 sets one bit, counted from the left.
        f.DisplayIOMA("FB20=0102040810204080FF000000000000FE")
        Assert.Equal(" 1 0 0 0 0 0 0 0", f.lblOut(0).Text)
        Assert.Equal(" 0 0 0 0 0 0 0 1", f.lblOut(7).Text)
        Assert.Equal(" 1 1 1 1 1 1 1 1", f.lblInp(0).Text)
        ' Input FE has only bit 0 clear, which is the leftmost cell.
        Assert.Equal(" 0 1 1 1 1 1 1 1", f.lblInp(7).Text)
        Assert.Equal({1, &H80}, {CInt(OutTblA(16)), CInt(OutTblA(23))})
    End Sub

    <Fact>
    Public Sub SetEnablePortNumA_EvenBitsEnableLowRowsOddBitsHighRows()
        Dim f = Opened()
        ' In status 06, bit 1 enables the high rows of group 0 and bit 2 the low rows of group 1.
        Board("06")
        f.cmdCloseA.PerformClick()
        f.cmdOpenA.PerformClick()
        Assert.False(f.lblOut(3).Enabled Or f.lblInp(3).Enabled)
        Assert.True(f.lblOut(4).Enabled And f.lblInp(7).Enabled)
        f.optPort(1).Checked = True
        Assert.True(f.lblOut(3).Enabled And f.lblInp(0).Enabled)
        Assert.False(f.lblOut(4).Enabled Or f.lblInp(7).Enabled)
        ' Status 00 enables nothing, even in the still-selected group 1.
        Board("00")
        f.cmdCloseA.PerformClick()
        f.cmdOpenA.PerformClick()
        Assert.False(f.lblOut(3).Enabled Or f.lblInp(0).Enabled)
    End Sub

    <Fact>
    Public Sub ClickAShownOneTurnsItOff_AndOutsideTheCellsSendsNothing()
        Dim f = Opened()
        PortOut_A(CShort(&H7), CShort(&HFF))
        Pump(300)
        ' Cell(8) lies past the eighth cell, and a y of 12 is 180 twips, below the clickable band,
        ' so neither press changes the FF.
        Press(f.lblOut(7), Cell(8), 5)
        Press(f.lblOut(7), Cell(1), 12)
        Assert.Equal(&HFF, CInt(PortQinp_A(CShort(&H7))))
        ' Cell(0) = 95 \ 15 = 6 pixels, inside bit 0's cell, so the shown 1 is turned off and FE
        ' is left.
        Press(f.lblOut(7), Cell(0), 5)
        Assert.Equal(&HFE, CInt(PortQinp_A(CShort(&H7))))
    End Sub
End Class
