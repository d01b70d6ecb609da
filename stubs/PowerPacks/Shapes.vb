' STAND-IN for the Visual Basic Power Packs shapes (Microsoft.VisualBasic.PowerPacks), which cannot
' be had here. Only what E_患者シート's body diagram uses: a ShapeContainer control that draws the
' OvalShapes placed on it, and the fill styles the sheet switches between. Written from the sheet's
' own code: a cleared shape gets FillStyle -2 (no fill, only its border), a shape marked from the
' database gets FillStyle 2, the same navy hatch the first check box gives it.
Imports System.Drawing.Drawing2D

Namespace Microsoft.VisualBasic.PowerPacks

    ''' <summary>How an OvalShape's inside is painted.</summary>
    Public Enum FillStyle
        ''' <summary>No fill: only the border is drawn.</summary>
        Transparent = -2
        ''' <summary>Filled with FillColor.</summary>
        Solid = 0
        ''' <summary>FillColor lines running from bottom left to top right.</summary>
        ForwardDiagonal = 2
        ''' <summary>FillColor lines running from top left to bottom right.</summary>
        BackwardDiagonal = 3
        ''' <summary>Both diagonals.</summary>
        DiagonalCross = 4
    End Enum

    ''' <summary>An ellipse drawn by the ShapeContainer it is placed on (its Parent).</summary>
    Public Class OvalShape
        Private _parent As ShapeContainer
        Private _location As Point
        Private _size As New Size(75, 23)
        Private _borderColor As Color = SystemColors.WindowText
        Private _fillColor As Color = Color.Black
        Private _fillStyle As FillStyle = FillStyle.Transparent
        Private _borderWidth As Integer = 1

        Public Property Name As String = ""

        ''' <summary>The container that draws the shape; setting it (once, as the designer code does)
        ''' places the shape there.</summary>
        Public Property Parent As ShapeContainer
            Get
                Return _parent
            End Get
            Set(value As ShapeContainer)
                _parent = value
                _parent.Add(Me)
            End Set
        End Property

        ''' <summary>Top left corner of the shape's bounds, in the container's coordinates.</summary>
        Public Property Location As Point
            Get
                Return _location
            End Get
            Set(value As Point)
                _location = value
                Changed()
            End Set
        End Property

        Public Property Size As Size
            Get
                Return _size
            End Get
            Set(value As Size)
                _size = value
                Changed()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(value As Color)
                _borderColor = value
                Changed()
            End Set
        End Property

        Public Property BorderWidth As Integer
            Get
                Return _borderWidth
            End Get
            Set(value As Integer)
                _borderWidth = value
                Changed()
            End Set
        End Property

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(value As Color)
                _fillColor = value
                Changed()
            End Set
        End Property

        Public Property FillStyle As FillStyle
            Get
                Return _fillStyle
            End Get
            Set(value As FillStyle)
                _fillStyle = value
                Changed()
            End Set
        End Property

        Private Sub Changed()
            If _parent IsNot Nothing Then _parent.Invalidate()
        End Sub

        Friend Sub Draw(g As Graphics)
            Dim bounds As New Rectangle(_location, _size)
            Select Case _fillStyle
                Case FillStyle.Solid
                    Using b As New SolidBrush(_fillColor)
                        g.FillEllipse(b, bounds)
                    End Using
                Case FillStyle.ForwardDiagonal, FillStyle.BackwardDiagonal, FillStyle.DiagonalCross
                    Dim hatch As HatchStyle = HatchStyle.ForwardDiagonal
                    If _fillStyle = FillStyle.BackwardDiagonal Then hatch = HatchStyle.BackwardDiagonal
                    If _fillStyle = FillStyle.DiagonalCross Then hatch = HatchStyle.DiagonalCross
                    Using b As New HatchBrush(hatch, _fillColor, Color.Transparent)
                        g.FillEllipse(b, bounds)
                    End Using
            End Select
            Using p As New Pen(_borderColor, _borderWidth)
                g.DrawEllipse(p, bounds)
            End Using
        End Sub
    End Class

    ''' <summary>A transparent control, laid over its parent, that draws the shapes placed on it.</summary>
    Public Class ShapeContainer
        Inherits UserControl

        Private ReadOnly _shapes As New List(Of OvalShape)

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint, True)
            BackColor = Color.Transparent
            Dock = DockStyle.Fill
        End Sub

        Friend Sub Add(shape As OvalShape)
            _shapes.Add(shape)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For Each shape As OvalShape In _shapes
                shape.Draw(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
