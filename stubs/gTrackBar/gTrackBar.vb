' Stand-in for the third-party slider control gTrackBar, which no package registry serves.
' It is a plain System.Windows.Forms.TrackBar: MinValue, MaxValue, ChangeLarge and ChangeSmall
' work on the slider's range and steps; the look-only properties that the designer sets are kept
' as plain properties and change nothing on screen.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Namespace gTrackBar

    Public Class gTrackBar
        Inherits TrackBar

        Public Enum eBrushStyle
            Linear
            Path
            Vista
        End Enum

        Public Enum eShape
            Rectangle
            Ellipse
            Oval
        End Enum

        Public Enum eTickType
            None
            TickUp
            TickDown
            Both
        End Enum

        Public Enum eValueBox
            None
            Fixed
            Float
        End Enum

        Public Property MinValue As Integer
            Get
                Return Minimum
            End Get
            Set(ByVal value As Integer)
                Minimum = value
            End Set
        End Property

        Public Property MaxValue As Integer
            Get
                Return Maximum
            End Get
            Set(ByVal value As Integer)
                Maximum = value
            End Set
        End Property

        Public Property ChangeLarge As Integer
            Get
                Return LargeChange
            End Get
            Set(ByVal value As Integer)
                LargeChange = value
            End Set
        End Property

        Public Property ChangeSmall As Integer
            Get
                Return SmallChange
            End Get
            Set(ByVal value As Integer)
                SmallChange = value
            End Set
        End Property

        Public Property TickInterval As Integer
            Get
                Return TickFrequency
            End Get
            Set(ByVal value As Integer)
                TickFrequency = value
            End Set
        End Property

        Public Property AButColorA As Color
        Public Property AButColorB As Color
        Public Property AButColorBorder As Color
        Public Property ArrowColorDown As Color
        Public Property ArrowColorHover As Color
        Public Property ArrowColorUp As Color
        Public Property BorderColor As Color
        Public Property BorderShow As Boolean
        Public Property BrushDirection As LinearGradientMode
        Public Property BrushStyle As eBrushStyle
        Public Property ColorDown As Color
        Public Property ColorDownBorder As Color
        Public Property ColorDownHiLt As Color
        Public Property ColorHover As Color
        Public Property ColorHoverBorder As Color
        Public Property ColorHoverHiLt As Color
        Public Property ColorUp As Color
        Public Property ColorUpBorder As Color
        Public Property ColorUpHiLt As Color
        Public Property FloatValue As Boolean
        Public Property FloatValueFont As Font
        Public Property FloatValueFontColor As Color
        Public Property Label As String
        Public Property LabelAlighnment As StringAlignment
        Public Property LabelColor As Color
        Public Property LabelFont As Font
        Public Property LabelPadding As Padding
        Public Property LabelShow As Boolean
        Public Property ShowFocus As Boolean
        Public Property SliderCapEnd As LineCap
        Public Property SliderCapStart As LineCap
        Public Property SliderColorHigh As Color
        Public Property SliderColorLow As Color
        Public Property SliderFocalPt As PointF
        Public Property SliderHighlightPt As PointF
        Public Property SliderShape As eShape
        Public Property SliderSize As Size
        Public Property SliderWidth As Integer
        Public Property TickColor As Color
        Public Property TickType As eTickType
        Public Property TickWidth As Integer
        Public Property UpDownAutoWidth As Boolean
        Public Property UpDownWidth As Integer
        Public Property ValueBox As eValueBox
        Public Property ValueBoxBackColor As Color
        Public Property ValueBoxBorder As Color
        Public Property ValueBoxFont As Font
        Public Property ValueBoxFontColor As Color
        Public Property ValueBoxShape As eShape
        Public Property ValueBoxSize As Size
    End Class

End Namespace
