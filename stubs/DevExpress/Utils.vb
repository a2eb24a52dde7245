' Stand-in for DevExpress WinForms (Utils, LookAndFeel, Skins, Utils.Drawing, Data), written from the
' callers in this program. Appearance objects carry the values designer code sets and tell their owner
' when they change; painters draw plain rectangles in the skin's colour.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Top
        Center
        Bottom
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
        NoWrap
    End Enum

    Public Enum Trimming
        [Default]
        None
        Character
        Word
        EllipsisCharacter
        EllipsisWord
        EllipsisPath
    End Enum

    Public Enum Locations
        [Default]
        Left
        Top
        Right
        Bottom
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum

    ''' <summary>Display format of a value: FormatType plus a .NET format string ("n2" or "{0:n2}").</summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class FormatInfo
        Public Property FormatType As FormatType = FormatType.None
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider

        Public Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim fs As String = If(FormatString, "")
            If FormatType = FormatType.None OrElse fs = "" Then Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
            Try
                If FormatType = FormatType.Numeric AndAlso TypeOf value Is String Then
                    Dim d As Decimal
                    If Decimal.TryParse(CStr(value), d) Then value = d
                ElseIf FormatType = FormatType.DateTime AndAlso TypeOf value Is String Then
                    Dim dt As Date
                    If Date.TryParse(CStr(value), dt) Then value = dt
                End If
                If fs.Contains("{0") Then Return String.Format(If(Format, Globalization.CultureInfo.CurrentCulture), fs, value)
                If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(fs, If(Format, Globalization.CultureInfo.CurrentCulture))
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
        End Function

        Public Sub Assign(ByVal info As FormatInfo)
            If info Is Nothing Then Return
            FormatType = info.FormatType
            FormatString = info.FormatString
            Format = info.Format
        End Sub

        Public Overrides Function ToString() As String
            Return FormatString
        End Function
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class AppearanceOptions
        Friend Owner As AppearanceObject
        Private m_back, m_fore, m_font, m_text, m_image, m_border As Boolean
        Public Property UseBackColor As Boolean
            Get
                Return m_back
            End Get
            Set(value As Boolean)
                m_back = value : Owner?.RaiseChanged()
            End Set
        End Property
        Public Property UseForeColor As Boolean
            Get
                Return m_fore
            End Get
            Set(value As Boolean)
                m_fore = value : Owner?.RaiseChanged()
            End Set
        End Property
        Public Property UseFont As Boolean
            Get
                Return m_font
            End Get
            Set(value As Boolean)
                m_font = value : Owner?.RaiseChanged()
            End Set
        End Property
        Public Property UseTextOptions As Boolean
            Get
                Return m_text
            End Get
            Set(value As Boolean)
                m_text = value : Owner?.RaiseChanged()
            End Set
        End Property
        Public Property UseImage As Boolean
            Get
                Return m_image
            End Get
            Set(value As Boolean)
                m_image = value : Owner?.RaiseChanged()
            End Set
        End Property
        Public Property UseBorderColor As Boolean
            Get
                Return m_border
            End Get
            Set(value As Boolean)
                m_border = value : Owner?.RaiseChanged()
            End Set
        End Property
    End Class

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class TextOptions
        Friend Owner As AppearanceObject
        Private m_h As HorzAlignment
        Private m_v As VertAlignment
        Public Property HAlignment As HorzAlignment
            Get
                Return m_h
            End Get
            Set(value As HorzAlignment)
                m_h = value : Owner?.RaiseChanged()
            End Set
        End Property
        Public Property VAlignment As VertAlignment
            Get
                Return m_v
            End Get
            Set(value As VertAlignment)
                m_v = value : Owner?.RaiseChanged()
            End Set
        End Property
        ''' <summary>
        ''' Unlike the two alignments, these three settings raise no Changed event when set; the
        ''' library's text options report every change to their owner.
        ''' </summary>
        Public Property WordWrap As WordWrap
        Public Property Trimming As Trimming
        Public Property HotkeyPrefix As HKeyPrefix
    End Class

    Public Enum HKeyPrefix
        [Default]
        None
        Show
        Hide
    End Enum

    ''' <summary>
    ''' Colours, font and text alignment of a control part. Setting a colour or font also turns on its
    ''' Use* option (as the designer does), and Changed lets the owner apply the values.
    ''' </summary>
    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class AppearanceObject
        Private m_back As Color = Color.Empty
        Private m_back2 As Color = Color.Empty
        Private m_fore As Color = Color.Empty
        Private m_border As Color = Color.Empty
        Private m_font As Font
        Private m_image As Image
        Private ReadOnly m_options As New AppearanceOptions()
        Private ReadOnly m_text As New TextOptions()

        Public Event Changed As EventHandler

        Public Sub New()
            m_options.Owner = Me
            m_text.Owner = Me
        End Sub

        Friend Sub RaiseChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Property BackColor As Color
            Get
                Return m_back
            End Get
            Set(value As Color)
                m_back = value
                m_options.UseBackColor = Not value.IsEmpty
            End Set
        End Property
        Public Property BackColor2 As Color
            Get
                Return m_back2
            End Get
            Set(value As Color)
                m_back2 = value : RaiseChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return m_fore
            End Get
            Set(value As Color)
                m_fore = value
                m_options.UseForeColor = Not value.IsEmpty
            End Set
        End Property
        Public Property BorderColor As Color
            Get
                Return m_border
            End Get
            Set(value As Color)
                m_border = value
                m_options.UseBorderColor = Not value.IsEmpty
            End Set
        End Property
        Public Property Font As Font
            Get
                Return m_font
            End Get
            Set(value As Font)
                m_font = value
                m_options.UseFont = value IsNot Nothing
            End Set
        End Property
        Public Property Image As Image
            Get
                Return m_image
            End Get
            Set(value As Image)
                m_image = value
                m_options.UseImage = value IsNot Nothing
            End Set
        End Property
        Public Property GradientMode As LinearGradientMode
        Public ReadOnly Property Options As AppearanceOptions
            Get
                Return m_options
            End Get
        End Property
        Public ReadOnly Property TextOptions As TextOptions
            Get
                Return m_text
            End Get
        End Property

        ''' <summary>Applies the colours/font whose Use* option is on to a WinForms control.</summary>
        Public Sub ApplyTo(ByVal ctl As Control, ByVal defaultBack As Color)
            If ctl Is Nothing Then Return
            If m_options.UseBackColor AndAlso Not m_back.IsEmpty Then
                Try
                    ctl.BackColor = m_back
                Catch ex As ArgumentException
                    ' Transparent is not accepted by every control.
                    ctl.BackColor = If(ctl.Parent IsNot Nothing, ctl.Parent.BackColor, SystemColors.Control)
                End Try
            ElseIf Not defaultBack.IsEmpty Then
                ctl.BackColor = defaultBack
            End If
            If m_options.UseForeColor AndAlso Not m_fore.IsEmpty Then ctl.ForeColor = m_fore
            If m_options.UseFont AndAlso m_font IsNot Nothing Then ctl.Font = m_font
        End Sub

        Public Function GetStringAlignment() As StringAlignment
            Select Case m_text.HAlignment
                Case HorzAlignment.Center : Return StringAlignment.Center
                Case HorzAlignment.Far : Return StringAlignment.Far
                Case Else : Return StringAlignment.Near
            End Select
        End Function

        ''' <summary>
        ''' Only the back colour, fore colour, font, image and three Use* flags are copied, and
        ''' Changed is raised only through those flag setters; the library's Assign also copies the
        ''' border colour, second back colour, gradient and text options.
        ''' </summary>
        Public Sub Assign(ByVal source As AppearanceObject)
            If source Is Nothing Then Return
            m_back = source.m_back : m_fore = source.m_fore : m_font = source.m_font : m_image = source.m_image
            m_options.UseBackColor = source.Options.UseBackColor
            m_options.UseForeColor = source.Options.UseForeColor
            m_options.UseFont = source.Options.UseFont
        End Sub

        ''' <summary>
        ''' Only the back colour, fore colour, font and their three Use* flags are cleared; the
        ''' image, border colour, second back colour and text options keep their values, whereas the
        ''' library's Reset returns every setting to its default.
        ''' </summary>
        Public Sub Reset()
            m_back = Color.Empty : m_fore = Color.Empty : m_font = Nothing
            m_options.UseBackColor = False : m_options.UseForeColor = False : m_options.UseFont = False
        End Sub
    End Class

    ' ---- tool tips ----
    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
        Public Property Image As Image
        Public Property Appearance As New AppearanceObject()
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipSeparatorItem
        Inherits BaseToolTipItem
    End Class

    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
        Public Overloads Function Add(ByVal item As BaseToolTipItem) As Integer
            MyBase.Add(item)
            Return Count - 1
        End Function
        Public Overloads Function Add(ByVal text As String) As Integer
            Return Add(New ToolTipItem() With {.Text = text})
        End Function
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection()
        Public Property AllowHtmlText As DefaultBoolean = DefaultBoolean.Default
        Public Property MaxWidth As Integer
        ''' <summary>All item texts, one per line (used as the plain tool tip).</summary>
        Public Overrides Function ToString() As String
            Dim parts As New List(Of String)
            For Each it In Items
                If Not String.IsNullOrEmpty(it.Text) Then parts.Add(it.Text)
            Next
            Return String.Join(Environment.NewLine, parts)
        End Function
    End Class

    ''' <summary>
    ''' The delays, rounding and beak settings are only stored; this stub shows no tool tips of its
    ''' own, unlike the library's controller.
    ''' </summary>
    Public Class ToolTipController
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property InitialDelay As Integer = 500
        Public Property AutoPopDelay As Integer = 5000
        Public Property Rounded As Boolean
        Public Property ShowBeak As Boolean
    End Class

    ' ---- images ----
    ''' <summary>
    ''' Holds the images of an ImageCollection when they come from a resource. In a .resx it is stored
    ''' as bytes (type "DevExpress.Utils.ImageCollectionStreamer, DevExpress", byte-array mime type):
    ''' an empty array, or one picture (PNG, BMP...) that is a horizontal strip of square images.
    ''' </summary>
    <Serializable, TypeConverter(GetType(ImageCollectionStreamerConverter))>
    Public Class ImageCollectionStreamer
        Public ReadOnly Property Images As New List(Of Image)

        Public Shared Function FromBytes(ByVal data As Byte()) As ImageCollectionStreamer
            Dim s As New ImageCollectionStreamer()
            If data Is Nothing OrElse data.Length = 0 Then Return s
            Try
                Using ms As New IO.MemoryStream(data)
                    Dim strip As New Bitmap(ms)
                    Dim h As Integer = Math.Max(1, strip.Height)
                    If strip.Width > h AndAlso strip.Width Mod h = 0 Then
                        For x As Integer = 0 To strip.Width - h Step h
                            s.Images.Add(strip.Clone(New Rectangle(x, 0, h, h), strip.PixelFormat))
                        Next
                    Else
                        s.Images.Add(New Bitmap(strip))
                    End If
                End Using
            Catch ex As ArgumentException
            End Try
            Return s
        End Function

        ''' <summary>The images side by side as one PNG strip (empty when there are none).</summary>
        Public Function ToBytes() As Byte()
            If Images.Count = 0 Then Return New Byte() {}
            Dim h As Integer = Images.Max(Function(i) i.Height)
            Using strip As New Bitmap(h * Images.Count, h)
                Using g = Graphics.FromImage(strip)
                    For i As Integer = 0 To Images.Count - 1
                        g.DrawImage(Images(i), i * h, 0, h, h)
                    Next
                End Using
                Using ms As New IO.MemoryStream()
                    strip.Save(ms, Imaging.ImageFormat.Png)
                    Return ms.ToArray()
                End Using
            End Using
        End Function
    End Class

    Public Class ImageCollectionStreamerConverter
        Inherits TypeConverter
        Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
            Return sourceType Is GetType(Byte()) OrElse MyBase.CanConvertFrom(context, sourceType)
        End Function
        Public Overrides Function CanConvertTo(context As ITypeDescriptorContext, destinationType As Type) As Boolean
            Return destinationType Is GetType(Byte()) OrElse MyBase.CanConvertTo(context, destinationType)
        End Function
        Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object) As Object
            If TypeOf value Is Byte() Then Return ImageCollectionStreamer.FromBytes(DirectCast(value, Byte()))
            Return MyBase.ConvertFrom(context, culture, value)
        End Function
        Public Overrides Function ConvertTo(context As ITypeDescriptorContext, culture As Globalization.CultureInfo, value As Object, destinationType As Type) As Object
            If destinationType Is GetType(Byte()) AndAlso TypeOf value Is ImageCollectionStreamer Then Return DirectCast(value, ImageCollectionStreamer).ToBytes()
            Return MyBase.ConvertTo(context, culture, value, destinationType)
        End Function
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize

        Private m_stream As ImageCollectionStreamer
        Public ReadOnly Property Images As New List(Of Image)
        Public Property ImageSize As Size = New Size(16, 16)
        Public Property TransparentColor As Color = Color.Transparent

        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ImageStream As ImageCollectionStreamer
            Get
                Return m_stream
            End Get
            Set(value As ImageCollectionStreamer)
                m_stream = value
                Images.Clear()
                If value IsNot Nothing Then Images.AddRange(value.Images)
            End Set
        End Property

        Public Sub AddImage(ByVal img As Image)
            Images.Add(img)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Image
            Get
                If index < 0 OrElse index >= Images.Count Then Return Nothing
                Return Images(index)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' This is a class here, so an assignment shares one instance; the library's PointFloat is a
    ''' structure that is copied by value.
    ''' </summary>
    Public Class PointFloat
        Public Sub New(ByVal x As Single, ByVal y As Single)
            Me.X = x : Me.Y = y
        End Sub
        Public Property X As Single
        Public Property Y As Single
    End Class

    Public Class SizeF
        Public Sub New(ByVal w As Single, ByVal h As Single)
            Width = w : Height = h
        End Sub
        Public Property Width As Single
        Public Property Height As Single
    End Class

End Namespace

Namespace DevExpress.Utils.Menu
    Public Class DXMenuItem
        Public Sub New()
        End Sub
        Public Sub New(ByVal caption As String)
            Me.Caption = caption
        End Sub
        Public Property Caption As String = ""
        Public Property Enabled As Boolean = True
        Public Property Image As Image
        Public Event Click As EventHandler
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Win
    Public Interface IPopupControl
    End Interface
End Namespace

Namespace DevExpress.Utils.Drawing

    ''' <summary>Wraps the Graphics the painters draw on.</summary>
    Public Class GraphicsCache
        Implements IDisposable
        Public Sub New(ByVal g As Graphics)
            Graphics = g
        End Sub
        Public Sub New(ByVal e As PaintEventArgs)
            Graphics = e.Graphics
        End Sub
        Public ReadOnly Property Graphics As Graphics
        ''' <summary>
        ''' Dispose does nothing here because this stub caches nothing; the library's GraphicsCache
        ''' frees the pens, brushes and other objects it caches.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Enum ObjectState
        Normal = 0
        Hot = 1
        Pressed = 2
        Disabled = 4
        Selected = 8
    End Enum

    Public Class ObjectInfoArgs
        Public Sub New()
        End Sub
        Public Sub New(ByVal cache As GraphicsCache)
            Me.Cache = cache
        End Sub
        Public Property Cache As GraphicsCache
        Public Property Bounds As Rectangle
        Public Property State As ObjectState
        Public ReadOnly Property Graphics As Graphics
            Get
                Return Cache?.Graphics
            End Get
        End Property
    End Class

    Public Class StyleObjectInfoArgs
        Inherits ObjectInfoArgs
        Public Sub New()
        End Sub
        Public Sub New(ByVal cache As GraphicsCache)
            MyBase.New(cache)
        End Sub
        Public Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Enum PainterKind
        Background
        Border
        Button
    End Enum

    ''' <summary>Draws a plain part of a control in one skin colour.</summary>
    Public Class ObjectPainter
        Public Sub New()
            Me.New(PainterKind.Background, SystemColors.Control)
        End Sub
        Public Sub New(ByVal kind As PainterKind, ByVal color As Color)
            Me.Kind = kind
            Me.Color = color
        End Sub
        Public Property Kind As PainterKind
        Public Property Color As Color

        Public Overridable Sub DrawObject(ByVal e As ObjectInfoArgs)
            If e Is Nothing OrElse e.Graphics Is Nothing Then Return
            Dim r As Rectangle = e.Bounds
            If r.Width <= 0 OrElse r.Height <= 0 Then Return
            Dim g As Graphics = e.Graphics
            Select Case Kind
                Case PainterKind.Background
                    Using b As New SolidBrush(Color)
                        g.FillRectangle(b, r)
                    End Using
                Case PainterKind.Border
                    Using p As New Pen(ControlPaint.Dark(Color))
                        g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                    End Using
                Case PainterKind.Button
                    Using b As New SolidBrush(ControlPaint.Light(Color))
                        g.FillRectangle(b, r)
                    End Using
                    Using p As New Pen(ControlPaint.DarkDark(Color))
                        g.DrawRectangle(p, r.X, r.Y, r.Width - 1, r.Height - 1)
                    End Using
            End Select
        End Sub
    End Class
End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class BaseLookAndFeelPainters
        Public Sub New(ByVal color As Color)
            GroupPanel = New DevExpress.Utils.Drawing.ObjectPainter(DevExpress.Utils.Drawing.PainterKind.Background, color)
            Border = New DevExpress.Utils.Drawing.ObjectPainter(DevExpress.Utils.Drawing.PainterKind.Border, color)
            Button = New DevExpress.Utils.Drawing.ObjectPainter(DevExpress.Utils.Drawing.PainterKind.Button, color)
        End Sub
        Public ReadOnly Property GroupPanel As DevExpress.Utils.Drawing.ObjectPainter
        Public ReadOnly Property Border As DevExpress.Utils.Drawing.ObjectPainter
        Public ReadOnly Property Button As DevExpress.Utils.Drawing.ObjectPainter
    End Class

    ''' <summary>Skin choice of a control, a form or the whole program (Default).</summary>
    Public Class UserLookAndFeel
        Private Shared ReadOnly s_default As New UserLookAndFeel(Nothing)
        Private m_skin As String = ""
        Private m_style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Private m_useDefault As Boolean = True

        Public Event StyleChanged As EventHandler

        Public Sub New(ByVal owner As Object)
            Me.Owner = owner
        End Sub

        Public ReadOnly Property Owner As Object

        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return s_default
            End Get
        End Property

        Public Property SkinName As String
            Get
                If m_useDefault AndAlso Me IsNot s_default AndAlso m_skin = "" Then Return s_default.SkinName
                Return m_skin
            End Get
            Set(value As String)
                m_skin = If(value, "")
                RaiseEvent StyleChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property Style As LookAndFeelStyle
            Get
                Return m_style
            End Get
            Set(value As LookAndFeelStyle)
                m_style = value
                RaiseEvent StyleChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property UseDefaultLookAndFeel As Boolean
            Get
                Return m_useDefault
            End Get
            Set(value As Boolean)
                m_useDefault = value
            End Set
        End Property

        Public Property UseWindowsXPTheme As Boolean

        Public ReadOnly Property ActiveSkinName As String
            Get
                Return SkinName
            End Get
        End Property

        Public Sub SetSkinStyle(ByVal skinName As String)
            m_style = LookAndFeelStyle.Skin
            If Me IsNot s_default Then m_useDefault = False
            Me.SkinName = skinName
        End Sub

        Public Sub SetDefaultStyle()
            m_useDefault = True
            m_skin = ""
            RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>Plain painters in the colour of the current skin.</summary>
        Public ReadOnly Property Painter As BaseLookAndFeelPainters
            Get
                ' A new set of painters is built on every read, all in the single colour of the
                ' current skin; the library's painters draw skin images instead.
                Return New BaseLookAndFeelPainters(DevExpress.Skins.SkinManager.Default.GetSkinColor(SkinName))
            End Get
        End Property
    End Class

    Public Class DefaultLookAndFeel
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class
End Namespace

Namespace DevExpress.Skins

    Public Class SkinContainer
        Public Sub New(ByVal name As String, ByVal color As Color)
            SkinName = name
            Me.Color = color
        End Sub
        Public ReadOnly Property SkinName As String
        Public ReadOnly Property Color As Color
    End Class

    Public Class SkinContainerCollection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of SkinContainer)
        Public Sub New(ByVal list As IList(Of SkinContainer))
            MyBase.New(list)
        End Sub
        Public Overloads ReadOnly Property Item(ByVal name As String) As SkinContainer
            Get
                For Each s In Me
                    If String.Equals(s.SkinName, name, StringComparison.OrdinalIgnoreCase) Then Return s
                Next
                Return Nothing
            End Get
        End Property
    End Class

    ''' <summary>The list of skins a user can choose; each one is only a name and a plain colour here.</summary>
    Public Class SkinManager
        Private Shared ReadOnly s_default As New SkinManager()
        Private ReadOnly m_skins As SkinContainerCollection

        Private Sub New()
            ' The skin list is fixed here, and each skin has a single colour; the library builds
            ' its list from the skin assemblies that are registered.
            Dim list As New List(Of SkinContainer) From {
                New SkinContainer("Caramel", Color.FromArgb(236, 219, 190)),
                New SkinContainer("Money Twins", Color.FromArgb(196, 218, 250)),
                New SkinContainer("Lilian", Color.FromArgb(230, 228, 240)),
                New SkinContainer("The Asphalt World", Color.FromArgb(190, 190, 190)),
                New SkinContainer("iMaginary", Color.FromArgb(225, 235, 245)),
                New SkinContainer("Black", Color.FromArgb(90, 90, 90)),
                New SkinContainer("Blue", Color.FromArgb(200, 218, 240)),
                New SkinContainer("Coffee", Color.FromArgb(214, 200, 180)),
                New SkinContainer("Liquid Sky", Color.FromArgb(205, 225, 245)),
                New SkinContainer("London Liquid Sky", Color.FromArgb(215, 225, 235)),
                New SkinContainer("Glass Oceans", Color.FromArgb(190, 220, 230)),
                New SkinContainer("Stardust", Color.FromArgb(200, 205, 215)),
                New SkinContainer("Office 2007 Blue", Color.FromArgb(191, 219, 255)),
                New SkinContainer("Office 2007 Black", Color.FromArgb(83, 83, 83)),
                New SkinContainer("Office 2007 Silver", Color.FromArgb(208, 212, 221))}
            m_skins = New SkinContainerCollection(list)
        End Sub

        Public Shared ReadOnly Property [Default] As SkinManager
            Get
                Return s_default
            End Get
        End Property

        Public ReadOnly Property Skins As SkinContainerCollection
            Get
                Return m_skins
            End Get
        End Property

        ''' <summary>
        ''' This does nothing here; in the library it turns on skinning of form title bars and
        ''' borders.
        ''' </summary>
        Public Shared Sub EnableFormSkins()
        End Sub

        Public Function GetSkinColor(ByVal name As String) As Color
            Dim s = m_skins.Item(If(name, ""))
            Return If(s IsNot Nothing, s.Color, SystemColors.Control)
        End Function
    End Class
End Namespace

Namespace DevExpress.Data
    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum UnboundColumnType
        Bound
        [Integer]
        [Decimal]
        DateTime
        [String]
        [Boolean]
        [Object]
    End Enum

    Public Enum SummaryItemType
        Sum
        Min
        Max
        Count
        Average
        Custom
        None
    End Enum
End Namespace
