' The short example of USB_IO3A: opens the A board, writes output port 01 and reads it back, reads
' input port 00, the extension status and the version, then clears every output and closes.
' (VB allows End, which USB_IO3A's error routines use, in a program only, so this part is one.)
Partial Module UsbIO3A_Main
    Sub Main()
        Dim pt As Short = &H1
        Dim DT As Short = &H5A

        Call USB_Open_A()
        If erfA <> 0 Then Exit Sub
        Call PortOut_A(pt, DT)
        Console.WriteLine("Port " & Right("0" & Hex(pt), 2) & " out " & Right("0" & Hex(DT), 2) & ", read back " & Right("0" & Hex(PortQinp_A(pt)), 2))
        pt = &H0
        Console.WriteLine("Port " & Right("0" & Hex(pt), 2) & " in " & Right("0" & Hex(PortIinp_A(pt)), 2))
        Call GetStatus_A()
        Console.WriteLine("Status " & Right("0" & Hex(ExtIoFA), 2) & ", version " & VerStrA)
        Call AllOutCls_A()
        Call USB_Close_A()
    End Sub
End Module
