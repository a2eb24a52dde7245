' Stand-in for DevExpress WinForms (XtraGauges), written from the callers in this program. A gauge
' control paints its digital gauges as plain text panels; DigitalGauge.Text reads back as written.
Imports System.ComponentModel

Namespace DevExpress.XtraGauges.Core.Base
    Public Structure PointF2D
        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x
            Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Structure

    Public Structure TextSpacing
        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.Left = left : Me.Top = top : Me.Right = right : Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Structure

    Public Structure FactorF2D
        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.XFactor = x
            Me.YFactor = y
        End Sub
        Public Property XFactor As Single
        Public Property YFactor As Single
    End Structure
End Namespace

Namespace DevExpress.XtraGauges.Core.Drawing
    ''' <summary>A solid brush given as "Color:#RRGGBB" or "Color:#AARRGGBB" (or a colour name).</summary>
    Public Class SolidBrushObject
        Public Sub New()
        End Sub
        Public Sub New(ByVal description As String)
            Me.Color = ParseColor(description)
        End Sub
        Public Sub New(ByVal color As Color)
            Me.Color = color
        End Sub
        Public Property Color As Color = Color.Black

        Friend Shared Function ParseColor(ByVal s As String) As Color
            If String.IsNullOrEmpty(s) Then Return Color.Black
            Dim v = s
            If v.StartsWith("Color:", StringComparison.OrdinalIgnoreCase) Then v = v.Substring(6)
            v = v.Trim()
            Try
                If v.StartsWith("#") Then
                    Dim hex = v.Substring(1)
                    Dim n = Convert.ToUInt32(hex, 16)
                    If hex.Length <= 6 Then Return Color.FromArgb(255, CInt((n >> 16) And 255), CInt((n >> 8) And 255), CInt(n And 255))
                    Return Color.FromArgb(CInt((n >> 24) And 255), CInt((n >> 16) And 255), CInt((n >> 8) And 255), CInt(n And 255))
                End If
                Return Color.FromName(v)
            Catch ex As FormatException
                Return Color.Black
            End Try
        End Function
    End Class

    Public Class BaseShapeAppearance
        Public Property ContentBrush As New SolidBrushObject(Color.Black)
        Public Property BorderBrush As New SolidBrushObject(Color.Transparent)
        Public Property BorderWidth As Single
    End Class

    Public Class BaseTextAppearance
        Public Property TextBrush As New SolidBrushObject(Color.Black)
        Public Property Font As Font
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Core.Model
    Public Enum DigitalBackgroundShapeSetType
        [Default]
        Style1
        Style2
        Style3
        Style4
        Style5
        Style6
        Style7
        Style8
        Style9
        Style10
        Style11
        Style12
        Style13
        Style14
        Style15
        Style16
        Style17
        Style18
        Style19
        Style20
        Style21
        Style22
        Style23
        Style24
        Style25
        Style26
        Style27
        Style28
        Style29
        Style30
    End Enum

    Public Enum DigitalGaugeDisplayMode
        SevenSegment
        FourteenSegment
        Matrix5x8
        Matrix8x14
    End Enum
End Namespace

Namespace DevExpress.XtraGauges.Base
    Public Interface IGauge
        Property Name As String
        Property Bounds As Rectangle
    End Interface
End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Digital

    Public Class DigitalBackgroundLayerComponent
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String = ""
        Public Property ShapeType As DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType
        Public Property ZOrder As Integer
        Public Property TopLeft As DevExpress.XtraGauges.Core.Base.PointF2D
        Public Property BottomRight As DevExpress.XtraGauges.Core.Base.PointF2D
        Public Property Shader As Object
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DigitalBackgroundLayerComponentCollection
        Inherits System.Collections.ObjectModel.Collection(Of DigitalBackgroundLayerComponent)
        Public Sub AddRange(ByVal layers() As DigitalBackgroundLayerComponent)
            For Each l In layers
                Add(l)
            Next
        End Sub
    End Class

    Public Class DigitalEffectLayerComponent
        Inherits DigitalBackgroundLayerComponent
    End Class

    ''' <summary>A digital read-out; Text is shown as written and reads back unchanged.</summary>
    Public Class DigitalGauge
        Inherits Component
        Implements DevExpress.XtraGauges.Base.IGauge, ISupportInitialize

        Private m_text As String = ""
        Private m_bounds As New Rectangle(6, 6, 250, 60)

        Friend Property Owner As DevExpress.XtraGauges.Win.GaugeControl
        Public Property Name As String = "" Implements DevExpress.XtraGauges.Base.IGauge.Name
        Public Property DigitCount As Integer = 8
        Public Property LetterSpacing As Single
        Public Property DisplayMode As DevExpress.XtraGauges.Core.Model.DigitalGaugeDisplayMode
        Public Property Padding As DevExpress.XtraGauges.Core.Base.TextSpacing
        Public Property AppearanceOn As New DevExpress.XtraGauges.Core.Drawing.BaseShapeAppearance() With {.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(Color.Lime)}
        Public Property AppearanceOff As New DevExpress.XtraGauges.Core.Drawing.BaseShapeAppearance() With {.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject(Color.FromArgb(40, 40, 40))}
        Public ReadOnly Property BackgroundLayers As New DigitalBackgroundLayerComponentCollection()
        Public ReadOnly Property EffectLayers As New DigitalBackgroundLayerComponentCollection()

        Public Property Bounds As Rectangle Implements DevExpress.XtraGauges.Base.IGauge.Bounds
            Get
                Return m_bounds
            End Get
            Set(value As Rectangle)
                m_bounds = value
                Owner?.Invalidate()
            End Set
        End Property

        Public Property Text As String
            Get
                Return m_text
            End Get
            Set(value As String)
                m_text = If(value, "")
                Owner?.Invalidate()
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>Dark panel with the text right-aligned in the "on" colour.</summary>
        Friend Sub Paint(ByVal g As Graphics)
            ' Only the bounds, the text and the "on" colour are used to paint in this stub.
            ' DisplayMode, DigitCount, LetterSpacing, Padding, AppearanceOff and the background
            ' and effect layers are ignored, whereas DevExpress draws the text as segments or
            ' matrix cells chosen by DisplayMode within DigitCount digit positions.
            Dim r = m_bounds
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Using back As New SolidBrush(Color.FromArgb(20, 24, 20))
                g.FillRectangle(back, r)
            End Using
            Using p As New Pen(Color.Gray)
                g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
            End Using
            Dim onColor = If(AppearanceOn?.ContentBrush IsNot Nothing, AppearanceOn.ContentBrush.Color, Color.Lime)
            If onColor.A = 0 Then onColor = Color.Lime
            Dim inner As New Rectangle(r.X + 6, r.Y + 4, r.Width - 12, r.Height - 8)
            Dim size As Single = Math.Max(8.0F, inner.Height * 0.55F)
            Using f As New Font(FontFamily.GenericMonospace, size, FontStyle.Bold, GraphicsUnit.Pixel), b As New SolidBrush(onColor)
                Dim sf As New StringFormat() With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center, .FormatFlags = StringFormatFlags.NoWrap}
                g.DrawString(m_text, f, b, inner, sf)
            End Using
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Win

    Public Class GaugeCollection
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraGauges.Base.IGauge)
        Private ReadOnly m_owner As GaugeControl
        Friend Sub New(ByVal owner As GaugeControl)
            m_owner = owner
        End Sub
        Public Sub AddRange(ByVal gauges() As DevExpress.XtraGauges.Base.IGauge)
            For Each g In gauges
                Add(g)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As DevExpress.XtraGauges.Base.IGauge)
            MyBase.InsertItem(index, item)
            Dim dg = TryCast(item, DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge)
            If dg IsNot Nothing Then dg.Owner = m_owner
            m_owner.Invalidate()
        End Sub
    End Class

    Public Class GaugeControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly m_gauges As GaugeCollection

        Public Sub New()
            m_gauges = New GaugeCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
            Size = New Size(250, 60)
        End Sub

        Public ReadOnly Property Gauges As GaugeCollection
            Get
                Return m_gauges
            End Get
        End Property
        Public Property AutoLayout As Boolean = True
        ''' <summary>
        ''' BorderStyle, LayoutPadding, LayoutInterval, ColorScheme and LookAndFeel are only stored
        ''' here and never affect painting or the placement of gauges, unlike DevExpress, where they
        ''' shape the control's frame, skin and automatic gauge layout.
        ''' </summary>
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property LayoutPadding As DevExpress.XtraGauges.Core.Base.TextSpacing
        Public Property LayoutInterval As Integer
        Public Property ColorScheme As Object
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)

        Public Function AddDigitalGauge() As DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge
            Dim g As New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge() With {.Bounds = New Rectangle(0, 0, Width, Height)}
            m_gauges.Add(g)
            Return g
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            For Each g In m_gauges
                Dim dg = TryCast(g, DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge)
                If dg Is Nothing Then Continue For
                If AutoLayout AndAlso m_gauges.Count = 1 Then
                    Dim keep = dg.Bounds
                    dg.Owner = Nothing
                    dg.Bounds = New Rectangle(0, 0, Width, Height)
                    dg.Paint(e.Graphics)
                    dg.Bounds = keep
                    dg.Owner = Me
                Else
                    dg.Paint(e.Graphics)
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub
    End Class
End Namespace
