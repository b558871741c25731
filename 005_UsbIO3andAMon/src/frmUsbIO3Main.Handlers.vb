' Drives two USB I/O boards from one form: the primary board, and a second board handled by the
' controls and routines ending in A. Load fills the port, data and bit combo boxes, puts both
' panels into the closed state and selects the port-group radio button from PTiom or PTiomA. Open
' calls the USB open routine, reads which ports exist into PTNUM, and starts a 100 ms timer. Each
' tick fetches the selected group's I/O block and redraws the output and input labels as rows of "
' 0"/" 1" pairs. Clicking a bit in an output label toggles it, and closing the form closes any
' open board before End stops the program.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class frmUsbIO3Main
    Inherits System.Windows.Forms.Form

    Public WithEvents _Line2_0A As System.Windows.Forms.Label
    Public WithEvents _Line2_1A As System.Windows.Forms.Label
    Public WithEvents Line1A As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label

    Private Sub frmUsbIO3Main_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' CloseF is -1 while the board is closed and 0 while open. FormClosing and the timer only
        ' touch the board when it is 0.
        CloseF = -1
        cmdClose.Enabled = False
        ' Top is placed at 500 twips, converted to pixels. FrmWidth and FrmHeight keep the size in
        ' twips.
        Me.Top = VB6.TwipsToPixelsY(500)
        FrmWidth = VB6.PixelsToTwipsX(Me.Width)
        FrmHeight = VB6.PixelsToTwipsY(Me.Height)
        Dim i, j As Short
        cmdOpen.Enabled = True
        cmdClose.Enabled = False
        i = 0
        ' i takes 0, 16, 32 and 48, and j adds 0..7, so each port combo gets 32 two-digit hex
        ' addresses: 00-07, 10-17, 20-27 and 30-37. For example, 48 + 7 = 55 gives "37".
        Do While i <= 48
            For j = 0 To 7
                cmbBytePT.Items.Add(VB.Right("0" & Hex(i + j), 2))
                cmbBtOnPT.Items.Add(VB.Right("0" & Hex(i + j), 2))
                cmbBtOffPT.Items.Add(VB.Right("0" & Hex(i + j), 2))
                cmbInPort.Items.Add(VB.Right("0" & Hex(i + j), 2))
                cmbQPort.Items.Add(VB.Right("0" & Hex(i + j), 2))
            Next j
            i = i + 16
        Loop
        For i = 0 To 255
            ' Right("0" & Hex(i), 2) pads to two digits, so 10 gives "0A" and 255 gives "FF".
            cmbByteDT.Items.Add(VB.Right("0" & Hex(i), 2))
        Next i
        For j = 0 To 7
            ' Bit numbers are single digits 0..7, so the bit handlers can read them with plain Val
            ' and no "&H" prefix.
            cmbBtOnBT.Items.Add(Hex(j))
            cmbBtOffBT.Items.Add(Hex(j))
        Next j
        ' The command buttons stay disabled until an open succeeds.
        cmdByteOut.Enabled = False
        cmdBitOn.Enabled = False
        cmdBitOff.Enabled = False
        cmdIinput.Enabled = False
        cmdQinput.Enabled = False

        ' The second board's panel gets the same setup with its own flag, combos and buttons.
        CloseFA = -1
        cmdCloseA.Enabled = False
        cmdOpenA.Enabled = True
        cmdCloseA.Enabled = False
        i = 0
        Do While i <= 48
            For j = 0 To 7
                cmbBytePTA.Items.Add(VB.Right("0" & Hex(i + j), 2))
                cmbBtOnPTA.Items.Add(VB.Right("0" & Hex(i + j), 2))
                cmbBtOffPTA.Items.Add(VB.Right("0" & Hex(i + j), 2))
                cmbInPortA.Items.Add(VB.Right("0" & Hex(i + j), 2))
                cmbQPortA.Items.Add(VB.Right("0" & Hex(i + j), 2))
            Next j
            i = i + 16
        Loop
        For i = 0 To 255
            cmbByteDTA.Items.Add(VB.Right("0" & Hex(i), 2))
        Next i
        For j = 0 To 7
            cmbBtOnBTA.Items.Add(Hex(j))
            cmbBtOffBTA.Items.Add(Hex(j))
        Next j
        cmdByteOutA.Enabled = False
        cmdBitOnA.Enabled = False
        cmdBitOffA.Enabled = False
        cmdIinputA.Enabled = False
        cmdQinputA.Enabled = False

        gRcv = ""
        gRcvA = ""
        ' Calling both close handlers puts each panel into the "Comm Off" look. Their error trap
        ' keeps the reset going if closing a board that was never opened raises an error.
        cmdClose_Click(cmdClose, New System.EventArgs())
        cmdCloseA_Click(cmdCloseA, New System.EventArgs())
        ' Both timers poll every 100 ms, but they only run once Open succeeds.
        TimIOM.Interval = 100
        TimIOMA.Interval = 100
        TimIOM.Enabled = False
        TimIOMA.Enabled = False
        ' PTiom \ &H10 picks the radio button, so &H20 selects optPort(2). Checking it can raise
        ' CheckedChanged, which runs SetPortEnable. That rewrites PTiom to the same value, leaves
        ' the labels alone because CloseF is -1, and plays the click.
        optPort((PTiom \ &H10)).Checked = True
        optPortA((PTiomA \ &H10)).Checked = True
    End Sub

    Private Sub frmUsbIO3Main_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
        ' The position is stored in pixels, as Main reads it back, before frmUsbIO3MainSave runs.
        IoFrmTop = Me.Top
        IoFrmLeft = Me.Left
        frmUsbIO3MainSave()
        ' Only a board whose flag is 0, meaning it was opened successfully, is closed here.
        If CloseF = 0 Then
            Call USB_Close()
        End If
        If CloseFA = 0 Then
            Call USB_Close_A()
        End If
        eventArgs.Cancel = Cancel
    End Sub

    ''' <summary>
    ''' End stops the whole program once this form has closed.
    ''' </summary>
    Private Sub frmUsbIO3Main_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
        ' The code treats erf = 0 after USB_Open as success. Otherwise the panel stays in its
        ' closed state.
        USB_Open()
        Dim j, MaxByte As Short
        If erf = 0 Then
            cmdOpen.Enabled = False
            cmdClose.Enabled = True
            TimIOM.Enabled = True
            CloseF = 0
            ' With port group 0 only labels 0-2 are enabled here, and with any other group all 8
            ' are.
            If PTiom <> 0 Then
                MaxByte = 7
            Else
                MaxByte = 2
            End If
            For j = 0 To MaxByte
                lblOut(j).Enabled = True
                lblInp(j).Enabled = True
            Next j
            ' SetEnablePortNum must run first because SetPortEnable reads PTNUM. SetPortEnable
            ' then resets every label's Enabled, replacing the loop above.
            Call SetEnablePortNum()
            Call SetPortEnable(PTiom \ &H10)
            cmdByteOut.Enabled = True
            cmdBitOn.Enabled = True
            cmdBitOff.Enabled = True
            cmdIinput.Enabled = True
            cmdQinput.Enabled = True
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClose.Click
        Dim Index As Short
        ' Any error jumps to ExitProc. Resume Next then continues after the failing statement, so
        ' the rest of the reset still runs.
        On Error GoTo ExitProc
        CloseF = -1
        USB_Close()
        cmdOpen.Enabled = True
        cmdClose.Enabled = False
        TimIOM.Enabled = False
        ConFlg = 0
        ' The label is found by name. OLE color &H8080FF has red FF, green 80 and blue 80, which
        ' gives the light red "off" shade.
        Me.Controls("lblConf").BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        Me.Controls("lblConf").Text = "               Comm Off"
        ' All eight labels are disabled, whatever MaxByte was at open.
        For Index = 0 To 7
            lblOut(Index).Enabled = False
            lblInp(Index).Enabled = False
        Next Index
        cmdByteOut.Enabled = False
        cmdBitOn.Enabled = False
        cmdBitOff.Enabled = False
        cmdIinput.Enabled = False
        cmdQinput.Enabled = False
        Exit Sub

ExitProc:
        Resume Next
    End Sub

    Private Sub cmdOpenA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpenA.Click
        ' Same as cmdOpen_Click, using erfA, CloseFA, PTNUMA and the A controls.
        USB_Open_A()
        Dim j, MaxByteA As Short
        If erfA = 0 Then
            cmdOpenA.Enabled = False
            cmdCloseA.Enabled = True
            TimIOMA.Enabled = True
            CloseFA = 0
            If PTiomA <> 0 Then
                MaxByteA = 7
            Else
                MaxByteA = 2
            End If
            For j = 0 To MaxByteA
                lblOutA(j).Enabled = True
                lblInpA(j).Enabled = True
            Next j
            Call SetEnablePortNumA()
            Call SetPortEnableA(PTiomA \ &H10)
            cmdByteOutA.Enabled = True
            cmdBitOnA.Enabled = True
            cmdBitOffA.Enabled = True
            cmdIinputA.Enabled = True
            cmdQinputA.Enabled = True
        End If
    End Sub

    Private Sub cmdCloseA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCloseA.Click
        ' Same reset as cmdClose_Click for the second board's panel.
        Dim Index As Short
        On Error GoTo ExitProc
        CloseFA = -1
        USB_Close_A()
        cmdOpenA.Enabled = True
        cmdCloseA.Enabled = False
        TimIOMA.Enabled = False
        ConFlgA = 0
        Me.Controls("lblConfA").BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
        Me.Controls("lblConfA").Text = "               Comm Off"
        For Index = 0 To 7
            lblOutA(Index).Enabled = False
            lblInpA(Index).Enabled = False
        Next Index
        cmdByteOutA.Enabled = False
        cmdBitOnA.Enabled = False
        cmdBitOffA.Enabled = False
        cmdIinputA.Enabled = False
        cmdQinputA.Enabled = False
        Exit Sub

ExitProc:
        Resume Next
    End Sub

    Private Sub cmdByteOut_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdByteOut.Click
        Dim Pt1, Dt1 As Short
        ' Prefixing "&H" makes Val read the combo text as hex, so "1F" gives 31.
        Pt1 = Val("&H" & cmbBytePT.Text)
        Dt1 = Val("&H" & cmbByteDT.Text)
        Call PortOut(Pt1, Dt1)
    End Sub

    Private Sub cmdBitOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOn.Click
        Dim Pt2, Dt2 As Short
        Pt2 = Val("&H" & cmbBtOnPT.Text)
        ' The bit number is read as decimal, which gives the same value for the digits 0..7.
        Dt2 = Val(cmbBtOnBT.Text)
        Call BitOn(Pt2, Dt2)
    End Sub

    Private Sub cmdBitOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOff.Click
        Dim Pt3, Dt3 As Short
        Pt3 = Val("&H" & cmbBtOffPT.Text)
        Dt3 = Val(cmbBtOffBT.Text)
        Call BitOff(Pt3, Dt3)
    End Sub

    Private Sub cmdIinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIinput.Click
        Dim Pta1, Dta1 As Short
        Pta1 = Val("&H" & cmbInPort.Text)
        ' The returned value is shown as two hex digits. Right keeps only the last two if it is
        ' larger.
        Dta1 = PortIinp(Pta1)
        lblInpData.Text = VB.Right("0" & Hex(Dta1), 2)
    End Sub

    Private Sub cmdQinput_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQinput.Click
        Dim Ptb1, Dtb1 As Short
        Ptb1 = Val("&H" & cmbQPort.Text)
        Dtb1 = PortQinp(Ptb1)
        lblQData.Text = VB.Right("0" & Hex(Dtb1), 2)
    End Sub

    Private Sub lblOut_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblOut.MouseDown
        ' The click is hit-tested in twips against a grid of bit cells. A hit flips that bit on
        ' port PTiom Or Index.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim Index As Short = lblOut.GetIndex(eventSender)
        Dim msg As String
        Dim Data(16) As Byte
        Dim rx, ry, ry2, rx_pix, ry_pix, md As Single
        Dim b As Short
        Dim d0 As Single
        Dim bx As Short
        ' md is the 152-twip cell size used both across and down.
        md = 152
        rx = X - 7
        ry = Y
        ' Worked example: X = 400 twips gives rx = 393. 393 \ 152 = 2, so rx_pix = 4 (the text
        ' offset of bit 2), and 393 Mod 152 = 89 is the position inside that cell.
        rx_pix = (rx \ md) * 2
        ry_pix = rx Mod md
        ' A click in the first 24 twips of a cell is ignored. rx_pix <= 14 limits the hit to cells
        ' 0..7.
        If (24 <= ry_pix And ry_pix <= 168 And rx_pix <= 14) Then
            b = True
        End If
        ' Vertically, only the first row counts: Y must be between 24 and 144 twips.
        ry2 = ry \ md
        d0 = ry Mod md
        If (24 <= d0 And d0 <= (24 + 120) And ry2 = 0) Then
            bx = True
        End If
        ' b and bx are set to True (-1), so b And bx is nonzero only when both tests passed.
        If ((b And bx) <> 0) Then
            msg = lblOut.Item(Index).Text
            ' DisplayIOM writes bit k at characters 2k+1 and 2k+2. Reading " 0" there means the
            ' bit is off, so it is turned on; otherwise it is turned off.
            If Mid(msg, rx_pix + 1, 2) = " 0" Then
                ' The port address joins the group base with the label index, so PTiom = &H10 and
                ' label 3 give &H13. rx_pix \ 2 recovers the bit number.
                Call BitOn(PTiom Or Index, rx_pix \ 2)
            Else
                Call BitOff(PTiom Or Index, rx_pix \ 2)
            End If
            Call PlaySound(ClickSnd)
        End If
    End Sub

    Private Sub cmdByteOutA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdByteOutA.Click
        Dim Pt1, Dt1 As Short
        ' Same as cmdByteOut_Click, sent to the second board through PortOut_A.
        Pt1 = Val("&H" & cmbBytePTA.Text)
        Dt1 = Val("&H" & cmbByteDTA.Text)
        Call PortOut_A(Pt1, Dt1)
    End Sub

    Private Sub cmdBitOnA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOnA.Click
        Dim Pt2, Dt2 As Short
        Pt2 = Val("&H" & cmbBtOnPTA.Text)
        Dt2 = Val(cmbBtOnBTA.Text)
        Call BitOn_A(Pt2, Dt2)
    End Sub

    Private Sub cmdBitOffA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdBitOffA.Click
        Dim Pt3, Dt3 As Short
        Pt3 = Val("&H" & cmbBtOffPTA.Text)
        Dt3 = Val(cmbBtOffBTA.Text)
        Call BitOff_A(Pt3, Dt3)
    End Sub

    Private Sub cmdIinputA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdIinputA.Click
        Dim Pta1, Dta1 As Short
        Pta1 = Val("&H" & cmbInPortA.Text)
        ' The second board's read is formatted the same way as the first.
        Dta1 = PortIinp_A(Pta1)
        lblInpDataA.Text = VB.Right("0" & Hex(Dta1), 2)
    End Sub

    Private Sub cmdQinputA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdQinputA.Click
        Dim Ptb1, Dtb1 As Short
        Ptb1 = Val("&H" & cmbQPortA.Text)
        Dtb1 = PortQinp_A(Ptb1)
        lblQDataA.Text = VB.Right("0" & Hex(Dtb1), 2)
    End Sub

    Private Sub lblOutA_MouseDown(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles lblOutA.MouseDown
        ' Same hit test as lblOut_MouseDown, toggling bits on the second board at PTiomA Or Index.
        Dim Button As Short = eventArgs.Button \ &H100000
        Dim Shift As Short = System.Windows.Forms.Control.ModifierKeys \ &H10000

        Dim X As Single = VB6.PixelsToTwipsX(eventArgs.X)
        Dim Y As Single = VB6.PixelsToTwipsY(eventArgs.Y)
        Dim Index As Short = lblOutA.GetIndex(eventSender)
        Dim msg As String
        Dim Data(16) As Byte
        Dim rx, ry, ry2, rx_pix, ry_pix, md As Single
        Dim b As Short
        Dim d0 As Single
        Dim bx As Short
        md = 152
        rx = X - 7
        ry = Y
        rx_pix = (rx \ md) * 2
        ry_pix = rx Mod md
        If (24 <= ry_pix And ry_pix <= 168 And rx_pix <= 14) Then
            b = True
        End If
        ry2 = ry \ md
        d0 = ry Mod md
        If (24 <= d0 And d0 <= (24 + 120) And ry2 = 0) Then
            bx = True
        End If
        If ((b And bx) <> 0) Then
            msg = lblOutA.Item(Index).Text
            If Mid(msg, rx_pix + 1, 2) = " 0" Then
                Call BitOn_A(PTiomA Or Index, rx_pix \ 2)
            Else
                Call BitOff_A(PTiomA Or Index, rx_pix \ 2)
            End If
            Call PlaySound(ClickSnd)
        End If
    End Sub

    ''' <summary>
    ''' Builds the per-group enable masks from the status read. PTNUM row 0 controls the lblOut
    ''' labels and row 1 the lblInp labels.
    ''' </summary>
    Public Sub SetEnablePortNum()
        Dim i As Short
        GetStatus()
        SELBD = ExtIoF
        ' PTNUM is cleared first, so a zero status enables no row.
        For i = 0 To 7
            ' i \ 2 runs over 0..3, so each of the four groups is cleared in both rows.
            PTNUM(0, i \ 2) = 0
            PTNUM(1, i \ 2) = 0
        Next i
        If ExtIoF <> 0 Then
            For i = 0 To 7
                ' Each status bit covers half a group: even bits set the low nibble (&HF, labels
                ' 0-3) and odd bits the high nibble (&HF0, labels 4-7). For example, ExtIoF = &H05
                ' sets bits 0 and 2, so groups 0 and 1 become &H0F.
                If (SELBD And (2 ^ i)) <> 0 Then
                    If ((i + 1) Mod 2) <> 0 Then
                        PTNUM(0, i \ 2) = PTNUM(0, i \ 2) Or &HF
                        PTNUM(1, i \ 2) = PTNUM(1, i \ 2) Or &HF
                    Else
                        PTNUM(0, i \ 2) = PTNUM(0, i \ 2) Or &HF0
                        PTNUM(1, i \ 2) = PTNUM(1, i \ 2) Or &HF0
                    End If
                End If
            Next i
        End If
    End Sub

    ''' <summary>
    ''' Stores the group base address in PTiom, for example Index 3 gives &amp;H30. While the board
    ''' is open, it enables each label whose bit is set in that group's PTNUM masks.
    ''' </summary>
    Private Sub SetPortEnable(ByRef Index As Short)
        Dim j As Short
        PTiom = Index * &H10
        If CloseF = 0 Then
            For j = 0 To 7
                ' Bit j of the row-0 mask enables lblOut(j), and bit j of row 1 enables lblInp(j).
                If (PTNUM(0, Index) And 2 ^ j) <> 0 Then
                    lblOut(j).Enabled = True
                Else
                    lblOut(j).Enabled = False
                End If
                If (PTNUM(1, Index) And 2 ^ j) <> 0 Then
                    lblInp(j).Enabled = True
                Else
                    lblInp(j).Enabled = False
                End If
            Next j
        End If
        ' The click plays even while the board is closed, including when Load sets the radio
        ' button.
        Call PlaySound(ClickSnd)
    End Sub

    Private Sub optPort_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPort.CheckedChanged

        ' CheckedChanged also fires on the button losing its check, so only the newly checked one
        ' acts.
        If eventSender.Checked Then
            Dim Index As Short = optPort.GetIndex(eventSender)
            SetPortEnable(Index)
        End If
    End Sub

    Private Sub optPortA_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optPortA.CheckedChanged

        If eventSender.Checked Then
            Dim Index As Short = optPortA.GetIndex(eventSender)
            SetPortEnableA(Index)
        End If
    End Sub

    Private Sub TimIOM_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimIOM.Tick
        Dim SB1 As String
        If CloseF = 0 Then
            ' The parentheses around PTiom pass a copy, so the call cannot change PTiom.
            SB1 = GetIOblockData((PTiom))
            ' A reply of 32 or more characters counts as a live link. DisplayIOM then parses the
            ' shared gRcv buffer, not SB1.
            If Len(SB1) >= 32 Then
                DisplayIOM(gRcv)
                ConFlg = True
            Else
                ConFlg = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same polling as TimIOM_Tick, for the second board; lblConfA follows ConFlgA as the main loop
    ''' makes lblConf follow ConFlg.
    ''' </summary>
    Private Sub TimIOMA_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TimIOMA.Tick
        Dim SB1 As String
        If CloseFA = 0 Then
            ' The parentheses around PTiomA likewise pass a copy.
            SB1 = GetIOblockData_A((PTiomA))
            If Len(SB1) >= 32 Then
                DisplayIOMA(gRcvA)
                ConFlgA = True
            Else
                ConFlgA = 0
            End If
            ' ConFlgA = True stores -1, so this test picks the green "Comm On" look (&H80FF80)
            ' after a good reply.
            If ConFlgA = -1 Then
                Me.Controls("lblConfA").BackColor = System.Drawing.ColorTranslator.FromOle(&H80FF80)
                Me.Controls("lblConfA").Text = "               Comm  On"
            Else
                Me.Controls("lblConfA").BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
                Me.Controls("lblConfA").Text = "               Comm Off"
            End If
        End If
    End Sub

    Public Sub ReformIOB(ByRef r As String, ByRef pt As Short)
        ' Parses a reply string. Character 3 is one hex digit naming the group, returned through
        ' pt. Then 16 two-digit hex bytes start at character 6: eight outputs followed by eight
        ' inputs.
        Dim j, i, cn As Short
        pt = Val("&H" & Mid(r, 3, 1))
        cn = pt * 8
        j = 0
        For i = 0 To 7
            ' Outputs go to OutTbl(pt * 8 .. pt * 8 + 7), so group 2 fills OutTbl(16..23). Each
            ' group keeps its own slice.
            OutTbl(cn + i) = Val("&H" & Mid(r, 6 + j, 2))
            j = j + 2
        Next i
        For i = 0 To 7
            ' Inputs always overwrite BlkInTbl(0..7), whatever the group.
            BlkInTbl(i) = Val("&H" & Mid(r, 6 + j, 2))
            j = j + 2
        Next i
    End Sub

    Public Sub DisplayIOM(ByRef Recv As String)
        ' Redraws all eight input and eight output labels from the tables ReformIOB just filled.
        Dim mg As String
        Dim i, Pt As Short
        Dim Pt1 As Short
        Call ReformIOB(Recv, Pt)
        ' Pt1 steps 0, 2, ..., 14, so Pt1 \ 2 is label 0..7. i steps the same way and writes bit i
        ' \ 2 into characters i + 1 and i + 2. For example, &H05 draws " 1 0 1 0 0 0 0 0".
        For Pt1 = 0 To 15 Step 2
            mg = lblInp.Item(Pt1 \ 2).Text
            For i = 0 To 15 Step 2
                If (BlkInTbl(Pt1 \ 2) And (2 ^ (i \ 2))) <> 0 Then
                    ' The Mid statement replaces characters in place without changing the string's
                    ' length, so each label keeps its existing text width.
                    Mid(mg, i + 1, 2) = " 1"
                Else
                    Mid(mg, i + 1, 2) = " 0"
                End If
            Next i
            lblInp.Item(Pt1 \ 2).Text = mg
        Next Pt1
        For Pt1 = 0 To 15 Step 2
            mg = lblOut.Item(Pt1 \ 2).Text
            For i = 0 To 15 Step 2
                ' Output labels read the slice of OutTbl for the group that the reply named.
                If (OutTbl((Pt * 8) + Pt1 \ 2) And (2 ^ (i \ 2))) <> 0 Then
                    Mid(mg, i + 1, 2) = " 1"
                Else
                    Mid(mg, i + 1, 2) = " 0"
                End If
            Next i
            lblOut.Item(Pt1 \ 2).Text = mg
        Next Pt1
    End Sub

    ''' <summary>
    ''' Same layout as ReformIOB, filling OutTblA and BlkInTblA from the second board's reply.
    ''' </summary>
    Public Sub ReformIOBA(ByRef r As String, ByRef pt As Short)
        Dim j, i, cn As Short
        ' pt is handed back to DisplayIOMA, which uses it to choose the OutTblA slice.
        pt = Val("&H" & Mid(r, 3, 1))
        cn = pt * 8
        j = 0
        For i = 0 To 7
            OutTblA(cn + i) = Val("&H" & Mid(r, 6 + j, 2))
            j = j + 2
        Next i
        For i = 0 To 7
            BlkInTblA(i) = Val("&H" & Mid(r, 6 + j, 2))
            j = j + 2
        Next i
    End Sub

    ''' <summary>
    ''' Same drawing as DisplayIOM, on the second board's labels.
    ''' </summary>
    Public Sub DisplayIOMA(ByRef Recv As String)
        Dim mg As String
        Dim i, Pt As Short
        Dim Pt1 As Short
        Call ReformIOBA(Recv, Pt)
        For Pt1 = 0 To 15 Step 2
            mg = lblInpA.Item(Pt1 \ 2).Text
            For i = 0 To 15 Step 2
                ' Bit k of input byte BlkInTblA(n) is drawn at characters 2k+1 and 2k+2 of
                ' lblInpA(n).
                If (BlkInTblA(Pt1 \ 2) And (2 ^ (i \ 2))) <> 0 Then
                    Mid(mg, i + 1, 2) = " 1"
                Else
                    Mid(mg, i + 1, 2) = " 0"
                End If
            Next i
            lblInpA.Item(Pt1 \ 2).Text = mg
        Next Pt1
        For Pt1 = 0 To 15 Step 2
            mg = lblOutA.Item(Pt1 \ 2).Text
            For i = 0 To 15 Step 2
                ' The output label reads OutTblA at pt * 8 plus the label number.
                If (OutTblA((Pt * 8) + Pt1 \ 2) And (2 ^ (i \ 2))) <> 0 Then
                    Mid(mg, i + 1, 2) = " 1"
                Else
                    Mid(mg, i + 1, 2) = " 0"
                End If
            Next i
            lblOutA.Item(Pt1 \ 2).Text = mg
        Next Pt1
    End Sub

    Public Sub SetEnablePortNumA()
        ' Same mask building as SetEnablePortNum, from GetStatus_A and ExtIoFA into PTNUMA. A zero
        ' status leaves every mask cleared.
        Dim i As Short
        GetStatus_A()
        SELBDA = ExtIoFA
        For i = 0 To 7
            PTNUMA(0, i \ 2) = 0
            PTNUMA(1, i \ 2) = 0
        Next i
        If ExtIoFA <> 0 Then
            For i = 0 To 7
                If (SELBDA And (2 ^ i)) <> 0 Then
                    ' Even status bits set the low nibble and odd bits the high nibble of group i
                    ' \ 2.
                    If ((i + 1) Mod 2) <> 0 Then
                        PTNUMA(0, i \ 2) = PTNUMA(0, i \ 2) Or &HF
                        PTNUMA(1, i \ 2) = PTNUMA(1, i \ 2) Or &HF
                    Else
                        PTNUMA(0, i \ 2) = PTNUMA(0, i \ 2) Or &HF0
                        PTNUMA(1, i \ 2) = PTNUMA(1, i \ 2) Or &HF0
                    End If
                End If
            Next i
        End If
    End Sub

    Private Sub SetPortEnableA(ByRef Index As Short)
        Dim j As Short
        ' Index 1 gives PTiomA = &H10. The labels only change while the second board is open.
        PTiomA = Index * &H10
        If CloseFA = 0 Then
            For j = 0 To 7
                If (PTNUMA(0, Index) And 2 ^ j) <> 0 Then
                    lblOutA(j).Enabled = True
                Else
                    lblOutA(j).Enabled = False
                End If
                If (PTNUMA(1, Index) And 2 ^ j) <> 0 Then
                    lblInpA(j).Enabled = True
                Else
                    lblInpA(j).Enabled = False
                End If
            Next j
        End If
        ' As in SetPortEnable, the click plays even when the board is closed.
        Call PlaySound(ClickSnd)
    End Sub
End Class
