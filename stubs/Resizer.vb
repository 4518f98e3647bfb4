' Stand-in for LogicNP.ShellObjects.Resizer: a component that keeps its host form's controls in
' proportion when the form is resized.
Imports System.ComponentModel

Namespace LogicNP.ShellObjects

    Public Class Resizer
        Inherits Component

        Private Host As Control
        Private ShownSize As Size
        Private ReadOnly ShownBounds As New Dictionary(Of Control, Rectangle)

        Public Property DesignTimeResolution As Size
        Public Property HostControlStartSize As Size

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Property HostControl As Control
            Get
                Return Host
            End Get
            Set(ByVal Value As Control)
                Host = Value
                AddHandler Host.VisibleChanged, AddressOf HostShown
                AddHandler Host.Resize, AddressOf HostResized
            End Set
        End Property

        ' The layout the host first shows, once its own scaling is done, is the one kept in proportion.
        Private Sub HostShown(ByVal Sender As Object, ByVal E As EventArgs)
            If Not Host.Visible OrElse ShownBounds.Count > 0 Then Return
            ShownSize = Host.ClientSize
            For Each Child As Control In Host.Controls
                ShownBounds(Child) = Child.Bounds
            Next
        End Sub

        Private Sub HostResized(ByVal Sender As Object, ByVal E As EventArgs)
            If ShownBounds.Count = 0 OrElse ShownSize.Width = 0 OrElse ShownSize.Height = 0 Then Return
            Dim X As Double = Host.ClientSize.Width / ShownSize.Width
            Dim Y As Double = Host.ClientSize.Height / ShownSize.Height
            For Each Child As KeyValuePair(Of Control, Rectangle) In ShownBounds
                Dim B As Rectangle = Child.Value
                Child.Key.SetBounds(CInt(B.X * X), CInt(B.Y * Y), CInt(B.Width * X), CInt(B.Height * Y))
            Next
        End Sub
    End Class

End Namespace
