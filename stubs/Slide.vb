' Stand-in for the NationalInstruments.UI slide control: a vertical slide whose Double Value is
' kept within Range and, with CoercionMode ToInterval, on the steps
' CoercionIntervalBase + k * CoercionInterval. ValueChanged is raised when Value changes.
Imports System.ComponentModel

Namespace NationalInstruments.UI

    Public Enum NumericCoercionMode
        None
        ToInterval
    End Enum

    Public Class Range
        Public ReadOnly Minimum As Double
        Public ReadOnly Maximum As Double

        Public Sub New(ByVal Minimum As Double, ByVal Maximum As Double)
            Me.Minimum = Minimum
            Me.Maximum = Maximum
        End Sub
    End Class

End Namespace

Namespace NationalInstruments.UI.WindowsForms

    Public Class Slide
        Inherits Control
        Implements ISupportInitialize

        Private SlideValue As Double
        Private SlideRange As New Range(0, 10)
        Private Initializing As Boolean

        Public Property CoercionInterval As Double = 1
        Public Property CoercionIntervalBase As Double
        Public Property CoercionMode As NumericCoercionMode

        Public Event ValueChanged As EventHandler

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property Range As Range
            Get
                Return SlideRange
            End Get
            Set(ByVal Value As Range)
                SlideRange = Value
                Me.Value = SlideValue
            End Set
        End Property

        Public Property Value As Double
            Get
                Return SlideValue
            End Get
            Set(ByVal NewValue As Double)
                If CoercionMode = NumericCoercionMode.ToInterval AndAlso CoercionInterval > 0 Then
                    NewValue = CoercionIntervalBase + Math.Round((NewValue - CoercionIntervalBase) / CoercionInterval) * CoercionInterval
                End If
                NewValue = Math.Min(Math.Max(NewValue, SlideRange.Minimum), SlideRange.Maximum)
                If NewValue = SlideValue Then Return
                SlideValue = NewValue
                Invalidate()
                If Not Initializing Then RaiseEvent ValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            Initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Initializing = False
        End Sub

        ' The track runs down the middle, the maximum at the top.
        Private ReadOnly Property Track As Rectangle
            Get
                Return New Rectangle(Width \ 2 - 2, 8, 4, Math.Max(1, Height - 16))
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal E As PaintEventArgs)
            MyBase.OnPaint(E)
            Dim T As Rectangle = Track
            E.Graphics.FillRectangle(Brushes.DimGray, T)
            Dim Span As Double = SlideRange.Maximum - SlideRange.Minimum
            Dim Y As Integer = T.Bottom - CInt(If(Span = 0, 0, (SlideValue - SlideRange.Minimum) / Span * T.Height))
            E.Graphics.FillRectangle(Brushes.SteelBlue, T.X - 10, Y - 5, 24, 10)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal E As MouseEventArgs)
            MyBase.OnMouseDown(E)
            MoveTo(E)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal E As MouseEventArgs)
            MyBase.OnMouseMove(E)
            If E.Button = MouseButtons.Left Then MoveTo(E)
        End Sub

        Private Sub MoveTo(ByVal E As MouseEventArgs)
            Dim T As Rectangle = Track
            Value = SlideRange.Minimum + (T.Bottom - E.Y) / T.Height * (SlideRange.Maximum - SlideRange.Minimum)
        End Sub
    End Class

End Namespace
