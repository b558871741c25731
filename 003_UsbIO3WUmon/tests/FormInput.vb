''' <summary>
''' What a user does to a monitor's form, as the form receives it: time for its events and timer,
''' and mouse presses on its output rows. The VB monitors' tests share it.
''' </summary>
Friend Module FormInput

    ''' <summary>Lets the form handle its events, its timers among them, for a while.</summary>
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

    ''' <summary>The pixel x of bit b's cell in an output row: 152 twips a cell, 15 twips a pixel.</summary>
    Public Function Cell(ByVal b As Integer) As Integer
        Return (152 * b + 95) \ 15
    End Function
End Module
