''' <summary>
''' The 003 monitor as Main starts it: its default form, shown, working on a stand-in board whose
''' settings file this module writes, with the ini in a folder of its own.
''' </summary>
Friend Module Monitor
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "UsbIO3WUmon.Tests")
    Public ReadOnly Settings As String = Path.Combine(Folder, "board.txt")

    ''' <summary>Writes the board's settings file: its extension status and input ports.</summary>
    Public Sub Board(ByVal status As String, ParamArray ByVal inputs() As String)
        File.WriteAllText(Settings, "status " & status & vbLf & String.Join(vbLf, inputs) & vbLf)
    End Sub

    Public Function Shown() As frmUsbIO3Main
        Dim f = UsbIO3_WUmon.My.MyProject.Forms.frmUsbIO3Main
        If Not f.Visible Then
            Directory.CreateDirectory(Folder)
            Board("0F", "in 00 A5", "in 01 3C", "in 27 81")
            Environment.SetEnvironmentVariable("USBIO3_BOARD", Settings)
            DirData = Folder & Path.DirectorySeparatorChar
            f.Show()
        End If
        Return f
    End Function

    ''' <summary>The form, opened on the board and with all outputs cleared.</summary>
    Public Function Opened() As frmUsbIO3Main
        Dim f = Shown()
        If Not f.cmdOpen.Enabled Then f.cmdClose.PerformClick()
        Board("0F", "in 00 A5", "in 01 3C", "in 27 81")
        f.optPort(0).Checked = True
        f.cmdOpen.PerformClick()
        f.cmdOutClr.PerformClick()
        Return f
    End Function
End Module
