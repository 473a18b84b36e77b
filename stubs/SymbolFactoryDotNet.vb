' Stand-in for the outside symbol control library, which no registry serves: the symbol controls
' that Form1 places, holding the values its designer code and its handlers set. No symbol artwork.

Namespace SymbolFactoryDotNet

    Public Class DebugClass

        Public Sub New(ByVal data As String)
        End Sub

    End Class

    Public Class StandardControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Property AnalogIntValue1 As Integer
        Public Property AnalogValue1 As Double
        Public Property AnimationMode As AnimationModeOptions
        Public Property Band1Breakpoint As Double
        Public Property Band2Breakpoint As Double
        Public Property Band3Breakpoint As Double
        Public Property Band4Breakpoint As Double
        Public Property Band1IntBreakpoint As Integer
        Public Property Band2IntBreakpoint As Integer
        Public Property Band3IntBreakpoint As Integer
        Public Property Band4IntBreakpoint As Integer
        Public Property Band1Color As Color
        Public Property Band2Color As Color
        Public Property Band3Color As Color
        Public Property Band4Color As Color
        Public Property Band5Color As Color
        Public Property Band1Style As BandStyleOptions
        Public Property Band2Style As BandStyleOptions
        Public Property Band3Style As BandStyleOptions
        Public Property Band4Style As BandStyleOptions
        Public Property Band5Style As BandStyleOptions
        Public Property BandCount As Short
        Public ReadOnly Property BandsCollection As New Collection(Of Band)
        Public Property BlinkColor As Color
        Public Property Category As String
        Public Property DebugData As DebugClass
        Public Property FillColor As Color
        Public Property Flip As FlipOptions
        Public Property Stretch As Boolean
        Public Property SymbolHandle As Integer
        Public Property VisibleAnimationMode As Long

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class CutawayControl
        Inherits UserControl
        Implements ISupportInitialize

        Public Property Level As Integer
        Public Property Band1Breakpoint As Double
        Public Property Band2Breakpoint As Double
        Public Property Band3Breakpoint As Double
        Public Property Band4Breakpoint As Double
        Public Property Band2IntBreakpoint As Integer
        Public Property Band3IntBreakpoint As Integer
        Public Property Band4IntBreakpoint As Integer
        Public Property Band1Color As Color
        Public Property Band2Color As Color
        Public Property Band3Color As Color
        Public Property Band4Color As Color
        Public Property Band5Color As Color
        Public Property Band1Style As CutawayBandStyleOptions
        Public Property Band4Style As CutawayBandStyleOptions
        Public Property Band5Style As CutawayBandStyleOptions
        Public Property BandCount As Short
        Public ReadOnly Property BandsCollection As New Collection(Of CutawayBands)
        Public Property BlinkColor As Color
        Public Property EmptyColor As Color
        Public Property FillColor As Color
        Public Property VisibleAnimationMode As Long

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
