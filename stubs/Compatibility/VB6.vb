' Stand-in for Microsoft.VisualBasic.Compatibility.VB6, which is not to be had here: the control
' arrays as the designers and forms use them, and the twip conversions at 15 twips a pixel.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support
        ''' <summary>
        ''' Fixed at 15 regardless of screen DPI, unlike the Compatibility library, which derives
        ''' twips per pixel from the display's DPI and so gives 15 only at 96 DPI.
        ''' </summary>
        Private Const TwipsPerPixel As Double = 15

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerPixel
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Return Y * TwipsPerPixel
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y / TwipsPerPixel
        End Function
    End Module

    ''' <summary>
    ''' Controls of one kind under one name, each with its index, as SetIndex gives them.
    ''' </summary>
    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly controls As New Dictionary(Of Short, T)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return controls(Index)
            End Get
        End Property

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            controls(Index) = o
            Hook(o)
        End Sub

        Public Function GetIndex(ByVal o As T) As Short
            For Each entry As KeyValuePair(Of Short, T) In controls
                If entry.Value Is o Then Return entry.Key
            Next
            Throw New ArgumentException("The control is not in this array.")
        End Function

        ''' <summary>Passes the control's events on as the array's own.</summary>
        Protected MustOverride Sub Hook(ByVal o As T)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Event MouseDown As MouseEventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub Hook(ByVal o As Label)
            AddHandler o.MouseDown, AddressOf OnMouseDown
        End Sub

        Private Sub OnMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent MouseDown(sender, e)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)

        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub Hook(ByVal o As RadioButton)
            AddHandler o.CheckedChanged, AddressOf OnCheckedChanged
        End Sub

        Private Sub OnCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

End Namespace
