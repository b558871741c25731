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

    ''' <summary>Lets the form handle its events, its timer among them, for a while.</summary>
    Public Sub Pump(ByVal ms As Integer)
        Dim t = Environment.TickCount
        Do While Environment.TickCount - t < ms
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>A mouse press on a label at pixel (x, y), as the label raises it.</summary>
    Public Sub Press(ByVal l As Label, ByVal x As Integer, ByVal y As Integer)
        Dim onMouseDown = GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        onMouseDown.Invoke(l, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub
End Module
