' Stand-in for DevExpress WinForms (XtraEditors: Controls, Mask and Repository namespaces), written from
' the callers in this program. Repository items hold an editor's settings ("Properties") and tell the
' editor (or the grid column using them) when a setting changes.
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        NoBorder
    End Enum

    Public Enum PictureSizeMode
        Clip
        Stretch
        Zoom
        StretchHorizontal
        StretchVertical
        Squeeze
    End Enum

    Public Enum PictureStoreMode
        [Default]
        [Object]
        ByteArray
        Image
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum ButtonPredefines
        Close
        Right
        Left
        Up
        Down
        OK
        Plus
        Minus
        Ellipsis
        Undo
        Redo
        Delete
        Search
        Clear
        Separator
        Glyph
        Combo
        DropDown
        SpinUp
        SpinDown
        SpinLeft
        SpinRight
    End Enum

    Public Enum CheckStyles
        Standard
        Radio
        UserDefined
    End Enum

    Public Enum ShowDropDown
        SingleClick
        DoubleClick
        Never
    End Enum

    Public Enum BestFitMode
        None
        BestFit
        BestFitResizePopup
    End Enum

    Public Enum SearchMode
        OnlyInPopup
        AutoComplete
        AutoFilter
    End Enum

    Public Enum LookUpSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum HighlightStyle
        [Default]
        Standard
        Skinned
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum

    Public Enum LabelAutoSizeMode
        None
        [Default]
        Horizontal
        Vertical
    End Enum

    ''' <summary>A button shown at the side of a ButtonEdit (and its descendants).</summary>
    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        ''' <summary>Designer form (kind, caption, width, enabled, visible, isLeft, imageLocation, image, ...).</summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal ParamArray args() As Object)
            ' Arguments are matched by type, not by position as in the DevExpress overloads. The
            ' first string becomes Caption and any later string, such as a tooltip, is dropped.
            ' Every integer overwrites Width. The first three booleans go to Enabled, Visible and
            ' IsLeft in that order. Any other type, such as an image location or a shortcut, is
            ' ignored.
            Me.Kind = kind
            Dim bools As Integer = 0
            For Each a In args
                If TypeOf a Is String AndAlso Caption = "" Then
                    Caption = CStr(a)
                ElseIf TypeOf a Is Integer Then
                    Width = CInt(a)
                ElseIf TypeOf a Is Boolean Then
                    Select Case bools
                        Case 0 : Enabled = CBool(a)
                        Case 1 : Visible = CBool(a)
                        Case 2 : IsLeft = CBool(a)
                    End Select
                    bools += 1
                ElseIf TypeOf a Is Image Then
                    Image = DirectCast(a, Image)
                End If
            Next
        End Sub
        Public Sub New(ByVal caption As String)
            Me.New(ButtonPredefines.Glyph)
            Me.Caption = caption
        End Sub
        Public Property Kind As ButtonPredefines
        Public Property Caption As String = ""
        Public Property Width As Integer = -1
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property IsLeft As Boolean
        Public Property Image As Image
        Public Property Tag As Object
        Public Property ToolTip As String = ""
        Public Property IsDefaultButton As Boolean
        Public Property Shortcut As Object
        Public Property ImageLocation As DevExpress.XtraEditors.ImageLocation

        ''' <summary>Text drawn on the button face when it has no image.</summary>
        Public Function FaceText() As String
            If Caption <> "" Then Return Caption
            Select Case Kind
                Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down, ButtonPredefines.SpinDown : Return "▼"
                Case ButtonPredefines.Up, ButtonPredefines.SpinUp : Return "▲"
                Case ButtonPredefines.Left, ButtonPredefines.SpinLeft : Return "◄"
                Case ButtonPredefines.Right, ButtonPredefines.SpinRight : Return "►"
                Case ButtonPredefines.Close, ButtonPredefines.Delete, ButtonPredefines.Clear : Return "×"
                Case ButtonPredefines.Plus : Return "+"
                Case ButtonPredefines.Minus : Return "-"
                Case ButtonPredefines.OK : Return "OK"
                Case ButtonPredefines.Search : Return "?"
                Case ButtonPredefines.Glyph : Return ""
                Case Else : Return "..."
            End Select
        End Function
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Friend Event Changed As EventHandler
        Public Sub AddRange(ByVal buttons() As EditorButton)
            For Each b In buttons
                MyBase.Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As EditorButton)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>Items of a combo box: any objects, shown by ToString.</summary>
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Friend Event Changed As EventHandler
        Public Sub New()
        End Sub
        Public Shadows Function Add(ByVal item As Object) As Integer
            MyBase.Add(item)
            Return Count - 1
        End Function
        Public Sub AddRange(ByVal items() As Object)
            For Each it In items
                MyBase.Add(it)
            Next
        End Sub
        Public Sub AddRange(ByVal items As ICollection)
            For Each it In items
                MyBase.Add(it)
            Next
        End Sub
        ''' <summary>
        ''' BeginUpdate and EndUpdate are empty here, so each Add made between them still raises
        ''' Changed at once. In DevExpress these calls hold back change notifications until
        ''' EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class RadioGroupItem
        Friend Owner As RadioGroupItemCollection
        Private m_desc As String = ""
        Private m_enabled As Boolean = True
        Public Sub New()
        End Sub
        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value
            m_desc = If(description, "")
        End Sub
        Public Sub New(ByVal value As Object, ByVal description As String, ByVal enabled As Boolean)
            Me.New(value, description)
            m_enabled = enabled
        End Sub
        Public Property Value As Object
        Public Property Tag As Object
        Public Property Description As String
            Get
                Return m_desc
            End Get
            Set(value As String)
                m_desc = If(value, "")
                Owner?.RaiseChanged()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return m_enabled
            End Get
            Set(value As Boolean)
                m_enabled = value
                Owner?.RaiseChanged()
            End Set
        End Property
        Public Overrides Function ToString() As String
            Return m_desc
        End Function
    End Class

    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Friend Event Changed As EventHandler
        Friend Sub RaiseChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub AddRange(ByVal items() As RadioGroupItem)
            For Each it In items
                Add(it)
            Next
        End Sub
        Public Overloads Sub Add(ByVal value As Object, ByVal description As String)
            Add(New RadioGroupItem(value, description))
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
            item.Owner = Me
            MyBase.InsertItem(index, item)
            RaiseChanged()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseChanged()
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseChanged()
        End Sub
        Public Function GetItemIndexByValue(ByVal value As Object) As Integer
            For i As Integer = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            For i As Integer = 0 To Count - 1
                If value IsNot Nothing AndAlso Me(i).Value IsNot Nothing AndAlso Me(i).Value.ToString() = value.ToString() Then Return i
            Next
            Return -1
        End Function
    End Class

    ''' <summary>A column of a LookUpEdit's drop-down list.</summary>
    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(ByVal fieldName As String)
            Me.FieldName = fieldName
            Caption = fieldName
        End Sub
        ''' <summary>Designer forms: (field, caption[, width[, formatType, formatString, visible, alignment[, sortOrder]]]) or (field, width, caption).</summary>
        Public Sub New(ByVal fieldName As String, ByVal ParamArray args() As Object)
            Me.New(fieldName)
            ' Arguments are sorted by type rather than by position. The first string is Caption,
            ' the second is FormatString, and an integer sets Width, which is how the (field,
            ' width, caption) form also lands correctly. A sort-order argument matches no branch
            ' and is ignored, so SortOrder keeps its default, unlike the DevExpress overload that
            ' sets it.
            Dim strings As Integer = 0
            For Each a In args
                If TypeOf a Is String Then
                    If strings = 0 Then Caption = CStr(a) Else FormatString = CStr(a)
                    strings += 1
                ElseIf TypeOf a Is Integer Then
                    Width = CInt(a)
                ElseIf TypeOf a Is FormatType Then
                    FormatType = DirectCast(a, FormatType)
                ElseIf TypeOf a Is Boolean Then
                    Visible = CBool(a)
                ElseIf TypeOf a Is HorzAlignment Then
                    Alignment = DirectCast(a, HorzAlignment)
                End If
            Next
        End Sub
        Public Property FieldName As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 20
        Public Property Visible As Boolean = True
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Alignment As HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)
        Public Sub AddRange(ByVal columns() As LookUpColumnInfo)
            For Each c In columns
                Add(c)
            Next
        End Sub
        Public Overloads ReadOnly Property Item(ByVal fieldName As String) As LookUpColumnInfo
            Get
                For Each c In Me
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class
    Public Delegate Sub ButtonPressedEventHandler(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(ByVal oldValue As Object, ByVal newValue As Object)
            Me.OldValue = oldValue
            Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class
    Public Delegate Sub ChangingEventHandler(ByVal sender As Object, ByVal e As ChangingEventArgs)

    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Sub New(ByVal value As Object, ByVal accept As Boolean)
            Me.Value = value
            AcceptValue = accept
        End Sub
        Public Property Value As Object
        Public Property AcceptValue As Boolean
    End Class
    Public Delegate Sub CloseUpEventHandler(ByVal sender As Object, ByVal e As CloseUpEventArgs)

    Public Class ConvertEditValueEventArgs
        Inherits EventArgs
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Handled As Boolean
    End Class

    Public Class CustomDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(ByVal value As Object, ByVal displayText As String)
            Me.Value = value
            Me.DisplayText = displayText
        End Sub
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class
    Public Delegate Sub CustomDisplayTextEventHandler(ByVal sender As Object, ByVal e As CustomDisplayTextEventArgs)
End Namespace

Namespace DevExpress.XtraEditors.Mask

    Public Enum MaskType
        None
        DateTime
        DateTimeAdvancingCaret
        Numeric
        RegEx
        Regular
        Simple
        Custom
    End Enum

    Public Enum AutoCompleteType
        [Default]
        None
        Strong
        Optimistic
    End Enum

    <TypeConverter(GetType(ExpandableObjectConverter))>
    Public Class MaskProperties
        Private m_type As MaskType = MaskType.None
        Private m_mask As String = ""
        Public Event Changed As EventHandler
        Public Property MaskType As MaskType
            Get
                Return m_type
            End Get
            Set(value As MaskType)
                m_type = value
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property EditMask As String
            Get
                Return m_mask
            End Get
            Set(value As String)
                m_mask = If(value, "")
                RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property SaveLiteral As Boolean = True
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property ShowPlaceHolders As Boolean = True
        Public Property PlaceHolder As Char = "_"c
        Public Property BeepOnError As Boolean
        Public Property AutoComplete As AutoCompleteType
        Public Property Culture As Globalization.CultureInfo

        ''' <summary>Formats a value with a Numeric/DateTime mask used as display format ("n2", "c2", "d"...).</summary>
        Public Function FormatValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Try
                Select Case m_type
                    Case MaskType.Numeric
                        Dim d As Decimal
                        If Decimal.TryParse(Convert.ToString(value), d) AndAlso m_mask <> "" Then Return d.ToString(m_mask)
                    Case MaskType.DateTime, MaskType.DateTimeAdvancingCaret
                        Dim dt As Date
                        If TypeOf value Is Date Then dt = CDate(value) Else If Not Date.TryParse(Convert.ToString(value), dt) Then Return Convert.ToString(value)
                        If m_mask <> "" Then Return dt.ToString(m_mask)
                End Select
            Catch ex As FormatException
            End Try
            Return Convert.ToString(value)
        End Function
    End Class
End Namespace

