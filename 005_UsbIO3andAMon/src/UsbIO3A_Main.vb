Partial Module UsbIO3_Main
    Public CloseF As Short = -1     '' -1: the board is closed, 0: open
End Module

Partial Module UsbIO3A_Main
    Public CloseFA As Short = -1    '' -1: the A board is closed, 0: open
    Public ConFlgA As Short         '' A board open&Commulink
    Public PTiomA As Short          '' A board's monitored port group
End Module
