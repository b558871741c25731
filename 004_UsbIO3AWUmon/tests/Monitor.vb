''' <summary>
''' The 004 monitor as Main starts it: its default form, shown, working on a stand-in A board whose
''' settings file this module writes, with the ini in a folder of its own.
''' </summary>
Friend Module Monitor
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "UsbIO3AWUmon.Tests")
    Public ReadOnly Settings As String = Path.Combine(Folder, "board.txt")

    ''' <summary>Writes the A board's settings file: its extension status and input ports.</summary>
    Public Sub Board(ByVal status As String)
        File.WriteAllText(Settings, "status " & status & vbLf & "in 00 A5" & vbLf & "in 01 3C" & vbLf & "in 27 81" & vbLf)
    End Sub

    Public Function Shown() As frmUsbIO3AMain
        Dim f = UsbIO3A_WUmon.My.MyProject.Forms.frmUsbIO3AMain
        If Not f.Visible Then
            Directory.CreateDirectory(Folder)
            Board("0F")
            Environment.SetEnvironmentVariable("USBIO3A_BOARD", Settings)
            DirData = Folder & Path.DirectorySeparatorChar
            f.Show()
        End If
        Return f
    End Function

    ''' <summary>The form, opened on the A board in group 0 and with all outputs cleared.</summary>
    Public Function Opened() As frmUsbIO3AMain
        Dim f = Shown()
        If Not f.cmdOpenA.Enabled Then f.cmdCloseA.PerformClick()
        Board("0F")
        f.optPort(0).Checked = True
        f.cmdOpenA.PerformClick()
        f.cmdOutClrA.PerformClick()
        Return f
    End Function
End Module
