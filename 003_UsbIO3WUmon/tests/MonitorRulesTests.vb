''' <summary>
''' The rules that the 003 jobs rest on: the rows that DisplayIOM draws from a block reply, the row
''' masks of SetEnablePortNum, the click cells of lblOut_MouseDown and the output table slots.
''' </summary>
Public Class MonitorRulesTests

    <Fact>
    Public Sub DisplayIOM_DrawsTheReplysGroupBitZeroLeftmost()
        Dim f = Shown()
        ' Character 3 of the reply is group 2, so outputs 01 to 80 fill slots 16 to 23. The inputs
        ' are FF, six zeros and FE.
        f.DisplayIOM("FB20=0102040810204080FF000000000000FE" & vbCr)
        Assert.Equal(" 1 0 0 0 0 0 0 0", f.lblOut(0).Text)
        Assert.Equal(" 0 0 0 0 0 0 0 1", f.lblOut(7).Text)
        ' FF fills a row with ones, while FE leaves only bit 0, the leftmost cell, at 0.
        Assert.Equal(" 1 1 1 1 1 1 1 1", f.lblInp(0).Text)
        Assert.Equal(" 0 1 1 1 1 1 1 1", f.lblInp(7).Text)
        Assert.Equal({1, &H80}, {CInt(OutTbl(16)), CInt(OutTbl(23))})
    End Sub

    <Fact>
    Public Sub SetEnablePortNum_EvenBitsEnableLowRowsOddBitsHighRows()
        Dim f = Opened()
        ' Status 06 sets bit 1, the high rows of group 0, and bit 2, the low rows of group 1;
        ' group 2 gets no rows.
        Board("06")
        f.cmdClose.PerformClick()
        f.cmdOpen.PerformClick()
        Assert.False(f.lblOut(3).Enabled Or f.lblInp(3).Enabled)
        Assert.True(f.lblOut(4).Enabled And f.lblInp(7).Enabled)
        f.optPort(1).Checked = True
        Assert.True(f.lblOut(3).Enabled And f.lblInp(0).Enabled)
        Assert.False(f.lblOut(4).Enabled Or f.lblInp(7).Enabled)
        f.optPort(2).Checked = True
        Assert.False(f.lblOut(0).Enabled Or f.lblInp(0).Enabled)
        f.optPort(0).Checked = True
        Board("00")
        ' With status 00 no row is enabled, even in group 0.
        f.cmdClose.PerformClick()
        f.cmdOpen.PerformClick()
        Assert.False(f.lblOut(4).Enabled Or f.lblInp(7).Enabled)
    End Sub

    <Fact>
    Public Sub ClickOutsideACellsMargins_SendsNothing()
        Dim f = Opened()
        Pump(300)
        ' Pixel 2 is 30 twips, still within the cells' left margin. A y of 12 is 180 twips, below
        ' the first row band, and Cell(8) lies past the eighth cell.
        Press(f.lblOut(2), 2, 5)
        Press(f.lblOut(2), Cell(1), 12)
        Press(f.lblOut(2), Cell(8), 5)
        Assert.Equal(0, CInt(PortQinp(CShort(&H2))))
    End Sub

    <Fact>
    Public Sub ClickAShownOne_TurnsTheBitOff()
        Dim f = Opened()
        ' All ones are shown after the pump, so a press on bit 0 turns it off and leaves FE.
        PortOut(CShort(&H7), CShort(&HFF))
        Pump(300)
        Press(f.lblOut(7), Cell(0), 5)
        Assert.Equal(&HFE, CInt(PortQinp(CShort(&H7))))
    End Sub

    <Fact>
    Public Sub OutputTable_PortsMapToGroupTimesEightPlusRow()
        Opened()
        ' &H37 lands in slot 3 * 8 + 7 = 31 and &H25 in slot 2 * 8 + 5 = 21.
        PortOut(CShort(&H37), CShort(&H22))
        PortOut(CShort(&H25), CShort(&H33))
        PortOut(CShort(&H18), CShort(&H44))
        Assert.Equal({&H44, &H33, &H22}, {CInt(OutTbl(0)), CInt(OutTbl(21)), CInt(OutTbl(31))})
    End Sub
End Class
