' Stand-in for the outside symbol control library, which no registry serves: the band and option
' types that Form1's designer code passes to the symbol controls, with only the members it uses.

Namespace SymbolFactoryNetEngine

    Public Enum AnimationModeOptions
        ScaleUpDown
        VerticalTranslation
    End Enum

    Public Enum BandStyleOptions
        Blink
        Stretch
        TrimBottom
        Vertical
    End Enum

    Public Enum CutawayBandStyleOptions
        Stretch
        TrimBottom
    End Enum

    Public Enum FlipOptions
        Horizontal
    End Enum

    Public Class Band

        Friend ReadOnly IntBreakpoint As Integer
        Friend ReadOnly Color As Color
        ' The control that holds this band, repainted when DiscreteValue changes.
        Friend Owner As Control
        Private discrete As Boolean

        Public Sub New(ByVal breakpoint As Double, ByVal intBreakpoint As Integer, ByVal discreteValue As Boolean, ByVal style As BandStyleOptions, ByVal color As Color, ByVal name As String)
            Me.IntBreakpoint = intBreakpoint
            Me.Color = color
            Me.DiscreteValue = discreteValue
        End Sub

        Public Property DiscreteValue As Boolean
            Get
                Return discrete
            End Get
            Set(ByVal value As Boolean)
                discrete = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

    End Class

    Public Class CutawayBands

        Public Sub New(ByVal breakpoint As Double, ByVal intBreakpoint As Integer, ByVal discreteValue As Boolean, ByVal style As CutawayBandStyleOptions, ByVal color As Color, ByVal name As String)
        End Sub

    End Class

End Namespace
