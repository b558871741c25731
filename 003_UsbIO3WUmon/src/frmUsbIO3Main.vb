' Drives a test form for a USB I/O board through the USB_IO3WB module. Open connects and enables
' the controls, and Close disconnects and disables them again. While connected, a 100 ms timer
' reads one port block and redraws sixteen bit-row labels as " 0"/" 1" pairs. The chosen port
' block is kept in PTiom, set from optPort. After opening, SetEnablePortNum fills the PTNUM masks
' before SetPortEnable uses them to decide which rows stay enabled. Buttons send bytes or single
' bits, read ports, block data, status and version, using hex text taken from the combo boxes.
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Friend Class frmUsbIO3Main
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the ExtIoF status value last read by SetEnablePortNum.
    ''' </summary>
    Private SELBD As Short
    ''' <summary>
    ''' Row 0 masks the output labels and row 1 the input labels. The column is the port block index
    ''' from optPort. Bit n of an element enables label row n.
    ''' </summary>
    Private PTNUM(2, 4) As Short

    Private Sub frmUsbIO3Main_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i, j As Short

        OpenFlag = False

        cmdClose.Enabled = False
        Top = IoFrmTop

        cmdOpen.Enabled = True
        cmdClose.Enabled = False

        'init comboBox
        For i = 0 To 48 Step &H10
            ' i takes &H00, &H10, &H20, &H30 and j adds 0 to 7, so each port combo lists 32 ports
            ' (00-07, 10-17, 20-27, 30-37). Right keeps two digits: "0"+"A" gives "0A", and
            ' "0"+"37" gives "37".
            For j = 0 To 7
                cmbBytePT.Items.Add(RightStr("0" + Hex(i + j), 2))
                cmbBtOnPT.Items.Add(RightStr("0" + Hex(i + j), 2))
                cmbBtOffPT.Items.Add(RightStr("0" + Hex(i + j), 2))
                cmbInPort.Items.Add(RightStr("0" + Hex(i + j), 2))
                cmbQPort.Items.Add(RightStr("0" + Hex(i + j), 2))

            Next j

        Next i

        ' Byte data choices run 00 to FF.
        For i = 0 To 255
            cmbByteDT.Items.Add(RightStr("0" + Hex(i), 2))
        Next i

        ' Bit choices are single digits 0-7, which read the same in hex and decimal, so the bit
        ' handlers parse them with plain Val.
        For i = 0 To 7
            cmbBtOnBT.Items.Add(Hex(i))
            cmbBtOffBT.Items.Add(Hex(i))
        Next i

        ' The block-read combo offers only block bases 00, 10, 20 and 30.
        For i = 0 To 48 Step &H10
            cmbFBport.Items.Add(RightStr("0" + Hex(i), 2))
        Next

        cmdByteOut.Enabled = False
        cmdBitOn.Enabled = False
        cmdBitOff.Enabled = False
        cmdIinput.Enabled = False
        cmdQinput.Enabled = False
        cmdFBinput.Enabled = False
        cmdStatusVersion.Enabled = False

        gRcv = ""

        ' Runs the close handler to put every control in the disconnected state. Its error trap
        ' skips any step that fails.
        cmdClose_Click(cmdClose, New System.EventArgs())

        TimIOM.Interval = 100
        TimIOM.Enabled = False

        ' PTiom \ &H10 turns a base such as &H20 into option index 2. If this changes the check
        ' state, CheckedChanged runs SetPortEnable.
        optPort(PTiom \ &H10).Checked = True
    End Sub


    Private Sub frmUsbIO3Main_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel is read and written back unchanged, so this handler never stops the close.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason

        IoFrmTop = Top
        IoFrmLeft = Left
        Call frmUsbIO3MainSave()

        ' The device is closed only when the open flag is set.
        If (OpenFlag) Then
            USB_IO3WB.USB_Close()
        End If


        eventArgs.Cancel = Cancel
    End Sub

    Private Sub frmUsbIO3Main_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    ' *********************************************************************
    '*  Function name   : RightStr
    '*  Contents        : Equivalent of VB right function
    ' *********************************************************************
    Private Function RightStr(ByVal Sstr As String, ByVal num As Integer) As String
        ' Right returns the last num characters, or the whole string when it is shorter.
        RightStr = Microsoft.VisualBasic.Right(Sstr, num)
    End Function
	
	'*********************************************************************
	'*  Function name   : SetEnablePortNum
	'*  Contents        : Set available IO-Number depend on Board Select
	'******************************************************************
    Public Sub SetEnablePortNum()
        Dim cnt As Short
        ':   When Set Board No. by DIP SW(SELBD))

   
        USB_IO3WB.GetStatus()
        ' ExtIoF is read right after GetStatus.
        SELBD = USB_IO3WB.ExtIoF

        ' PTNUM is cleared first, so a status of 0 enables no row.
        For cnt = 0 To 7

            ' cnt \ 2 covers columns 0-3, each cleared twice. Column 4 is never touched.
            PTNUM(0, cnt \ 2) = 0
            PTNUM(1, cnt \ 2) = 0
        Next cnt
        If USB_IO3WB.ExtIoF <> 0 Then
            For cnt = 0 To 7
                ' Each set bit cnt of SELBD enables four rows in column cnt \ 2. Even cnt sets the
                ' low nibble (rows 0-3) and odd cnt the high nibble (rows 4-7). Example: ExtIoF =
                ' &H05 sets bits 0 and 2, giving PTNUM(x,0) = &H0F and PTNUM(x,1) = &H0F.
                If (SELBD And (2 ^ cnt)) Then
                    If (cnt + 1) Mod 2 Then
                        PTNUM(0, cnt \ 2) = PTNUM(0, cnt \ 2) Or &HF
                        PTNUM(1, cnt \ 2) = PTNUM(1, cnt \ 2) Or &HF
                    Else
                        PTNUM(0, cnt \ 2) = PTNUM(0, cnt \ 2) Or &HF0
                        PTNUM(1, cnt \ 2) = PTNUM(1, cnt \ 2) Or &HF0
                    End If
                End If
            Next cnt
        End If
    End Sub

    Private Sub SetPortEnable(ByRef Index As Short)
        Dim cnt As Short

        ' PTiom is stored even while closed, so the chosen block is used once Open succeeds.
        PTiom = Index * &H10

        If OpenFlag Then
            For cnt = 0 To 7

                If PTNUM(0, Index) And (2 ^ cnt) Then
                    Me.lblOut(cnt).Enabled = True
                Else
                    Me.lblOut(cnt).Enabled = False
                End If
                If PTNUM(1, Index) And (2 ^ cnt) Then
                    Me.lblInp(cnt).Enabled = True
                Else
                    Me.lblInp(cnt).Enabled = False
                End If
            Next cnt
        End If
        PlaySound(ClickSnd)
    End Sub


    Private Sub optPort_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPort.CheckedChanged
        ' CheckedChanged fires for both the button losing and the one gaining the check, and only
        ' the newly checked one acts.
        If eventSender.Checked Then
            Dim Index As Short = optPort.GetIndex(eventSender)
            SetPortEnable(Index)
        End If
    End Sub


    Private Sub TimIOM_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimIOM.Tick
        Dim retstr As String
        retstr = ""

        If OpenFlag Then
            retstr = USB_IO3WB.GetIOblockData(PTiom)
            ' A reply of at least 32 characters sets ConFlg to -1, and anything shorter sets it to
            ' 0.
            If Len(retstr) >= 2 * &H10 Then
                DisplayIOM(gRcv)
                ConFlg = -1
            Else
                ConFlg = 0
            End If
        End If
    End Sub
	
	
	Public Sub ReformIOB(ByRef r As String, ByRef pt As Short)
		Dim cnt As Short
		Dim sh As Short
		
		' Character 3 of the reply is the block number, returned through ByRef pt. From character
		' 6 on come sixteen two-digit hex bytes. The first eight go to OutTbl(pt*8 to pt*8+7), so
		' pt = 2 fills OutTbl(16 to 23). The next eight go to BlkInTbl(0 to 7).
		pt = Val("&H" & Mid(r, 3, 1))
		sh = pt * 8
		cnt = 0
		' The end bound sh + 7 is evaluated once, before the loop starts.
		For sh = sh To (sh + 7)
			OutTbl(sh) = Val("&H" & Mid(r, 6 + cnt, 2))
			cnt = cnt + 2
		Next sh
		For sh = 0 To 7
			BlkInTbl(sh) = Val("&H" & Mid(r, 6 + cnt, 2))
			cnt = cnt + 2
		Next sh
	End Sub

    Public Sub DisplayIOM(ByRef Recv As String)
        Dim Pt As Short
        Dim Sepa As Short
        Dim lblLine As String
        Dim cnt As Short
        ReformIOB(Recv, Pt)
        ' cnt and Sepa step by 2, so cnt \ 2 is the row 0-7 and Sepa \ 2 is the bit 0-7. Bit n is
        ' written at character 2n+1, so BlkInTbl(3) = &H05 turns row 3 into " 1 0 1 0 0 0 0 0",
        ' with bit 0 leftmost.
        For cnt = 0 To &HF Step &H2
            lblLine = lblInp(cnt \ 2).Text
            For Sepa = 0 To &HF Step &H2
                If (BlkInTbl(cnt \ 2) And (2 ^ (Sepa \ 2))) Then
                    Mid(lblLine, Sepa + 1, 2) = " 1"
                Else
                    Mid(lblLine, Sepa + 1, 2) = " 0"
                End If
            Next Sepa
            lblInp(cnt \ 2).Text = lblLine
        Next cnt
        For cnt = 0 To &HF Step &H2
            lblLine = lblOut(cnt \ 2).Text
            For Sepa = 0 To &HF Step &H2
                ' Output rows come from block Pt's eight-entry slice of OutTbl.
                If OutTbl(Pt * 8 + cnt \ 2) And (2 ^ (Sepa \ 2)) Then
                    Mid(lblLine, Sepa + 1, 2) = " 1"
                Else
                    Mid(lblLine, Sepa + 1, 2) = " 0"
                End If
            Next Sepa
            lblOut(cnt \ 2).Text = lblLine
        Next cnt

    End Sub


    Private Sub lblOut_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblOut.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        'UPGRADE_WARNING: Shift has a new behavior. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="2EED02CB-5C0E-4DC1-AE94-4FAA3A30F51A"'
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)

        'タッチパネルのクリック座標による操作

        Dim Index As Short
        Dim tmpd() As Byte
        Dim sx As Single
        Dim ysx As Single
        Dim ConX As Single
        Dim ConY As Single
        Dim r As String
        Dim Xa As Short
        Dim Ya As Short
        Dim cw As Single

        Index = lblOut.GetIndex(eventSender)
        ReDim tmpd(16)

        ' Cells are 152 twips wide. After a 7-twip offset, ConX is twice the cell column, which
        ' matches the two-character slot DisplayIOM writes. Example: X = 513 gives sx = 506, ConX
        ' = 6 (bit 3) and remainder 50, which is a hit.
        cw = 152
        sx = X - 7

        ConX = (sx \ cw) * 2
        ysx = sx Mod cw
        If ((24 <= ysx) And (ysx <= 168)) And (ConX <= 14) Then
            'ブロック識別
            Xa = True
        End If
        ' The vertical hit needs Y in the first 152-twip band, with a remainder of 24 to 144.
        ConY = Y \ cw
        ysx = Y Mod cw
        If ((24 <= ysx) And (ysx <= 144)) And (ConY = 0) Then
            'ブロック識別
            Ya = True
        End If

        ' Xa and Ya hold True (-1) only when set, so And is nonzero only when both axes hit.
        If (Xa And Ya) Then
            r = lblOut(Index).Text
            ' A bit shown as " 0" is switched on and any other is switched off. The port is PTiom
            ' Or Index, so block &H20, row 3 gives port &H23.
            If Mid(r, ConX + 1, 2) = " 0" Then
                BitOn(PTiom Or Index, ConX \ 2)
            Else
                BitOff(PTiom Or Index, ConX \ 2)
            End If
            PlaySound(ClickSnd)
        End If

    End Sub

    Private Sub cmdOutClr_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOutClr.Click
        AllOutCls()
    End Sub

    Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
        Dim cnt As Short
        Dim cntMax As Short

        USB_IO3WB.USB_Open()
        ' The controls change only when erf is 0 after USB_Open.
        If USB_IO3WB.erf = 0 Then
            cmdOpen.Enabled = False
            cmdClose.Enabled = True
            USB_IO3WB.OpenFlag = True


            ' This enables rows 0-7 when PTiom is nonzero and rows 0-2 otherwise. SetPortEnable
            ' below then sets each row from the PTNUM masks.
            If PTiom <> 0 Then
                cntMax = 7
            Else
                cntMax = 2
            End If
            For cnt = 0 To cntMax
                lblOut(cnt).Enabled = True
                lblInp(cnt).Enabled = True
            Next

            ' SetEnablePortNum must run before SetPortEnable so the masks are current.
            SetEnablePortNum()
            cmdOutClr.Enabled = True

            SetPortEnable(PTiom \ &H10)

            cmdByteOut.Enabled = True
            cmdBitOn.Enabled = True
            cmdBitOff.Enabled = True
            cmdIinput.Enabled = True
            cmdQinput.Enabled = True
            cmdFBinput.Enabled = True
            cmdStatusVersion.Enabled = True

            TimIOM.Enabled = True
        End If

    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Dim cnt As Short

        ' Errors jump to Exlb, whose Resume Next continues at the statement after the failure, so
        ' the rest of the reset still runs.
        On Error GoTo Exlb

        USB_IO3WB.USB_Close()

        USB_IO3WB.OpenFlag = False

        cmdOpen.Enabled = True
        cmdClose.Enabled = False
        TimIOM.Enabled = False

        ConFlg = 0

        Me.Controls("lblConf").BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        Me.Controls("lblConf").Text = "               Comm Off"
        For cnt = 0 To 7
            lblOut(cnt).Enabled = False
            lblInp(cnt).Enabled = False
        Next cnt

        cmdOutClr.Enabled = False

        cmdByteOut.Enabled = False
        cmdBitOn.Enabled = False
        cmdBitOff.Enabled = False
        cmdIinput.Enabled = False
        cmdQinput.Enabled = False
        cmdFBinput.Enabled = False
        cmdStatusVersion.Enabled = False
        Exit Sub

Exlb:
        Resume Next
    End Sub


    Private Sub cmdByteOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdByteOut.Click
        Dim pt As Short
        Dim dat As Short

        ' Both combo texts are parsed as hex, so "1F" gives 31.
        pt = Val("&H" & cmbBytePT.Text)
        dat = Val("&H" + cmbByteDT.Text)

        USB_IO3WB.PortOut(pt, dat)
    End Sub

    Private Sub cmdBitOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOn.Click
        Dim pt As Short
        Dim bt As Short

        pt = Val("&H" & cmbBtOnPT.Text)
        ' The bit number is parsed as decimal, which is valid for 0-7.
        bt = Val(cmbBtOnBT.Text)

        USB_IO3WB.BitOn(pt, bt)
    End Sub

    Private Sub cmdBitOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOff.Click
        Dim pt As Short
        Dim bt As Short

        pt = Val("&H" & cmbBtOffPT.Text)
        bt = Val(cmbBtOffBT.Text)

        USB_IO3WB.BitOff(pt, bt)
    End Sub

    Private Sub cmdFBinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFBinput.Click
        Dim pt As Short
        Dim ret As String

        pt = Val("&H" & cmbFBport.Text)

        ret = USB_IO3WB.GetIOblockData(pt)
        ' The block reply is split into its first 16 characters, shown as output data, and the
        ' next 16, shown as input data.
        Me.lblFBoutDT.Text = Mid(ret, 1, &H10)
        Me.lblFBinpDT.Text = Mid(ret, &H10 + 1, &H10)
    End Sub

    Private Sub cmdIinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIinput.Click
        Dim pt As Short
        Dim dat As Short

        pt = Val("&H" + cmbInPort.Text)
        dat = USB_IO3WB.PortIinp(pt)

        ' The read value is shown as two hex digits.
        Me.lblInpData.Text = RightStr("0" + Hex(dat), 2)
    End Sub

    Private Sub cmdQinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQinput.Click
        Dim pt As Short
        Dim dat As Short

        pt = Val("&H" & cmbQPort.Text)
        dat = USB_IO3WB.PortQinp(pt)

        Me.lblQData.Text = RightStr("0" + Hex(dat), 2)
    End Sub

    Private Sub cmdStatusVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStatusVersion.Click

        USB_IO3WB.GetStatus()
        ' ExtIoF and VerStr are read after GetStatus, in the same order SetEnablePortNum uses.
        Me.lblStatus.Text = RightStr("0" + Hex(USB_IO3WB.ExtIoF), 2)
        Me.lblVersion.Text = USB_IO3WB.VerStr
    End Sub
End Class
