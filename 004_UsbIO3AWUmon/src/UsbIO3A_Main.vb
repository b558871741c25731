Partial Module UsbIO3A_Main
    Public Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" _
       (ByVal lpszSoundName As String, _
        ByVal uFlags As Integer) As Integer

    Public ConFlgA As Short          ''USB open&Commulink
    '' *----------------------------------------------
    '' *        Monitor Data    For Main
    '' *----------------------------------------------
    Public PTiomA As Short
    Public IoFrmTop As Integer        'TOP
    Public IoFrmLeft As Integer        'LEFT
    Public DirData As String       '' read/Write Dir

    Public Const ATNsound As Short = 2   '' .WAV

    Sub Main()

        ' The data folder is relative to the current working directory, not to the program file.
        DirData = "..\Dat\"

        frmUsbIO3MainInit()

        frmUsbIO3AMain.Top = IoFrmTop
        frmUsbIO3AMain.Left = IoFrmLeft
        frmUsbIO3AMain.Visible = True

        ' This loop never exits; the program ends only through End.
        Do
            Application.DoEvents()
            Sleep(1)

            If (ConFlgA = -1 And USB_IO3A.OpenFlagA) Then
                frmUsbIO3AMain.Controls("lblConfA").BackColor = ColorTranslator.FromOle(&H80FF80)
                frmUsbIO3AMain.Controls("lblConfA").Text = "               Comm  On"
            Else
                frmUsbIO3AMain.Controls("lblConfA").BackColor = ColorTranslator.FromOle(&H8080FF)
                frmUsbIO3AMain.Controls("lblConfA").Text = "               Comm Off"
            End If
        Loop
    End Sub

    '' *----------------------------------------------------------------------
    '' *    Main Form (INI file) Read: top, left and port group
    '' *----------------------------------------------------------------------
    Public Sub frmUsbIO3MainInit()

        On Error GoTo L1
        Dim fn As Short
        fn = GetAttr(DirData & "UsbIO3AMon.ini")     '' file existance estimation
        fn = FreeFile()
        FileOpen(fn, DirData & "UsbIO3AMon.ini", OpenMode.Input)
        Dim ft As Short                           ' Top pos
        Dim fl As Short                           ' Left pos
        ' Top, left and PTiomA in the order frmUsbIO3MainSave writes them.
        Input(fn, ft)
        Input(fn, fl)
        Input(fn, PTiomA)
        FileClose(fn)
        IoFrmTop = ft
        IoFrmLeft = fl
L0:
        On Error GoTo 0
        Exit Sub
L1:
        MsgBoxSnd("Open Disp Data Error!")
        FileClose(fn)
        Resume L0
    End Sub

    '' *----------------------------------------------------------------------
    '' *    Main Form Save (INI file Write data)
    '' *----------------------------------------------------------------------
    Public Sub frmUsbIO3MainSave()

        On Error GoTo L1
        Dim fn As Short
        fn = FreeFile()
        FileOpen(fn, DirData & "UsbIO3AMon.ini", OpenMode.Output)
        WriteLine(fn, IoFrmTop, IoFrmLeft, PTiomA)
        FileClose(fn)
L0:
        Exit Sub
L1:
        MsgBoxSnd("Open for Output Error!")
        FileClose(fn)
        Resume L0
    End Sub

    Public Sub MsgBoxSnd(ByRef m As String)
        PlaySound(ATNsound)                               '' Answerback
        MsgBox(m)
    End Sub

    '' *----------------------------------------------------------------------
    '' *  Play Sound FILE n (0 OKsound, 1 NGsound, 2 ATNsound, 3 ATNsound2, 4 BeepSnd, 5 ClickSnd)
    '' *----------------------------------------------------------------------
    Public Sub PlaySound(ByRef n As Short)
        Dim names() As String = {"OKsound", "NGsound", "ATNsound", "ATNsound2", "BeepSnd", "ClickSnd"}

        If n >= 0 And n < 6 Then
            ' Flag 1 is SND_ASYNC, so the call returns without waiting for the sound to finish.
            sndPlaySound(DirData & names(n) & ".wav", 1)
        End If
    End Sub

End Module
