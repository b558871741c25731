Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing
Imports System.Runtime.InteropServices

Module UsbIO3_Main
    Public Declare Function GetTickCount Lib "kernel32" () As Integer
    Public Declare Function sndPlaySound Lib "winmm.dll" Alias "sndPlaySoundA" _
       (ByVal lpszSoundName As String, _
        ByVal uFlags As Integer) As Integer
    Public Declare Function GetKeyState Lib "user32" (ByVal nVirtKey As Integer) As Short         'API Get Key state
    Public Declare Function GetKeyboardType Lib "user32" (ByVal nTypeFlag As Integer) As Integer
    Public Declare Function ExitWindowsEx Lib "user32" (ByVal uFlags As Integer, ByVal dwReserved As Integer) As Integer
    ' DLL function for the Windows API Sleep function:
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    Public ConFlg As Short          ''USB open&Commulink
    Public Const spn = "               "
    '' *----------------------------------------------
    '' *        Monitor Data    For Main
    '' *----------------------------------------------
    Public PTiom As Short
    Public IoFrmTop As Integer        'TOP
    Public IoFrmLeft As Integer        'LEFT
    Public DirData As String       '' read/Write Dir

    '' *----------------------------------------------------------------------
    '' *          -- FILE COMMON AREA ----
    '' *----------------------------------------------------------------------
    '' *--  For SOUND ON/OFF

    Public Const OKsound As Short = 0   '' .WAV 
    ''' <summary>
    ''' PlaySound builds a .wav name from values 0 to 5 only, so BeepSnd and ClickSnd are also
    ''' loaded from .wav files and ClickSnd2 plays nothing.
    ''' </summary>
    Public Const NGsound As Short = 1   '' .WAV 
    Public Const ATNsound As Short = 2   '' .WAV 
    Public Const ATNsound2 As Short = 3   '' .WAV 
    Public Const BeepSnd As Short = 4   '' System Sound
    Public Const ClickSnd As Short = 5   '' System Sound
    Public Const ClickSnd2 As Short = 6   '' System Sound

    Sub Main()

        ' The data folder is relative to the current working directory, not to the program file.
        DirData = "..\Dat\"

        ' The saved position is read before the form is shown; if reading fails both stay 0.
        frmUsbIO3MainInit()

        frmUsbIO3Main.Top = IoFrmTop
        frmUsbIO3Main.Left = IoFrmLeft
        frmUsbIO3Main.Visible = True

        ' This loop never exits; the program ends only through End in the error routines.
        Do
            Application.DoEvents()

            ' Sleep(1) keeps the polling loop from using a whole processor.
            Sleep(1)

            ' ConFlg must be -1 (True) and the link open to show Comm On.
            If (ConFlg = -1 And OpenFlag) Then
                ' The control is looked up by name on every pass, so renaming lblConf gives a
                ' NullReferenceException here.
                frmUsbIO3Main.Controls("lblConf").BackColor = _
                ColorTranslator.FromOle(&H80FF80)
                frmUsbIO3Main.Controls("lblConf").Text = "               " & _
                                                         "Comm  On"
            Else
                frmUsbIO3Main.Controls("lblConf").BackColor = _
                ColorTranslator.FromOle(&H8080FF)
                frmUsbIO3Main.Controls("lblConf").Text = "               " & _
                                                         "Comm Off"
            End If
        Loop
    End Sub

    '' *----------------------------------------------------------------------
    '' *    Main Form (INI file ) Open Read & set initialaize frmUsbIO3Main
    '' *----------------------------------------------------------------------
    Public Sub frmUsbIO3MainInit()

        On Error GoTo L1
        Dim fn As Short                         '' call file ID
        ' GetAttr raises an error when the file is missing, which jumps to L1 before the file is
        ' opened.
        fn = GetAttr(DirData & "UsbIO3Mon.ini")     '' file existance estimation
        '' Read & Set Initialize
        fn = FreeFile()                           '' file DATA read
        FileOpen(fn, DirData & "UsbIO3Mon.ini", OpenMode.Input)
        Dim ft As Short                           ' Top pos
        Dim fl As Short                           ' Left pos
        ' The file must hold top, left and PTiom in this order, as frmUsbIO3MainSave writes them;
        ' values beyond the Short range raise an error.
        Input(fn, ft)                 ' 11/03/28
        Input(fn, fl)
        Input(fn, PTiom)
        FileClose(fn)
        On Error GoTo 0
        ' Positions are copied only after all three values were read, so a partly read file leaves
        ' them unchanged.
        IoFrmTop = ft                          '' IO MONITOR TEST FORM IO USE AREA ALL COPY
        IoFrmLeft = fl
L0:
        FileClose(fn)
        On Error GoTo 0
        Exit Sub
L1:
        MsgBoxSnd("Open Disp Data Error!")
        FileClose(fn)
        On Error GoTo 0
        Resume L0
    End Sub

    '' *----------------------------------------------------------------------
    '' *    Main Form Save & Close all Form(INI file Write data)
    '' *----------------------------------------------------------------------
    Public Sub frmUsbIO3MainSave()

        On Error GoTo L1
        Dim fn As Short                         '' call file ID
        fn = FreeFile()                           '' file DATA write
        FileOpen(fn, DirData & "UsbIO3Mon.ini", OpenMode.Output)
        ' Field order must match the Input calls in frmUsbIO3MainInit.
        WriteLine(fn, IoFrmTop, IoFrmLeft, PTiom)
        FileClose(fn)
L0:
        Exit Sub
L1:
        PlaySound(ATNsound)
        MsgBox("Open for Output Error!")
        FileClose(fn)
        Resume L0
    End Sub

    '' *----------------------------------------------------------------
    '' *                     -- MSGBOX & PLAY SOUND DATA --
    '' *----------------------------------------------------------------
    Public Sub MsgBoxSnd(ByRef m As String)
        PlaySound(ATNsound)                               '' Answerback
        MsgBox(m)
    End Sub

    '' *----------------------------------------------------------------------
    '' *  Play Sound FILE (FILE *.wav Get n = Seq. No after f = ???
    '' *   RETRUN VALUE     :  system return value (short)
    '' *----------------------------------------------------------------------
    Public Sub PlaySound(ByRef n As Short)
        Dim fnm As String
        Dim rtn As Short

        fnm = ""
        Select Case n
            Case OKsound
                fnm = "OKsound"
            Case NGsound
                fnm = "NGsound"
            Case ATNsound
                fnm = "ATNsound"
            Case ATNsound2
                fnm = "ATNsound2"
            Case BeepSnd
                fnm = "BeepSnd"
            Case ClickSnd
                fnm = "ClickSnd"
            Case ClickSnd2
                fnm = "ClickSnd2"
        End Select


        With frmUsbIO3Main
            If n < 6 Then
                ' Flag 1 is SND_ASYNC, so the call returns without waiting for the sound to
                ' finish.
                rtn = sndPlaySound(DirData & fnm & ".wav", 1)
            End If
        End With
    End Sub

End Module
