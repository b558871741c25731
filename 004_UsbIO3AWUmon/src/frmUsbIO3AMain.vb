' Drives a form that opens a USB digital I/O device through the USB_IO3A module, writes bytes or
' single bits to ports, reads input and output-record ports, and keeps a live bit map of one
' 16-port block. Opening the device enables the controls, builds per-block enable masks from the
' device status and starts a 100 ms timer. Each tick fetches a block of I/O data, which ReformIOBA
' parses into USB_IO3A.OutTblA and BlkInTblA and DisplayIOMA draws into the lblOut and lblInp
' label arrays. UsbIO3A_Main.PTiomA holds the chosen block base (0, 16, 32 or 48) and is shared by
' the timer, the option buttons and the label clicks. Closing the device or the form stops polling
' and disables the I/O controls.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class frmUsbIO3AMain
	Inherits System.Windows.Forms.Form
    'frmUsbIO3AMain is input and output test for USB-IO3-A(WinUSB)
    '2012/07/25  start.
    'Visual Basic 2008 used
    '2012/12/27  Ver 1.0.4262.31973  Registering ENC
    '2013/01/09  Ver 1.0.4262.31974  To Unicode 
    '2013/02/16  Ver 1.0.4262.31976   Regist Vista/7 x86/x64
    '2013/02/28  Ver 1.0.4262.31978   Amend WinUSB707B.inf
    '2013/03/12  Ver 1.0.4262.31979   Amend WinUSB707B.inf
    '2013/04/18  Ver 1.0.4262.31983   For All USB-IO
    '2013/04/20  Ver 1.0.4262.31985   Amend WinUSB707B.inf

    Private SELBDA As Short
    ''' <summary>
    ''' Per-block label masks filled by SetEnablePortNumA: row 0 gates output labels, row 1 input
    ''' labels, and the column is the block index PTiomA \ 16.
    ''' </summary>
    Private PTNUMA(2, 4) As Short

    Private Sub frmUsbIO3Main_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim i As Short, ii As Short
        'Detect Flag
        USB_IO3A.OpenFlagA = False
        cmdCloseA.Enabled = False
        'Set Form Position
        Me.Top = UsbIO3A_Main.IoFrmTop

        'Initialise
        cmdOpenA.Enabled = True
        cmdCloseA.Enabled = False
        'Output Port ComboBox
        For ii = 0 To 48 Step 16
            For i = 0 To 7
                cmbBytePTA.Items.Add(RightStr("0" & Hex(ii + i), 2))
                cmbBtOnPTA.Items.Add(RightStr("0" & Hex(ii + i), 2))
                cmbBtOffPTA.Items.Add(RightStr("0" & Hex(ii + i), 2))
                cmbInPortA.Items.Add(RightStr("0" & Hex(ii + i), 2))
                cmbQPortA.Items.Add(RightStr("0" & Hex(ii + i), 2))
            Next i
        Next ii
        'Byte Data
        For ii = 0 To 255
            cmbByteDTA.Items.Add(RightStr("0" & Hex(ii), 2))
        Next ii
        'Bit No
        For i = 0 To 7
            cmbBtOnBTA.Items.Add(Hex(i))
            cmbBtOffBTA.Items.Add(Hex(i))
        Next i
        'FB-Input Port
        For ii = 0 To 48 Step 16
            ' Only block bases 00, 10, 20 and 30 are offered, since this list feeds the block read
            ' in cmdFBinputA_Click.
            cmbFBportA.Items.Add(RightStr("0" & Hex(ii), 2))
        Next ii
        'Command buttons
        cmdByteOutA.Enabled = False
        cmdBitOnA.Enabled = False
        cmdBitOffA.Enabled = False
        cmdIinputA.Enabled = False
        cmdQinputA.Enabled = False
        cmdFBinputA.Enabled = False
        cmdStatusVersionA.Enabled = False

        USB_IO3A.gRcvA = ""
        ' Runs the full close reset so every label and button starts disabled; that handler's
        ' error trap lets it finish even though no device is open yet.
        Me.cmdCloseA_Click(cmdCloseA, New System.EventArgs())

        '
        TimIOMA.Interval = 100
        TimIOMA.Enabled = False

        'Port Select
        optPort(UsbIO3A_Main.PTiomA \ 16).Checked = True
    End Sub

    Private Sub frmUsbIO3Main_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        ' Save Form Position
        UsbIO3A_Main.IoFrmTop = Me.Top
        UsbIO3A_Main.IoFrmLeft = Me.Left
        UsbIO3A_Main.frmUsbIO3MainSave()

        'Windows Close
        If USB_IO3A.OpenFlagA Then USB_IO3A.USB_Close_A()
        ' Cancel is written back unchanged, so closing is never blocked.
        eventArgs.Cancel = Cancel
    End Sub

    Private Sub frmUsbIO3Main_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End ' End All
    End Sub

    '------------------------------------------------------------------------
    'Function Name: RightStr
    '------------------------------------------------------------------------
    Private Function RightStr(ByVal Sstr As String, ByVal num As Integer) As String
        ' Returns the last num characters; callers prefix "0" to pad hex values to two digits.
        RightStr = VB.Right(Sstr, num)
    End Function

    '--------------------------------------------------------------------------------
    'Set Enable PortNumA
    '--------------------------------------------------------------------------------
    Public Sub SetEnablePortNumA()
        Dim ii As Short

        ' GetStatus_A refreshes ExtIoFA, whose bits say which nibbles of each block are enabled.
        USB_IO3A.GetStatus_A()
        SELBDA = USB_IO3A.ExtIoFA
        ' The masks are cleared first, so an ExtIoFA of zero enables no row.
        For ii = 0 To 7
            PTNUMA(0, ii \ 2) = 0
            PTNUMA(1, ii \ 2) = 0
        Next ii
        ' Bit ii maps to column ii \ 2: an even ii sets the low nibble &HF and an odd ii the high
        ' nibble &HF0. For example, ExtIoFA = &H05 gives &H0F in columns 0 and 1, and &H03 gives
        ' &HFF in column 0. Both rows receive the same mask.
        If (SELBDA) Then
            For ii = 0 To 7
                If (SELBDA And CLng(2 ^ ii)) Then
                    If (ii + 1) Mod 2 Then
                        PTNUMA(0, ii \ 2) = PTNUMA(0, ii \ 2) Or &HF
                        PTNUMA(1, ii \ 2) = PTNUMA(1, ii \ 2) Or &HF
                    Else
                        PTNUMA(0, ii \ 2) = PTNUMA(0, ii \ 2) Or &HF0
                        PTNUMA(1, ii \ 2) = PTNUMA(1, ii \ 2) Or &HF0
                    End If
                End If
            Next ii
        End If
    End Sub

    '=========================================================================================
    'Set Enable Port Number'
    Private Sub SetPortEnableA(ByRef Index As Short)

        Dim i As Short
        ' Stores the block base that the timer and label clicks read.
        UsbIO3A_Main.PTiomA = Index * 16
        ' Labels change only while the device is open, so after a close they stay disabled.
        If USB_IO3A.OpenFlagA Then
            'Out Port
            For i = 0 To 7
                If (PTNUMA(0, Index) And CLng(2 ^ i)) Then
                    lblOut.Item(i).Enabled = True
                Else
                    lblOut.Item(i).Enabled = False
                End If

                If (PTNUMA(1, Index) And CLng(2 ^ i)) Then
                    lblInp.Item(i).Enabled = True
                Else
                    lblInp.Item(i).Enabled = False
                End If
            Next i
        End If
        UsbIO3A_Main.PlaySound(5)
    End Sub

    Private Sub optPort_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPort.CheckedChanged
        ' CheckedChanged fires for the button losing the check as well; only the newly checked one
        ' acts.
        If eventSender.Checked Then
            Dim Index As Short = optPort.GetIndex(eventSender)
            SetPortEnableA(Index)
        End If
    End Sub

    Private Sub TimIOMA_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimIOMA.Tick
        ' - Event is ocuurring Timer'
        'Get Input port Data & Display
        Dim SndData As String = ""
        If USB_IO3A.OpenFlagA Then
            SndData = USB_IO3A.GetIOblockData_A(UsbIO3A_Main.PTiomA)
            ' A reply shorter than 32 characters clears ConFlgA and leaves the labels as they
            ' were.
            If VB.Len(SndData) >= 32 Then
                Me.DisplayIOMA(USB_IO3A.gRcvA)
                UsbIO3A_Main.ConFlgA = True
            Else
                UsbIO3A_Main.ConFlgA = 0
            End If
        End If
    End Sub

    '=========================================================================================
    'Reform data'
    Public Sub ReformIOBA(ByRef r As String, ByRef pt As Short)
        Dim ii As Short
        Dim iii As Short
        Dim pf As Short
        ' Character 3 holds the block digit; from character 6, eight two-digit hex bytes of output
        ' data follow, then eight of block input. If that digit is "2", outputs fill OutTblA(16 to
        ' 23), while inputs always fill BlkInTblA(0 to 7). pt goes back to the caller by
        ' reference.
        pt = VB.Val("&H" & Mid(r, 3, 1))
        'Out Port Data
        pf = pt * 8
        iii = 0
        ' iii grows by 2 per byte, so output bytes start at characters 6, 8 and on to 20, and
        ' input bytes at 22 to 36.
        For ii = 0 To 7
            USB_IO3A.OutTblA(pf + ii) = VB.Val("&H" & Mid(r, 6 + iii, 2))
            iii = iii + 2
        Next ii
        'Blk Input Port Data
        For ii = 0 To 7
            USB_IO3A.BlkInTblA(ii) = VB.Val("&H" & Mid(r, 6 + iii, 2))
            iii = iii + 2
        Next ii
    End Sub


    '=========================================================================================
    Public Sub DisplayIOMA(ByRef Recv As String)
        Dim ii As Short, i As Short
        Dim s As String
        Dim pt As Short

        ReformIOBA(Recv, pt)

        'Input Port Information
        For i = 0 To 15 Step 2
            ' Each label's text is rewritten in place: bit b takes characters 2b+1 and 2b+2 as "
            ' 1" or " 0", with bit 0 on the left. BlkInTblA(0) = &H05 shows " 1 0 1 0 0 0 0 0".
            ' The Mid statement never lengthens a string, so a label must already hold 16
            ' characters.
            s = lblInp.Item(i \ 2).Text
            For ii = 0 To 15 Step 2
                If (USB_IO3A.BlkInTblA(i \ 2) And CLng(2 ^ (ii \ 2))) Then
                    Mid(s, ii + 1, 2) = " 1"
                Else
                    Mid(s, ii + 1, 2) = " 0"
                End If
            Next ii
            lblInp.Item(i \ 2).Text = s
        Next i
        'Out Port Information
        For i = 0 To 15 Step 2
            s = lblOut.Item(i \ 2).Text
            For ii = 0 To 15 Step 2
                ' Outputs are indexed pt*8 + label, so the labels show the block named in the
                ' received data.
                If (USB_IO3A.OutTblA((pt * 8) + (i \ 2)) And CLng(2 ^ (ii \ 2))) Then
                    Mid(s, ii + 1, 2) = " 1"
                Else
                    Mid(s, ii + 1, 2) = " 0"
                End If
            Next ii
            lblOut.Item(i \ 2).Text = s
        Next i

    End Sub

    Private Sub lblOut_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblOut.MouseDown
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000
        ' The click is turned into a bit cell: coordinates go to twips and shift by 7, and each
        ' cell is 152 twips wide. fx is twice the cell number, which is the bit's character offset
        ' in the label text.
        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim i As Short, ipt As Short
        Dim rc(16) As Byte
        Dim fx As Single, fy As Single, fyw As Single
        Dim cx As Short, cy As Short
        Dim s As String
        Dim rx As Single, ry As Single, rlen As Single

        Dim iX As Short = lblOut.GetIndex(eventSender)
        rlen = 152
        X = X - 7
        fyw = Y
        fx = (CLng(X) \ CLng(rlen)) * 2
        rx = X Mod rlen
        ' A hit needs rx of at least 24 and fx no more than 14 (eight cells); Y must fall in the
        ' first 152-twip row between 24 and 144. For example, X = 7 + 152*3 + 50 gives fx = 6 and
        ' rx = 50, which is bit 3.
        If 24 <= rx And rx <= 168 And fx <= 14 Then cx = True
        fy = CLng(fyw) \ CLng(rlen)
        ry = fyw Mod rlen
        If 24 <= ry And ry <= 144 And fy = 0 Then cy = True

        If cx And cy Then
            s = lblOut.Item(iX).Text
            ' A bit shown as " 0" is switched on and anything else off. The port is PTiomA Or the
            ' label index, so block 16 with label 2 gives port 18 (&H12).
            If Mid(s, fx + 1, 2) = " 0" Then
                ipt = UsbIO3A_Main.PTiomA Or iX
                i = CLng(fx) \ CLng(2)
                USB_IO3A.BitOn_A(ipt, i)
            Else
                i = UsbIO3A_Main.PTiomA Or iX
                ipt = CLng(fx) \ CLng(2)
                ' The two variables swap roles here, but the call still passes port then bit, the
                ' same order as BitOn_A above.
                USB_IO3A.BitOff_A(i, ipt)
            End If
            UsbIO3A_Main.PlaySound(5)
        End If
    End Sub

    '=========================================================================================
    'Output Port Allclear'
    Private Sub cmdOutClrA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOutClrA.Click

        USB_IO3A.AllOutCls_A()

    End Sub

    '=========================================================================================
    'Open Button'
    Private Sub cmdOpenA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpenA.Click
        Dim i As Short
        Dim Npt As Short
        Dim pt As Short

        USB_IO3A.USB_Open_A()
        ' An erfA of 0 counts as a successful open; any other value leaves the form unchanged.
        If USB_IO3A.erfA = 0 Then
            cmdOpenA.Enabled = False
            cmdCloseA.Enabled = True
            USB_IO3A.OpenFlagA = True
            ' A nonzero block base enables labels 0 to 7 and block 0 only 0 to 2; SetPortEnableA
            ' then applies the masks to these.
            If UsbIO3A_Main.PTiomA Then
                Npt = 7
            Else
                Npt = 2
            End If

            For i = 0 To Npt
                Me.lblOut.Item(i).Enabled = True
                Me.lblInp.Item(i).Enabled = True
            Next i

            ' Must come after OpenFlagA is set and before SetPortEnableA, which reads PTNUMA and
            ' updates labels only while open.
            SetEnablePortNumA()                                         'enable number set of port(Enable or Disable)
            cmdOutClrA.Enabled = True
            pt = UsbIO3A_Main.PTiomA \ 16
            SetPortEnableA(pt)                                   'Port Number Set
            cmdByteOutA.Enabled = True
            cmdBitOnA.Enabled = True
            cmdBitOffA.Enabled = True
            cmdIinputA.Enabled = True
            cmdQinputA.Enabled = True
            cmdFBinputA.Enabled = True
            cmdStatusVersionA.Enabled = True

            ' Polling starts only after the masks and port are set.
            TimIOMA.Enabled = True

        End If
    End Sub

    '=========================================================================================
    ' Close Button'
    Private Sub cmdCloseA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCloseA.Click
        Dim i As Short
        ' Any error resumes at the next statement, so the reset below always completes.
        On Error GoTo pp

        USB_IO3A.USB_Close_A()
        USB_IO3A.OpenFlagA = False
        'Close Button ill off'
        cmdOpenA.Enabled = True
        cmdCloseA.Enabled = False
        TimIOMA.Enabled = False

StopWait:
        UsbIO3A_Main.ConFlgA = 0
        ' The status label is found by name and shows the comms-off state; ConFlgA is cleared to
        ' match.
        Me.Controls.Item("lblConfA").BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        Me.Controls.Item("lblConfA").Text = "               Comm Off"
        For i = 0 To 7
            Me.lblOut.Item(i).Enabled = False
            Me.lblInp.Item(i).Enabled = False
        Next i
        cmdOutClrA.Enabled = False
        cmdByteOutA.Enabled = False
        cmdBitOnA.Enabled = False
        cmdBitOffA.Enabled = False
        cmdIinputA.Enabled = False
        cmdQinputA.Enabled = False
        cmdFBinputA.Enabled = False
        cmdStatusVersionA.Enabled = False

        Exit Sub
pp:
        Resume Next
    End Sub

    Private Sub cmdByteOutA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdByteOutA.Click 'Byte'
        Dim ptnum As Short
        Dim dtnum As Short

        ' The combo texts are hex, so "&H" is prefixed before Val.
        ptnum = VB.Val("&H" & cmbBytePTA.Text)
        dtnum = VB.Val("&H" & cmbByteDTA.Text)
        USB_IO3A.PortOut_A(ptnum, dtnum)

    End Sub

    ' Bit On'
    Private Sub cmdBitOnA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOnA.Click
        Dim ptnum As Short
        Dim btnum As Short

        ptnum = VB.Val("&H" & cmbBtOnPTA.Text)
        ' The bit number is parsed without "&H"; for 0 to 7 decimal and hex agree.
        btnum = VB.Val(cmbBtOnBTA.Text)
        USB_IO3A.BitOn_A(ptnum, btnum)

    End Sub
    'Bit OFF'
    Private Sub cmdBitOffA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOffA.Click
        Dim ptnum As Short
        Dim btnum As Short

        ptnum = VB.Val("&H" & cmbBtOffPTA.Text)
        btnum = VB.Val(cmbBtOffBTA.Text)
        USB_IO3A.BitOff_A(ptnum, btnum)
    End Sub

    'FB-Input Port

    Private Sub cmdFBinputA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdFBinputA.Click
        Dim RcvDat As String
        ' The reply is split into its first and second 16 characters for the output and input
        ' displays.
        RcvDat = USB_IO3A.GetIOblockData_A(VB.Val("&H" & cmbFBportA.Text))
        lblFBoutDTA.Text = Mid(RcvDat, 1, 16)
        lblFBinpDTA.Text = Mid(RcvDat, 17, 16)
    End Sub

    'Input Port
    Private Sub cmdIinputA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIinputA.Click
        Dim ptnum As Short
        Dim dat2 As Short
        ptnum = VB.Val("&H" & cmbInPortA.Text)
        dat2 = USB_IO3A.PortIinp_A(ptnum)
        lblInpDataA.Text = RightStr("0" & Hex(dat2), 2)
    End Sub

    ' Output Record port
    Private Sub cmdQinputA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQinputA.Click
        Dim ptnum As Short
        Dim dat2 As Short
        ptnum = VB.Val("&H" & cmbQPortA.Text)
        dat2 = USB_IO3A.PortQinp_A(ptnum)
        lblQDataA.Text = RightStr("0" & Hex(dat2), 2)
    End Sub

    'Version

    Private Sub cmdStatusVersionA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStatusVersionA.Click
        USB_IO3A.GetStatus_A()
        ' Shows ExtIoFA, the same status value that SetEnablePortNumA turns into label masks.
        lblStatusA.Text = RightStr("0" & Hex(USB_IO3A.ExtIoFA), 2)
        lblVersionA.Text = USB_IO3A.VerStrA
    End Sub
End Class
