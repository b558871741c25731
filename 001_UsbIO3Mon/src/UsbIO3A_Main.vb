Partial Module UsbIO3A_Main
    ' DLL functions for the Windows API GetTickCount and Sleep functions, which USB_IO3A calls:
    Public Declare Function GetTickCount Lib "kernel32" () As Integer
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)
End Module
