''' <summary>
''' The 005 monitor as Main starts it: its default form, shown, working on two stand-in boards
''' with inputs of their own, with the ini in a folder of its own.
''' </summary>
Friend Module Monitor
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "UsbIO3andAMon.Tests")

    Public Function Shown() As frmUsbIO3Main
        Dim f = UsbIO3and_A_Mon.My.MyProject.Forms.frmUsbIO3Main
        If Not f.Visible Then
            Directory.CreateDirectory(Folder)
            Environment.SetEnvironmentVariable("USBIO3_BOARD", Path.Combine(Folder, "board.txt"))
            Environment.SetEnvironmentVariable("USBIO3A_BOARD", Path.Combine(Folder, "boardA.txt"))
            DirData = Folder & Path.DirectorySeparatorChar
            f.Show()
        End If
        Return f
    End Function

    ''' <summary>The form with both panels opened on their boards in group 0, outputs cleared.</summary>
    Public Function Opened() As frmUsbIO3Main
        Dim f = Shown()
        File.WriteAllText(Path.Combine(Folder, "board.txt"), "status 0F" & vbLf & "in 00 A5" & vbLf & "in 27 81" & vbLf)
        File.WriteAllText(Path.Combine(Folder, "boardA.txt"), "status 0F" & vbLf & "in 00 5A" & vbLf & "in 27 18" & vbLf)
        If Not f.cmdOpen.Enabled Then f.cmdClose.PerformClick()
        If Not f.cmdOpenA.Enabled Then f.cmdCloseA.PerformClick()
        f.optPort(0).Checked = True
        f.optPortA(0).Checked = True
        f.cmdOpen.PerformClick()
        f.cmdOpenA.PerformClick()
        AllOutCls()
        AllOutCls_A()
        Return f
    End Function
End Module
