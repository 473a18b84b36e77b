' Stand-in for the outside symbol control library, which no registry serves: the symbol controls
' that Form1 places, drawing plainly what the values its designer code and its handlers set select.
' No symbol artwork.

Namespace SymbolFactoryDotNet

    Public Class DebugClass

        Public Sub New(ByVal data As String)
        End Sub

    End Class

    ' Bands that repaint the control holding them.
    Public Class BandCollection
        Inherits Collection(Of Band)

        Private ReadOnly owner As Control

        Friend Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Band)
            item.Owner = owner
            MyBase.InsertItem(index, item)
        End Sub

    End Class

    ' Fills its area in the colour of its active band.
    Public Class StandardControl
        Inherits UserControl
        Implements ISupportInitialize

        Private analogInt As Integer

        Public Property AnalogIntValue1 As Integer
            Get
                Return analogInt
            End Get
            Set(ByVal value As Integer)
                analogInt = value
                Invalidate()
            End Set
        End Property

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
        Public ReadOnly Property BandsCollection As New BandCollection(Me)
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

        ' The active band is the first one switched on; where none is, the one with the highest int
        ' breakpoint at or below AnalogIntValue1. A band with no colour of its own shows FillColor.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim active As Band = Nothing
            For Each b As Band In BandsCollection
                If b.DiscreteValue Then
                    active = b
                    Exit For
                End If
                If b.IntBreakpoint <= analogInt AndAlso (active Is Nothing OrElse b.IntBreakpoint > active.IntBreakpoint) Then active = b
            Next
            Dim color As Color = FillColor
            If active IsNot Nothing AndAlso Not active.Color.IsEmpty Then color = active.Color
            Using brush As New SolidBrush(color)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
        End Sub

    End Class

    ' Fills the bottom Level percent of its height in FillColor, the rest in EmptyColor.
    Public Class CutawayControl
        Inherits UserControl
        Implements ISupportInitialize

        Private levelValue As Integer

        Public Property Level As Integer
            Get
                Return levelValue
            End Get
            Set(ByVal value As Integer)
                levelValue = value
                Invalidate()
            End Set
        End Property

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

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim filled As Integer = ClientSize.Height * levelValue \ 100
            Using emptyBrush As New SolidBrush(EmptyColor), fillBrush As New SolidBrush(FillColor)
                e.Graphics.FillRectangle(emptyBrush, 0, 0, ClientSize.Width, ClientSize.Height - filled)
                e.Graphics.FillRectangle(fillBrush, 0, ClientSize.Height - filled, ClientSize.Width, filled)
            End Using
        End Sub

    End Class

End Namespace
