' VB allows End, which USB_IO3A's error routines use, in a program only, not in a class library:
' on its own this part builds as a program that does nothing. Its calls run inside 004 and 005,
' which take its files.
Partial Module UsbIO3A_Main
    Sub Main()
    End Sub
End Module
