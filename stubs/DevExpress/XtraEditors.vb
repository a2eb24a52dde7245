' Stand-in for DevExpress WinForms (XtraEditors controls), written from the callers in this program.
' Each editor is a plain Windows Forms control (TextBox, CheckBox, PictureBox, Label, Button, Panel...)
' with the DevExpress members the program and its designer code use: Properties, EditValue and the
' editor events. Drop-downs (combo, date, look-up) open a simple list/calendar under the box.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        TopCenter
        TopLeft
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomCenter
        BottomLeft
        BottomRight
    End Enum

    Public Enum SplitFixedPanel
        None
        Panel1
        Panel2
    End Enum

    Public Enum SplitPanelVisibility
        Both
        Panel1
        Panel2
    End Enum

    Public Class XtraForm
        Inherits Form
        Public Sub New()
            LookAndFeel = New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As DevExpress.LookAndFeel.UserLookAndFeel
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Property AllowFormSkin As Boolean = True
    End Class

    Public Class XtraUserControl
        Inherits UserControl
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    ''' <summary>
    ''' Every overload hands off to the standard Windows Forms MessageBox, so the box has no
    ''' DevExpress skin or look-and-feel, unlike the real XtraMessageBox, which draws its own
    ''' skinned dialog.
    ''' </summary>
    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub
        Public Shared Function Show(ByVal text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(ByVal owner As IWin32Window, ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
    End Class

    ' ------------------------------------------------------------------ simple controls

    Public Class LabelControl
        Inherits Label
        Private m_mode As LabelAutoSizeMode = LabelAutoSizeMode.Default
        Private m_border As BorderStyles = BorderStyles.NoBorder

        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub(s, e) ApplyAppearance()
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        ''' <summary>
        ''' Only stored in this stub, so no line is drawn beside the text; DevExpress's LabelControl
        ''' draws a horizontal line when it is set.
        ''' </summary>
        Public Property LineVisible As Boolean
        Public Property AllowHtmlString As Boolean
        Public Property ShowLineShadow As Boolean

        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return m_mode
            End Get
            Set(value As LabelAutoSizeMode)
                m_mode = value
                AutoSize = (value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal)
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return m_border
            End Get
            Set(value As BorderStyles)
                m_border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder OrElse value = BorderStyles.Default, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
            End Set
        End Property

        Private Sub ApplyAppearance()
            Appearance.ApplyTo(Me, Color.Empty)
            If Appearance.Options.UseImage AndAlso Appearance.Image IsNot Nothing Then Image = Appearance.Image
            Dim h = Appearance.TextOptions.HAlignment
            Dim v = Appearance.TextOptions.VAlignment
            Dim row As Integer = If(v = VertAlignment.Center, 1, If(v = VertAlignment.Bottom, 2, 0))
            Dim col As Integer = If(h = HorzAlignment.Center, 1, If(h = HorzAlignment.Far, 2, 0))
            Dim aligns(,) As ContentAlignment = {{ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight},
                                                 {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight},
                                                 {ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight}}
            TextAlign = aligns(row, col)
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button
        Implements ISupportInitialize
        Private m_style As BorderStyles = BorderStyles.Default
        Private m_imgLoc As ImageLocation = ImageLocation.Default

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
            AddHandler Appearance.Changed, Sub(s, e) ApplyAppearance()
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property AllowFocus As Boolean
            Get
                Return TabStop
            End Get
            Set(value As Boolean)
                TabStop = value
            End Set
        End Property
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property ShowFocusRectangle As DefaultBoolean
        ''' <summary>
        ''' Only stored; no tooltip is ever shown for the button, whereas DevExpress shows this text
        ''' as the button's tooltip.
        ''' </summary>
        Public Property ToolTip As String = ""

        Public Property ButtonStyle As BorderStyles
            Get
                Return m_style
            End Get
            Set(value As BorderStyles)
                m_style = value
                FlatStyle = If(value = BorderStyles.Simple OrElse value = BorderStyles.Flat OrElse value = BorderStyles.UltraFlat OrElse value = BorderStyles.NoBorder, FlatStyle.Flat, FlatStyle.Standard)
            End Set
        End Property

        Public Property ImageLocation As ImageLocation
            Get
                Return m_imgLoc
            End Get
            Set(value As ImageLocation)
                m_imgLoc = value
                Select Case value
                    Case ImageLocation.TopCenter, ImageLocation.TopLeft, ImageLocation.TopRight : TextImageRelation = TextImageRelation.ImageAboveText
                    Case ImageLocation.BottomCenter, ImageLocation.BottomLeft, ImageLocation.BottomRight : TextImageRelation = TextImageRelation.TextAboveImage
                    Case ImageLocation.MiddleRight : TextImageRelation = TextImageRelation.TextBeforeImage
                    Case ImageLocation.MiddleCenter : TextImageRelation = TextImageRelation.Overlay
                    Case Else : TextImageRelation = TextImageRelation.ImageBeforeText
                End Select
            End Set
        End Property

        Private Sub ApplyAppearance()
            If Appearance.Options.UseBackColor AndAlso Not Appearance.BackColor.IsEmpty Then
                UseVisualStyleBackColor = False
                BackColor = Appearance.BackColor
            End If
            If Appearance.Options.UseForeColor AndAlso Not Appearance.ForeColor.IsEmpty Then ForeColor = Appearance.ForeColor
            If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DropDownButton
        Inherits SimpleButton
        ''' <summary>
        ''' Only stored; the button has no drop-down arrow and never opens this control, unlike
        ''' DevExpress's DropDownButton, which shows the control from its arrow part.
        ''' </summary>
        Public Property DropDownControl As Object
    End Class

    Public Class CheckButton
        Inherits SimpleButton
        Private m_checked As Boolean
        Public Event CheckedChanged As EventHandler
        Public Property Checked As Boolean
            Get
                Return m_checked
            End Get
            Set(value As Boolean)
                If m_checked = value Then Return
                m_checked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Protected Overrides Sub OnClick(e As EventArgs)
            Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private m_border As BorderStyles = BorderStyles.Default

        Public Sub New()
            MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me, Color.Empty)
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property ContentImageAlignment As ContentAlignment
        Public Property ContentImage As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
                BackgroundImageLayout = ImageLayout.Center
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return m_border
            End Get
            Set(value As BorderStyles)
                m_border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, If(value = BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize
        Private m_showCaption As Boolean = True
        Private m_caption As String = ""
        Private m_border As BorderStyles = BorderStyles.Default

        Public Sub New()
            AddHandler Appearance.Changed, Sub(s, e) Appearance.ApplyTo(Me, Color.Empty)
            AddHandler AppearanceCaption.Changed, Sub(s, e) Invalidate()
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        ''' <summary>
        ''' Only stored; OnPaint always draws the caption at the top left, whereas DevExpress moves
        ''' the caption to the side named here.
        ''' </summary>
        Public Property CaptionLocation As Locations

        ''' <summary>Frame and caption drawn here so the caption's own colour/font (AppearanceCaption) do not pass to the children.</summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim capFont As Font = If(AppearanceCaption.Options.UseFont AndAlso AppearanceCaption.Font IsNot Nothing, AppearanceCaption.Font, Font)
            Dim capColor As Color = If(AppearanceCaption.Options.UseForeColor AndAlso Not AppearanceCaption.ForeColor.IsEmpty, AppearanceCaption.ForeColor, ForeColor)
            Dim text As String = MyBase.Text
            Dim ts = TextRenderer.MeasureText(e.Graphics, text, capFont)
            Dim top As Integer = If(text = "", 0, ts.Height \ 2)
            Using p As New Pen(SystemColors.ControlDark)
                e.Graphics.DrawRectangle(p, 0, top, Width - 1, Height - top - 1)
            End Using
            If text <> "" Then
                Dim r As New Rectangle(6, 0, Math.Min(ts.Width + 2, Math.Max(0, Width - 12)), ts.Height)
                Using b As New SolidBrush(BackColor)
                    e.Graphics.FillRectangle(b, r)
                End Using
                TextRenderer.DrawText(e.Graphics, text, capFont, r, capColor, TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            End If
        End Sub
        Public Property ContentImage As Image

        Public Overrides Property Text As String
            Get
                Return m_caption
            End Get
            Set(value As String)
                m_caption = If(value, "")
                MyBase.Text = If(m_showCaption, m_caption, "")
            End Set
        End Property

        Public Property ShowCaption As Boolean
            Get
                Return m_showCaption
            End Get
            Set(value As Boolean)
                m_showCaption = value
                MyBase.Text = If(value, m_caption, "")
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return m_border
            End Get
            Set(value As BorderStyles)
                ' The value is only kept; the frame drawn in OnPaint ignores it, whereas
                ' DevExpress's GroupControl changes its border to match.
                m_border = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Two panels with a splitter; Horizontal = True puts them side by side (as DevExpress does).</summary>
    Public Class SplitContainerControl
        Inherits SplitContainer
        Private m_horizontal As Boolean = True
        Private m_position As Integer = -1
        Private m_fixed As SplitFixedPanel = SplitFixedPanel.Panel1

        Public Sub New()
            Orientation = Orientation.Vertical
        End Sub

        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property ShowCaption As Boolean
        Public Property CollapsePanel As Integer
        Public Property PanelVisibility As SplitPanelVisibility
            Get
                If Panel1Collapsed Then Return SplitPanelVisibility.Panel2
                If Panel2Collapsed Then Return SplitPanelVisibility.Panel1
                Return SplitPanelVisibility.Both
            End Get
            Set(value As SplitPanelVisibility)
                Panel1Collapsed = (value = SplitPanelVisibility.Panel2)
                Panel2Collapsed = (value = SplitPanelVisibility.Panel1)
            End Set
        End Property

        Public Property Horizontal As Boolean
            Get
                Return m_horizontal
            End Get
            Set(value As Boolean)
                m_horizontal = value
                Orientation = If(value, Orientation.Vertical, Orientation.Horizontal)
                ApplyPosition()
            End Set
        End Property

        Public Shadows Property FixedPanel As SplitFixedPanel
            Get
                Return m_fixed
            End Get
            Set(value As SplitFixedPanel)
                m_fixed = value
                MyBase.FixedPanel = If(value = SplitFixedPanel.Panel1, System.Windows.Forms.FixedPanel.Panel1, If(value = SplitFixedPanel.Panel2, System.Windows.Forms.FixedPanel.Panel2, System.Windows.Forms.FixedPanel.None))
            End Set
        End Property

        ''' <summary>Size of the fixed panel (Panel2 when FixedPanel is Panel2, else Panel1).</summary>
        Public Property SplitterPosition As Integer
            Get
                If m_position >= 0 Then Return m_position
                Return SplitterDistance
            End Get
            Set(value As Integer)
                m_position = value
                ApplyPosition()
            End Set
        End Property

        Private Sub ApplyPosition()
            If m_position < 0 Then Return
            Dim total As Integer = If(Orientation = Orientation.Vertical, Width, Height)
            Dim d As Integer = If(m_fixed = SplitFixedPanel.Panel2, total - m_position - SplitterWidth, m_position)
            Try
                If d > Panel1MinSize AndAlso d < total - Panel2MinSize Then SplitterDistance = d
            Catch ex As Exception
            End Try
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            ApplyPosition()
        End Sub
    End Class

    ' ------------------------------------------------------------------ text editors

    ''' <summary>
    ''' Text box editor. EditValue follows the text the user types; setting EditValue shows it through
    ''' Properties.DisplayFormat. Properties (ReadOnly, MaxLength, Mask, Appearance...) apply to the box.
    ''' </summary>
    Public Class TextEdit
        Inherits TextBox
        Implements ISupportInitialize

        Private ReadOnly m_props As RepositoryItem
        Protected m_editValue As Object
        Protected m_settingText As Boolean
        Private m_backApplied As Boolean
        Private m_foreApplied As Boolean
        Private m_sideButtons As List(Of Button)
        Private m_shownButtons As List(Of EditorButton)

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler

        Public Sub New()
            m_props = CreateRepositoryItem()
            m_props.OwnerEdit = Me
            AddHandler m_props.PropertiesChanged, Sub(s, e) ApplyProperties()
            ApplyProperties()
        End Sub

        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit()
        End Function

        <Browsable(False)>
        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(m_props, RepositoryItemTextEdit)
            End Get
        End Property

        Protected ReadOnly Property PropertiesBase As RepositoryItem
            Get
                Return m_props
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property EnterMoveNextControl As Boolean
        ''' <summary>
        ''' Only stored; setting it shows no error icon or message next to the box, unlike
        ''' DevExpress, where a non-empty ErrorText displays an error icon with this text.
        ''' </summary>
        Public Property ErrorText As String = ""
        Public Property ToolTip As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property ErrorIcon As Image
        Public Property IsModified As Boolean
        Public Property InplaceType As Integer
        Public Property AllowHtmlTextInToolTip As DefaultBoolean

        Public ReadOnly Property EditorTypeName As String
            Get
                Return m_props.EditorTypeName
            End Get
        End Property

        ' ---- value ----
        <Bindable(True)>
        Public Overridable Property EditValue As Object
            Get
                Return m_editValue
            End Get
            Set(value As Object)
                If IsSameValue(value, m_editValue) Then
                    ShowEditValue()
                    Return
                End If
                Dim e As New ChangingEventArgs(m_editValue, value)
                RaiseEvent EditValueChanging(Me, e)
                m_props.RaiseEditValueChanging(Me, e)
                If e.Cancel Then Return
                m_editValue = e.NewValue
                ShowEditValue()
                RaiseEditValueChanged()
            End Set
        End Property

        Protected Shared Function IsSameValue(ByVal a As Object, ByVal b As Object) As Boolean
            If a Is Nothing AndAlso b Is Nothing Then Return True
            If a Is Nothing OrElse b Is Nothing Then Return False
            Return a.Equals(b)
        End Function

        Protected Sub ShowEditValue()
            m_settingText = True
            Try
                Dim t As String = GetDisplayTextForValue(m_editValue)
                If MyBase.Text <> t Then MyBase.Text = t
            Finally
                m_settingText = False
            End Try
        End Sub

        Protected Overridable Function GetDisplayTextForValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is String Then Return CStr(value)
            Return m_props.GetDisplayText(value)
        End Function

        Protected Sub RaiseEditValueChanged()
            IsModified = True
            OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            m_props.RaiseEditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnEditValueChanged()
        End Sub

        ''' <summary>The text changed other than through EditValue (typing, or Text set by code).</summary>
        Protected Overridable Sub OnUserTextChanged()
            m_editValue = MyBase.Text
            RaiseEditValueChanged()
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            If Not m_settingText Then OnUserTextChanged()
            MyBase.OnTextChanged(e)
        End Sub

        Public Overrides Sub ResetText()
            EditValue = Nothing
            If MyBase.Text <> "" Then MyBase.Text = ""
        End Sub

        Public Function DoValidate() As Boolean
            Dim e As New CancelEventArgs()
            m_props.RaiseValidating(Me, e)
            Return Not e.Cancel
        End Function

        Public Sub Reset()
            ResetText()
        End Sub

        ' ---- properties applied to the box ----
        Protected Overridable Sub ApplyProperties()
            Dim p = m_props
            Dim app = p.Appearance
            If app.Options.UseBackColor AndAlso Not app.BackColor.IsEmpty Then
                Try
                    BackColor = If(app.BackColor.A < 255, SystemColors.Window, app.BackColor)
                Catch ex As ArgumentException
                End Try
                m_backApplied = True
            ElseIf m_backApplied Then
                ResetBackColor()
                m_backApplied = False
            End If
            If app.Options.UseForeColor AndAlso Not app.ForeColor.IsEmpty Then
                ForeColor = app.ForeColor : m_foreApplied = True
            ElseIf m_foreApplied Then
                ResetForeColor() : m_foreApplied = False
            End If
            If app.Options.UseFont AndAlso app.Font IsNot Nothing Then Font = app.Font
            If app.Options.UseTextOptions OrElse app.TextOptions.HAlignment <> HorzAlignment.Default Then
                TextAlign = If(app.TextOptions.HAlignment = HorzAlignment.Center, HorizontalAlignment.Center, If(app.TextOptions.HAlignment = HorzAlignment.Far, HorizontalAlignment.Right, HorizontalAlignment.Left))
            End If
            MyBase.ReadOnly = p.ReadOnly OrElse IsTextReadOnly()
            ' A drop-down whose text cannot be typed still looks like an editable box.
            If IsTextReadOnly() AndAlso Not p.ReadOnly AndAlso Not m_backApplied Then
                BackColor = SystemColors.Window
                m_backApplied = True
            End If
            Select Case p.BorderStyle
                Case BorderStyles.NoBorder : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None
                Case BorderStyles.Style3D : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                Case Else : MyBase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            End Select
            Dim pt = TryCast(p, RepositoryItemTextEdit)
            If pt IsNot Nothing Then
                MyBase.MaxLength = If(pt.MaxLength > 0, pt.MaxLength, 32767)
                MyBase.CharacterCasing = pt.CharacterCasing
                MyBase.UseSystemPasswordChar = pt.UseSystemPasswordChar
                MyBase.PasswordChar = pt.PasswordChar
            End If
            UpdateSideButtons()
            If m_editValue IsNot Nothing AndAlso Not TypeOf m_editValue Is String Then ShowEditValue()
        End Sub

        ''' <summary>True when typing is not allowed (TextEditStyle other than Standard).</summary>
        Protected Overridable Function IsTextReadOnly() As Boolean
            Dim pb = TryCast(m_props, RepositoryItemButtonEdit)
            Return pb IsNot Nothing AndAlso pb.TextEditStyle <> TextEditStyles.Standard
        End Function

        ' ---- side buttons (ButtonEdit and descendants) ----
        Protected Overridable Function GetSideButtons() As List(Of EditorButton)
            Return Nothing
        End Function

        Private Sub UpdateSideButtons()
            Dim wanted = GetSideButtons()
            If m_sideButtons Is Nothing Then m_sideButtons = New List(Of Button)
            For Each b In m_sideButtons
                Controls.Remove(b)
                b.Dispose()
            Next
            m_sideButtons.Clear()
            m_shownButtons = wanted
            If wanted Is Nothing Then Return
            For Each eb In wanted
                Dim b As New Button()
                b.TabStop = False
                b.FlatStyle = FlatStyle.Flat
                b.FlatAppearance.BorderSize = 0
                b.BackColor = SystemColors.Control
                b.Cursor = Cursors.Default
                b.Font = New Font(SystemFonts.DefaultFont.FontFamily, 6.5F)
                b.Padding = Padding.Empty
                b.Margin = Padding.Empty
                b.Text = If(eb.Image Is Nothing, eb.FaceText(), "")
                b.Image = eb.Image
                b.Enabled = eb.Enabled
                b.Width = If(eb.Width > 0, eb.Width, If(eb.Caption <> "", TextRenderer.MeasureText(eb.Caption, b.Font).Width + 8, 17))
                b.Dock = If(eb.IsLeft, DockStyle.Left, DockStyle.Right)
                b.Tag = eb
                AddHandler b.Click, AddressOf SideButton_Click
                m_sideButtons.Add(b)
                Controls.Add(b)
            Next
        End Sub

        Private Sub SideButton_Click(ByVal sender As Object, ByVal e As EventArgs)
            If Not Enabled Then Return
            Focus()
            OnSideButtonClick(DirectCast(DirectCast(sender, Button).Tag, EditorButton))
        End Sub

        Protected Overridable Sub OnSideButtonClick(ByVal button As EditorButton)
        End Sub

        Public ReadOnly Property ShownButtons As IList(Of EditorButton)
            Get
                Return If(m_shownButtons, New List(Of EditorButton))
            End Get
        End Property

        ' ---- keyboard and masks ----
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso Not Multiline Then
                Parent?.SelectNextControl(Me, True, True, True, True)
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
            If e.Handled OrElse MyBase.ReadOnly Then Return
            Dim pt = TryCast(m_props, RepositoryItemTextEdit)
            If pt Is Nothing OrElse pt.Mask.MaskType = MaskType.None OrElse Char.IsControl(e.KeyChar) Then Return
            ' Only the Simple, Numeric and DateTime mask types filter keys here; any other type,
            ' such as a RegEx mask, lets every key through, whereas DevExpress enforces those
            ' masks too.
            Select Case pt.Mask.MaskType
                Case MaskType.Simple
                    ApplySimpleMask(pt.Mask.EditMask, e)
                Case MaskType.Numeric
                    ' A Numeric mask only filters keys while typing, and the EditMask format is
                    ' applied just once, in OnLeave; DevExpress formats numeric input as it is
                    ' typed.
                    If Not (Char.IsDigit(e.KeyChar) OrElse e.KeyChar = ","c OrElse e.KeyChar = "."c OrElse e.KeyChar = "-"c) Then e.Handled = True
                Case MaskType.DateTime, MaskType.DateTimeAdvancingCaret
                    If Not (Char.IsDigit(e.KeyChar) OrElse "/:-. ".IndexOf(e.KeyChar) >= 0) Then e.Handled = True
            End Select
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            Dim pt = TryCast(m_props, RepositoryItemTextEdit)
            If pt IsNot Nothing AndAlso pt.Mask.MaskType = MaskType.Numeric AndAlso pt.Mask.EditMask <> "" AndAlso MyBase.Text <> "" Then
                Dim d As Decimal
                If Decimal.TryParse(MyBase.Text, d) Then
                    Try
                        MyBase.Text = d.ToString(pt.Mask.EditMask)
                    Catch ex As FormatException
                    End Try
                End If
            End If
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>Mask tokens: placeholder characters and literals ('\' escapes; '&lt;', '&gt;', '|' dropped).</summary>
        Private Shared Function ParseSimpleMask(ByVal mask As String) As List(Of KeyValuePair(Of Boolean, Char))
            Dim list As New List(Of KeyValuePair(Of Boolean, Char))
            Dim i As Integer = 0
            While i < mask.Length
                Dim c = mask(i)
                If c = "\"c AndAlso i + 1 < mask.Length Then
                    list.Add(New KeyValuePair(Of Boolean, Char)(True, mask(i + 1)))
                    i += 2
                    Continue While
                End If
                If c = "<"c OrElse c = ">"c OrElse c = "|"c Then
                    i += 1
                    Continue While
                End If
                Dim isPlace As Boolean = "09#L?Aa&C".IndexOf(c) >= 0
                list.Add(New KeyValuePair(Of Boolean, Char)(Not isPlace, c))
                i += 1
            End While
            Return list
        End Function

        Private Shared Function MaskAccepts(ByVal place As Char, ByVal ch As Char) As Boolean
            Select Case place
                Case "0"c : Return Char.IsDigit(ch)
                Case "9"c : Return Char.IsDigit(ch) OrElse ch = " "c
                Case "#"c : Return Char.IsDigit(ch) OrElse ch = " "c OrElse ch = "+"c OrElse ch = "-"c
                Case "L"c, "?"c : Return Char.IsLetter(ch)
                Case "A"c, "a"c : Return Char.IsLetterOrDigit(ch)
                Case Else : Return True
            End Select
        End Function

        Private Sub ApplySimpleMask(ByVal mask As String, ByVal e As KeyPressEventArgs)
            e.Handled = True
            If String.IsNullOrEmpty(mask) Then
                e.Handled = False
                Return
            End If
            Dim tokens = ParseSimpleMask(mask)
            Dim t As String = MyBase.Text
            Dim p As Integer = SelectionStart
            If SelectionLength > 0 Then t = t.Remove(p, SelectionLength)
            t = t.Substring(0, Math.Min(p, t.Length)) & If(p < t.Length, t.Substring(p), "")
            Dim before As String = t.Substring(0, Math.Min(p, t.Length))
            Dim after As String = If(p < t.Length, t.Substring(p), "")
            Dim pos As Integer = before.Length
            While pos < tokens.Count AndAlso tokens(pos).Key
                If tokens(pos).Value = e.KeyChar Then
                    before &= e.KeyChar
                    MyBase.Text = (before & after).Substring(0, Math.Min(tokens.Count, (before & after).Length))
                    SelectionStart = before.Length
                    Return
                End If
                before &= tokens(pos).Value
                pos += 1
            End While
            If pos >= tokens.Count OrElse Not MaskAccepts(tokens(pos).Value, e.KeyChar) Then Return
            before &= e.KeyChar
            pos += 1
            If after.Length > 0 Then after = after.Substring(1)
            While pos < tokens.Count AndAlso tokens(pos).Key AndAlso after = ""
                before &= tokens(pos).Value
                pos += 1
            End While
            Dim full As String = before & after
            If full.Length > tokens.Count Then full = full.Substring(0, tokens.Count)
            MyBase.Text = full
            SelectionStart = Math.Min(before.Length, full.Length)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonEdit
        Inherits TextEdit

        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemButtonEdit)
            End Get
        End Property

        Protected Overrides Function GetSideButtons() As List(Of EditorButton)
            Dim p = TryCast(PropertiesBase, RepositoryItemButtonEdit)
            If p Is Nothing Then Return Nothing
            Return p.ButtonsToShow()
        End Function

        Protected Overrides Sub OnSideButtonClick(ByVal button As EditorButton)
            PerformClick(button)
        End Sub

        ''' <summary>Raises ButtonClick for a button, as a click on it does.</summary>
        Public Overridable Sub PerformClick(ByVal button As EditorButton)
            Dim e As New ButtonPressedEventArgs(button)
            RaiseEvent ButtonPressed(Me, e)
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub
    End Class

    ''' <summary>Editor with a drop-down part shown under the box.</summary>
    Public Class PopupBaseEdit
        Inherits ButtonEdit

        Private m_drop As ToolStripDropDown
        Private m_closedAt As Date = Date.MinValue

        Public Event Popup As EventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event QueryPopUp As CancelEventHandler

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(PropertiesBase, RepositoryItemPopupBase)
            End Get
        End Property

        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return m_drop IsNot Nothing AndAlso m_drop.Visible
            End Get
        End Property

        Protected Overridable Function CreatePopupControl() As Control
            Return Nothing
        End Function

        Public Overridable Sub ShowPopup()
            If IsPopupOpen OrElse Not Enabled OrElse Properties.ReadOnly Then Return
            Dim q As New CancelEventArgs()
            RaiseEvent QueryPopUp(Me, q)
            Properties.RaiseQueryPopUp(Me, q)
            If q.Cancel Then Return
            Dim content = CreatePopupControl()
            If content Is Nothing Then Return
            m_drop = New ToolStripDropDown()
            m_drop.AutoSize = False
            m_drop.Padding = Padding.Empty
            Dim host As New ToolStripControlHost(content)
            host.Margin = Padding.Empty
            host.Padding = Padding.Empty
            host.AutoSize = False
            host.Size = content.Size
            m_drop.Items.Add(host)
            m_drop.Size = New Size(content.Width + 2, content.Height + 2)
            AddHandler m_drop.Closed, Sub(s, e)
                                          m_closedAt = Date.Now
                                          ' The event always carries the current EditValue with
                                          ' AcceptValue set to True, even when the list was closed
                                          ' with Escape, whereas DevExpress reports False for a
                                          ' cancelled close.
                                          Dim ce As New CloseUpEventArgs(EditValue, True)
                                          RaiseEvent CloseUp(Me, ce)
                                          Properties.RaiseCloseUp(Me, ce)
                                      End Sub
            m_drop.Show(Me, New Point(0, Height))
            content.Focus()
            RaiseEvent Popup(Me, EventArgs.Empty)
            Properties.RaisePopup(Me)
        End Sub

        Public Overridable Sub ClosePopup()
            If m_drop IsNot Nothing Then
                m_drop.Close()
                m_drop = Nothing
            End If
        End Sub

        ''' <summary>
        ''' Same as ClosePopup in this stub; DevExpress's CancelPopup closes without accepting the
        ''' popup's value. Here the popups set EditValue only when a row or day is picked, so the
        ''' two calls end the same way.
        ''' </summary>
        Public Sub CancelPopup()
            ClosePopup()
        End Sub

        Protected Overrides Sub OnSideButtonClick(ByVal button As EditorButton)
            If button.Kind = ButtonPredefines.Combo OrElse button.Kind = ButtonPredefines.DropDown Then
                ' A click that closed the list (outside it) must not reopen it at once.
                If (Date.Now - m_closedAt).TotalMilliseconds > 200 Then ShowPopup()
            Else
                MyBase.OnSideButtonClick(button)
            End If
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If (e.KeyCode = Keys.Down AndAlso e.Alt) OrElse e.KeyCode = Keys.F4 Then
                ShowPopup()
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub

        ' Alt+Down is taken for menu keys before KeyDown on some platforms, so it is caught here too.
        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If keyData = (Keys.Alt Or Keys.Down) Then
                ShowPopup()
                Return True
            End If
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If IsTextReadOnly() AndAlso e.Button = MouseButtons.Left AndAlso (Date.Now - m_closedAt).TotalMilliseconds > 200 Then ShowPopup()
        End Sub

        Protected Function PopupWidth() As Integer
            Return Math.Max(Width, 120)
        End Function
    End Class

    ''' <summary>
    ''' Combo box that also accepts free text. SelectedIndex is the index of the item equal to EditValue;
    ''' SelectedIndexChanged is raised whenever that index changes, by the user or by code.
    ''' </summary>
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit

        Private m_lastIndex As Integer = -1

        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler

        Public Sub New()
            AddHandler Properties.Items.Changed, Sub(s, e) m_lastIndex = FindIndex(m_editValue)
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(PropertiesBase, RepositoryItemComboBox)
            End Get
        End Property

        Private Function FindIndex(ByVal value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return -1
            Dim items = Properties.Items
            For i As Integer = 0 To items.Count - 1
                If Object.Equals(items(i), value) Then Return i
            Next
            Dim s As String = value.ToString()
            For i As Integer = 0 To items.Count - 1
                If items(i) IsNot Nothing AndAlso items(i).ToString() = s Then Return i
            Next
            Return -1
        End Function

        Public Property SelectedIndex As Integer
            Get
                Return FindIndex(m_editValue)
            End Get
            Set(value As Integer)
                If value < 0 OrElse value >= Properties.Items.Count Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.Items(value)
                End If
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                Return If(i >= 0, Properties.Items(i), m_editValue)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged()
            MyBase.OnEditValueChanged()
            Dim i = FindIndex(m_editValue)
            If i <> m_lastIndex Then
                m_lastIndex = i
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                RaiseEvent SelectedValueChanged(Me, EventArgs.Empty)
                Properties.RaiseSelectedIndexChanged(Me)
            End If
        End Sub

        Protected Overrides Function CreatePopupControl() As Control
            Dim lb As New ListBox()
            lb.BorderStyle = System.Windows.Forms.BorderStyle.None
            lb.IntegralHeight = False
            lb.Font = Font
            For Each it In Properties.Items
                lb.Items.Add(If(it, ""))
            Next
            Dim rows As Integer = Math.Max(1, Math.Min(Properties.Items.Count, Math.Max(Properties.DropDownRows, 7)))
            lb.ItemHeight = Math.Max(lb.ItemHeight, Font.Height + 2)
            lb.Size = New Size(PopupWidth(), rows * (lb.ItemHeight + 1) + 6)
            lb.SelectedIndex = SelectedIndex
            AddHandler lb.MouseClick, Sub(s, e)
                                          Dim idx = lb.IndexFromPoint(e.Location)
                                          If idx >= 0 Then PickFromList(idx)
                                      End Sub
            AddHandler lb.KeyDown, Sub(s, e)
                                       If e.KeyCode = Keys.Enter AndAlso lb.SelectedIndex >= 0 Then
                                           PickFromList(lb.SelectedIndex)
                                       ElseIf e.KeyCode = Keys.Escape Then
                                           ClosePopup()
                                       End If
                                   End Sub
            Return lb
        End Function

        Private Sub PickFromList(ByVal index As Integer)
            ClosePopup()
            SelectedIndex = index
            Focus()
            SelectAll()
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If Not e.Alt AndAlso (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) AndAlso Not Properties.ReadOnly AndAlso Properties.Items.Count > 0 Then
                Dim i = SelectedIndex + If(e.KeyCode = Keys.Down, 1, -1)
                If i >= 0 AndAlso i < Properties.Items.Count Then SelectedIndex = i
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemImageComboBox()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return DirectCast(PropertiesBase, RepositoryItemImageComboBox)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Nothing is added here, so typed values never enter the item list; DevExpress's MRUEdit adds
    ''' each entered value to its list by itself.
    ''' </summary>
    Public Class MRUEdit
        Inherits ComboBoxEdit
    End Class

    ''' <summary>Date editor: EditValue is a Date (Nothing when empty), shown with Properties.DisplayFormat ("d").</summary>
    Public Class DateEdit
        Inherits PopupBaseEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemDateEdit)
            End Get
        End Property

        Public Property DateTime As Date
            Get
                If TypeOf m_editValue Is Date Then Return CDate(m_editValue)
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If TypeOf value Is String Then
                    Dim d As Date
                    If Date.TryParse(CStr(value), d) Then value = d Else If CStr(value).Trim() = "" Then value = Nothing
                End If
                MyBase.EditValue = value
            End Set
        End Property

        Protected Overrides Function GetDisplayTextForValue(ByVal value As Object) As String
            If TypeOf value Is Date Then Return Properties.GetDisplayText(value)
            Return MyBase.GetDisplayTextForValue(value)
        End Function

        Protected Overrides Sub OnUserTextChanged()
            Dim t As String = MyBase.Text.Trim()
            Dim d As Date
            If t = "" Then
                m_editValue = Nothing
            ElseIf Date.TryParse(t, d) Then
                m_editValue = d
            Else
                Return
            End If
            RaiseEditValueChanged()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            If TypeOf m_editValue Is Date Then ShowEditValue()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Function CreatePopupControl() As Control
            Dim cal As New SimpleCalendar(If(TypeOf m_editValue Is Date, CDate(m_editValue), Date.Today))
            cal.Font = Font
            AddHandler cal.DatePicked, Sub(d As Date)
                                           ClosePopup()
                                           Dim keep As Date = If(TypeOf m_editValue Is Date, CDate(m_editValue), Date.MinValue)
                                           EditValue = d.Date.Add(keep.TimeOfDay)
                                           Focus()
                                       End Sub
            AddHandler cal.KeyDown, Sub(sender, e)
                                        If e.KeyCode = Keys.Escape Then ClosePopup()
                                    End Sub
            Return cal
        End Function
    End Class

    ''' <summary>Month grid shown by DateEdit's drop-down: arrows change the month, a click picks a day.</summary>
    Friend Class SimpleCalendar
        Inherits Control

        Private m_month As Date
        Private m_selected As Date
        Private Const CellW As Integer = 30
        Private Const CellH As Integer = 22
        Private Const HeadH As Integer = 24

        Public Event DatePicked(ByVal d As Date)

        Public Sub New(ByVal selected As Date)
            m_selected = selected.Date
            m_month = New Date(selected.Year, selected.Month, 1)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.Selectable, True)
            Size = New Size(CellW * 7, HeadH + 20 + CellH * 6)
            BackColor = SystemColors.Window
        End Sub

        Private Function FirstCell() As Date
            Return m_month.AddDays(-CInt(m_month.DayOfWeek))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim fmt = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            g.FillRectangle(SystemBrushes.ActiveCaption, 0, 0, Width, HeadH)
            Dim capColor = SystemColors.ActiveCaptionText
            TextRenderer.DrawText(g, "<", Font, New Rectangle(0, 0, 24, HeadH), capColor)
            TextRenderer.DrawText(g, ">", Font, New Rectangle(Width - 24, 0, 24, HeadH), capColor)
            TextRenderer.DrawText(g, fmt.GetMonthName(m_month.Month) & " " & m_month.Year, Font, New Rectangle(24, 0, Width - 48, HeadH), capColor)
            For d As Integer = 0 To 6
                Dim n = fmt.GetAbbreviatedDayName(CType(d, DayOfWeek))
                TextRenderer.DrawText(g, n, Font, New Rectangle(d * CellW, HeadH, CellW, 20), SystemColors.GrayText)
            Next
            Dim first = FirstCell()
            For i As Integer = 0 To 41
                Dim day = first.AddDays(i)
                Dim r As New Rectangle((i Mod 7) * CellW, HeadH + 20 + (i \ 7) * CellH, CellW, CellH)
                Dim fore = If(day.Month = m_month.Month, SystemColors.WindowText, SystemColors.GrayText)
                If day = m_selected Then
                    g.FillRectangle(SystemBrushes.Highlight, r)
                    fore = SystemColors.HighlightText
                End If
                If day = Date.Today Then g.DrawRectangle(Pens.Firebrick, r.X, r.Y, r.Width - 1, r.Height - 1)
                TextRenderer.DrawText(g, day.Day.ToString(), Font, r, fore)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            If e.Y < HeadH Then
                If e.X < 24 Then m_month = m_month.AddMonths(-1)
                If e.X > Width - 24 Then m_month = m_month.AddMonths(1)
                Invalidate()
            ElseIf e.Y >= HeadH + 20 Then
                Dim idx = ((e.Y - HeadH - 20) \ CellH) * 7 + Math.Min(6, e.X \ CellW)
                If idx >= 0 AndAlso idx < 42 Then RaiseEvent DatePicked(FirstCell().AddDays(idx))
            End If
        End Sub

        Protected Overrides Function IsInputKey(keyData As Keys) As Boolean
            Dim k = keyData And Keys.KeyCode
            Return k = Keys.Left OrElse k = Keys.Right OrElse k = Keys.Up OrElse k = Keys.Down OrElse MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Select Case e.KeyCode
                Case Keys.Left : m_selected = m_selected.AddDays(-1)
                Case Keys.Right : m_selected = m_selected.AddDays(1)
                Case Keys.Up : m_selected = m_selected.AddDays(-7)
                Case Keys.Down : m_selected = m_selected.AddDays(7)
                Case Keys.Enter
                    RaiseEvent DatePicked(m_selected)
                    Return
                Case Else
                    Return
            End Select
            m_month = New Date(m_selected.Year, m_selected.Month, 1)
            Invalidate()
        End Sub
    End Class

    ''' <summary>Time editor: EditValue is a Date whose time part is shown (Properties.Mask.EditMask or "T").</summary>
    Public Class TimeEdit
        Inherits ButtonEdit

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemTimeEdit)
            End Get
        End Property

        Public Property Time As Date
            Get
                If TypeOf m_editValue Is Date Then Return CDate(m_editValue)
                Return Date.MinValue
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property

        Protected Overrides Function GetSideButtons() As List(Of EditorButton)
            Return New List(Of EditorButton) From {New EditorButton(ButtonPredefines.SpinDown), New EditorButton(ButtonPredefines.SpinUp)}
        End Function

        Protected Overrides Sub OnSideButtonClick(ByVal button As EditorButton)
            Dim t = If(TypeOf m_editValue Is Date, CDate(m_editValue), Date.Today)
            EditValue = t.AddMinutes(If(button.Kind = ButtonPredefines.SpinUp, 1, -1))
        End Sub

        Protected Overrides Function GetDisplayTextForValue(ByVal value As Object) As String
            If TypeOf value Is Date Then Return Properties.GetDisplayText(value)
            Return MyBase.GetDisplayTextForValue(value)
        End Function

        Protected Overrides Sub OnUserTextChanged()
            Dim d As Date
            If MyBase.Text.Trim() = "" Then
                m_editValue = Nothing
            ElseIf Date.TryParse(MyBase.Text, d) Then
                m_editValue = d
            Else
                Return
            End If
            RaiseEditValueChanged()
        End Sub
    End Class

    ''' <summary>Numeric editor with up/down buttons; Value is a Decimal kept within MinValue..MaxValue.</summary>
    Public Class SpinEdit
        Inherits ButtonEdit

        Public Sub New()
            m_editValue = 0D
            ShowEditValue()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemSpinEdit)
            End Get
        End Property

        Public Property Value As Decimal
            Get
                If m_editValue Is Nothing OrElse IsDBNull(m_editValue) Then Return 0D
                Dim d As Decimal
                If TypeOf m_editValue Is Decimal Then Return CDec(m_editValue)
                If Decimal.TryParse(Convert.ToString(m_editValue), d) Then Return d
                Return 0D
            End Get
            Set(value As Decimal)
                EditValue = Clamp(value)
            End Set
        End Property

        Private Function Clamp(ByVal v As Decimal) As Decimal
            Dim p = Properties
            If p.MaxValue > p.MinValue Then
                If v < p.MinValue Then v = p.MinValue
                If v > p.MaxValue Then v = p.MaxValue
            End If
            If Not p.IsFloatValue Then v = Decimal.Truncate(v)
            Return v
        End Function

        Public Overrides Property EditValue As Object
            Get
                Return MyBase.EditValue
            End Get
            Set(value As Object)
                If value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso Not TypeOf value Is Decimal Then
                    Dim d As Decimal
                    If Decimal.TryParse(Convert.ToString(value), d) Then value = d
                End If
                MyBase.EditValue = value
            End Set
        End Property

        Protected Overrides Function GetDisplayTextForValue(ByVal value As Object) As String
            If TypeOf value Is Decimal AndAlso Properties.DisplayFormat.FormatType = FormatType.None Then
                Return CDec(value).ToString(Globalization.CultureInfo.CurrentCulture)
            End If
            Return MyBase.GetDisplayTextForValue(value)
        End Function

        Protected Overrides Sub OnUserTextChanged()
            Dim d As Decimal
            If MyBase.Text.Trim() = "" Then
                m_editValue = Nothing
            ElseIf Decimal.TryParse(MyBase.Text, d) Then
                m_editValue = d
            Else
                Return
            End If
            RaiseEditValueChanged()
        End Sub

        Protected Overrides Function GetSideButtons() As List(Of EditorButton)
            Return New List(Of EditorButton) From {New EditorButton(ButtonPredefines.SpinDown), New EditorButton(ButtonPredefines.SpinUp)}
        End Function

        Protected Overrides Sub OnSideButtonClick(ByVal button As EditorButton)
            If Properties.ReadOnly Then Return
            Value = Value + If(button.Kind = ButtonPredefines.SpinUp, Properties.Increment, -Properties.Increment)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If (e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down) AndAlso Not Properties.ReadOnly Then
                Value = Value + If(e.KeyCode = Keys.Up, Properties.Increment, -Properties.Increment)
                e.Handled = True
                Return
            End If
            MyBase.OnKeyDown(e)
        End Sub
    End Class

    ''' <summary>
    ''' CreatePopupControl is not overridden, so ShowPopup returns without opening anything and
    ''' there is no calculator; DevExpress's CalcEdit opens a calculator under the box.
    ''' </summary>
    Public Class CalcEdit
        Inherits PopupBaseEdit
        Public Property Value As Decimal
            Get
                Dim d As Decimal
                Decimal.TryParse(Text, d)
                Return d
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
    End Class

    Public Class MemoEdit
        Inherits TextEdit

        Public Sub New()
            Multiline = True
            AcceptsReturn = True
            ApplyProperties()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemMemoEdit)
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim p = TryCast(PropertiesBase, RepositoryItemMemoEdit)
            If p Is Nothing OrElse Not Multiline Then Return
            ScrollBars = p.ScrollBars
            WordWrap = p.WordWrap
            AcceptsTab = p.AcceptsTab
        End Sub
    End Class

    ''' <summary>
    ''' A plain multiline MemoEdit with no popup; DevExpress's MemoExEdit is a one-line box that
    ''' opens a larger memo in a drop-down.
    ''' </summary>
    Public Class MemoExEdit
        Inherits MemoEdit
    End Class

    ''' <summary>
    ''' Look-up editor: EditValue is the ValueMember of the chosen row of Properties.DataSource, the box
    ''' shows its DisplayMember; DBNull when nothing is chosen.
    ''' </summary>
    Public Class LookUpEdit
        Inherits PopupBaseEdit

        Private m_typed As Boolean

        Public Sub New()
            AddHandler Properties.PropertiesChanged, Sub(s, e) RefreshText()
        End Sub

        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit()
        End Function

        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemLookUpEdit)
            End Get
        End Property

        Public Overrides Property EditValue As Object
            Get
                If m_editValue Is Nothing Then Return DBNull.Value
                Return m_editValue
            End Get
            Set(value As Object)
                If value IsNot Nothing AndAlso IsDBNull(value) Then value = Nothing
                MyBase.EditValue = value
            End Set
        End Property

        Private Sub RefreshText()
            If Properties Is Nothing Then Return
            If m_editValue IsNot Nothing Then ShowEditValue()
        End Sub

        Protected Overrides Function GetDisplayTextForValue(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim i = Properties.FindRowIndexByValue(value)
            If i < 0 Then Return ""
            Return Convert.ToString(Properties.GetFieldValue(Properties.GetRows()(i), If(Properties.DisplayMember <> "", Properties.DisplayMember, Properties.ValueMember)))
        End Function

        Protected Overrides Sub OnUserTextChanged()
            m_typed = True
        End Sub

        ''' <summary>Index of the chosen row in the data source (-1 when none).</summary>
        Public Property ItemIndex As Integer
            Get
                Return Properties.FindRowIndexByValue(m_editValue)
            End Get
            Set(value As Integer)
                Dim rows = Properties.GetRows()
                If rows Is Nothing OrElse value < 0 OrElse value >= rows.Count Then
                    EditValue = Nothing
                Else
                    EditValue = Properties.GetFieldValue(rows(value), If(Properties.ValueMember <> "", Properties.ValueMember, Properties.DisplayMember))
                End If
            End Set
        End Property

        Public Function GetColumnValue(ByVal fieldName As String) As Object
            Dim i = ItemIndex
            If i < 0 Then Return Nothing
            Return Properties.GetFieldValue(Properties.GetRows()(i), fieldName)
        End Function

        Public Function GetSelectedDataRow() As Object
            Dim i = ItemIndex
            If i < 0 Then Return Nothing
            Return Properties.GetRows()(i)
        End Function

        ''' <summary>Chooses the first row whose display text starts with what was typed.</summary>
        Private Sub ResolveTyped()
            If Not m_typed Then Return
            m_typed = False
            Dim t As String = MyBase.Text.Trim()
            If t = "" Then
                EditValue = Nothing
                Return
            End If
            Dim rows = Properties.GetRows()
            If rows IsNot Nothing Then
                Dim dm As String = If(Properties.DisplayMember <> "", Properties.DisplayMember, Properties.ValueMember)
                For i As Integer = 0 To rows.Count - 1
                    Dim d = Convert.ToString(Properties.GetFieldValue(rows(i), dm))
                    If d.StartsWith(t, StringComparison.CurrentCultureIgnoreCase) Then
                        ItemIndex = i
                        ShowEditValue()
                        Return
                    End If
                Next
            End If
            ShowEditValue()
        End Sub

        Protected Overrides Sub OnLeave(e As EventArgs)
            ResolveTyped()
            MyBase.OnLeave(e)
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then ResolveTyped()
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Function CreatePopupControl() As Control
            Dim rows = Properties.GetRows()
            Dim lv As New ListView()
            lv.View = View.Details
            lv.FullRowSelect = True
            lv.HideSelection = False
            lv.MultiSelect = False
            lv.GridLines = Properties.ShowLines
            lv.HeaderStyle = If(Properties.ShowHeader, ColumnHeaderStyle.Nonclickable, ColumnHeaderStyle.None)
            Dim fields As New List(Of String)
            If Properties.Columns.Count > 0 Then
                For Each c In Properties.Columns
                    If c.Visible Then
                        fields.Add(c.FieldName)
                        lv.Columns.Add(If(c.Caption <> "", c.Caption, c.FieldName), Math.Max(40, c.Width * 3))
                    End If
                Next
            Else
                Dim dm As String = If(Properties.DisplayMember <> "", Properties.DisplayMember, Properties.ValueMember)
                fields.Add(dm)
                lv.Columns.Add(dm, PopupWidth() - 24)
            End If
            Dim selected As Integer = ItemIndex
            If rows IsNot Nothing Then
                For i As Integer = 0 To rows.Count - 1
                    Dim it As New ListViewItem(Convert.ToString(Properties.GetFieldValue(rows(i), fields(0))))
                    For f As Integer = 1 To fields.Count - 1
                        it.SubItems.Add(Convert.ToString(Properties.GetFieldValue(rows(i), fields(f))))
                    Next
                    it.Tag = i
                    lv.Items.Add(it)
                Next
            End If
            Dim w As Integer = 24
            For Each ch As ColumnHeader In lv.Columns
                w += ch.Width
            Next
            Dim n As Integer = Math.Max(1, Math.Min(lv.Items.Count, Math.Max(Properties.DropDownRows, 7)))
            Dim rowH As Integer = lv.Font.Height + 8
            lv.Size = New Size(Math.Max(PopupWidth(), If(Properties.PopupWidth > 0, Properties.PopupWidth, w)), n * rowH + If(Properties.ShowHeader, rowH + 8, 8))
            If selected >= 0 AndAlso selected < lv.Items.Count Then lv.Items(selected).Selected = True
            AddHandler lv.MouseClick, Sub(s, e)
                                          Dim hit = lv.GetItemAt(e.X, e.Y)
                                          If hit IsNot Nothing Then Pick(CInt(hit.Tag))
                                      End Sub
            AddHandler lv.KeyDown, Sub(s, e)
                                       If e.KeyCode = Keys.Enter AndAlso lv.SelectedItems.Count > 0 Then Pick(CInt(lv.SelectedItems(0).Tag))
                                       If e.KeyCode = Keys.Escape Then ClosePopup()
                                   End Sub
            Return lv
        End Function

        Private Sub Pick(ByVal index As Integer)
            ClosePopup()
            m_typed = False
            ItemIndex = index
            Focus()
        End Sub
    End Class

    ''' <summary>
    ''' Uses LookUpEdit's ListView drop-down; DevExpress's GridLookUpEdit shows a full grid view in
    ''' its popup.
    ''' </summary>
    Public Class GridLookUpEdit
        Inherits LookUpEdit
    End Class

    Public Class HyperLinkEdit
        Inherits ButtonEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemHyperLinkEdit()
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return DirectCast(PropertiesBase, RepositoryItemHyperLinkEdit)
            End Get
        End Property
        ''' <summary>
        ''' Never raised in this stub, and clicking the box opens nothing; DevExpress raises
        ''' OpenLink when the link is activated and then starts the link.
        ''' </summary>
        Public Event OpenLink As EventHandler
        Protected Overrides Function GetSideButtons() As List(Of EditorButton)
            Return Nothing
        End Function
    End Class

    ' ------------------------------------------------------------------ other editors

    ''' <summary>Check box; Properties.Caption is its text, EditValue maps to ValueChecked/ValueUnchecked.</summary>
    Public Class CheckEdit
        Inherits CheckBox
        Implements ISupportInitialize

        Private ReadOnly m_props As New RepositoryItemCheckEdit()

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler

        Public Sub New()
            m_props.OwnerEdit = Me
            m_props.Caption = ""
            AddHandler m_props.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return m_props
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property ToolTip As String = ""
        Public Property EnterMoveNextControl As Boolean

        Private Sub ApplyProperties()
            If MyBase.Text <> m_props.Caption Then MyBase.Text = m_props.Caption
            AutoCheck = Not m_props.ReadOnly
            Dim app = m_props.Appearance
            If app.Options.UseBackColor AndAlso Not app.BackColor.IsEmpty Then BackColor = app.BackColor
            If app.Options.UseForeColor AndAlso Not app.ForeColor.IsEmpty Then ForeColor = app.ForeColor
            If app.Options.UseFont AndAlso app.Font IsNot Nothing Then Font = app.Font
            ThreeState = m_props.AllowGrayed
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
                If m_props IsNot Nothing AndAlso m_props.Caption <> If(value, "") Then m_props.Caption = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If CheckState = CheckState.Indeterminate Then Return m_props.ValueGrayed
                Return If(Checked, m_props.ValueChecked, m_props.ValueUnchecked)
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    If m_props.AllowGrayed Then CheckState = CheckState.Indeterminate Else Checked = False
                Else
                    Checked = m_props.IsChecked(value)
                End If
            End Set
        End Property

        Protected Overrides Sub OnCheckedChanged(e As EventArgs)
            MyBase.OnCheckedChanged(e)
            m_props.RaiseCheckedChanged(Me)
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
            m_props.RaiseEditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            If AutoCheck Then
                Dim ce As New ChangingEventArgs(EditValue, If(Checked, m_props.ValueUnchecked, m_props.ValueChecked))
                RaiseEvent EditValueChanging(Me, ce)
                m_props.RaiseEditValueChanging(Me, ce)
                If ce.Cancel Then
                    AutoCheck = False
                    MyBase.OnClick(e)
                    AutoCheck = True
                    Return
                End If
            End If
            MyBase.OnClick(e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Group of radio buttons built from Properties.Items (Columns per row; 0 = all in one row).</summary>
    Public Class RadioGroup
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly m_props As New RepositoryItemRadioGroup()
        Private ReadOnly m_buttons As New List(Of RadioButton)
        Private m_index As Integer = -1
        Private m_pendingValue As Object
        Private m_hasPendingValue As Boolean
        Private m_syncing As Boolean

        Public Event SelectedIndexChanged As EventHandler
        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler

        Public Sub New()
            m_props.OwnerEdit = Me
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler m_props.PropertiesChanged, Sub(s, e) Rebuild()
            Size = New Size(100, 96)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return m_props
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property EnterMoveNextControl As Boolean

        Public Property SelectedIndex As Integer
            Get
                Return m_index
            End Get
            Set(value As Integer)
                If value < -1 OrElse value >= m_props.Items.Count Then value = -1
                If value = m_index Then Return
                Dim newValue As Object = If(value >= 0, m_props.Items(value).Value, Nothing)
                Dim ce As New ChangingEventArgs(EditValue, newValue)
                RaiseEvent EditValueChanging(Me, ce)
                m_props.RaiseEditValueChanging(Me, ce)
                If ce.Cancel Then
                    SyncButtons()
                    Return
                End If
                m_index = value
                m_hasPendingValue = False
                SyncButtons()
                RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                m_props.RaiseSelectedIndexChanged(Me)
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                m_props.RaiseEditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property EditValue As Object
            Get
                If m_index >= 0 AndAlso m_index < m_props.Items.Count Then Return m_props.Items(m_index).Value
                If m_hasPendingValue Then Return m_pendingValue
                Return Nothing
            End Get
            Set(value As Object)
                Dim i = m_props.Items.GetItemIndexByValue(value)
                If i < 0 AndAlso m_props.Items.Count = 0 Then
                    m_pendingValue = value
                    m_hasPendingValue = True
                    Return
                End If
                SelectedIndex = i
            End Set
        End Property

        Private Sub Rebuild()
            SuspendLayout()
            For Each b In m_buttons
                Controls.Remove(b)
                b.Dispose()
            Next
            m_buttons.Clear()
            For i As Integer = 0 To m_props.Items.Count - 1
                Dim it = m_props.Items(i)
                Dim rb As New RadioButton()
                rb.Text = it.Description
                rb.Enabled = it.Enabled
                rb.AutoCheck = False
                rb.Tag = i
                rb.TabStop = (i = 0)
                AddHandler rb.Click, AddressOf Radio_Click
                m_buttons.Add(rb)
                Controls.Add(rb)
            Next
            If m_hasPendingValue Then
                Dim i = m_props.Items.GetItemIndexByValue(m_pendingValue)
                If i >= 0 Then
                    m_index = i
                    m_hasPendingValue = False
                End If
            End If
            If m_index >= m_props.Items.Count Then m_index = -1
            Dim app = m_props.Appearance
            If app.Options.UseBackColor AndAlso Not app.BackColor.IsEmpty Then
                Try
                    BackColor = app.BackColor
                Catch ex As ArgumentException
                End Try
            End If
            If app.Options.UseFont AndAlso app.Font IsNot Nothing Then Font = app.Font
            If app.Options.UseForeColor AndAlso Not app.ForeColor.IsEmpty Then ForeColor = app.ForeColor
            If m_props.BorderStyle = BorderStyles.NoBorder Then BorderStyle = System.Windows.Forms.BorderStyle.None
            LayoutButtons()
            SyncButtons()
            ResumeLayout()
        End Sub

        Private Sub LayoutButtons()
            Dim n As Integer = m_buttons.Count
            If n = 0 Then Return
            Dim cols As Integer = If(m_props.Columns > 0, Math.Min(m_props.Columns, n), n)
            Dim rows As Integer = CInt(Math.Ceiling(n / cols))
            Dim area = ClientRectangle
            Dim w As Integer = Math.Max(20, (area.Width - 4) \ cols)
            Dim h As Integer = Math.Max(18, (area.Height - 2) \ rows)
            For i As Integer = 0 To n - 1
                Dim r As Integer = i \ cols
                Dim c As Integer = i Mod cols
                m_buttons(i).SetBounds(2 + c * w, 1 + r * h + Math.Max(0, (h - 20) \ 2), w, Math.Min(h, 20))
            Next
        End Sub

        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            LayoutButtons()
        End Sub

        Private Sub SyncButtons()
            m_syncing = True
            For i As Integer = 0 To m_buttons.Count - 1
                m_buttons(i).Checked = (i = m_index)
            Next
            m_syncing = False
        End Sub

        Private Sub Radio_Click(ByVal sender As Object, ByVal e As EventArgs)
            If m_syncing OrElse m_props.ReadOnly Then Return
            SelectedIndex = CInt(DirectCast(sender, RadioButton).Tag)
        End Sub

        Public Overrides Property Text As String
            Get
                If m_index >= 0 AndAlso m_index < m_props.Items.Count Then Return m_props.Items(m_index).Description
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Rebuild()
        End Sub
    End Class

    ''' <summary>Picture box; EditValue is the image (an Image or the bytes of one).</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Private ReadOnly m_props As New RepositoryItemPictureEdit()

        Public Event EditValueChanged As EventHandler

        Public Sub New()
            m_props.OwnerEdit = Me
            BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            AddHandler m_props.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return m_props
            End Get
        End Property

        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property ToolTip As String = ""

        Private Sub ApplyProperties()
            Select Case m_props.SizeMode
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Zoom, PictureSizeMode.Squeeze : SizeMode = PictureBoxSizeMode.Zoom
                Case Else : SizeMode = PictureBoxSizeMode.CenterImage
            End Select
            Dim app = m_props.Appearance
            If app.Options.UseBackColor AndAlso Not app.BackColor.IsEmpty Then BackColor = app.BackColor
            If app.Options.UseImage AndAlso app.Image IsNot Nothing AndAlso Image Is Nothing Then Image = app.Image
            BorderStyle = If(m_props.BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, If(m_props.BorderStyle = BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
        End Sub

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                If value Is Nothing OrElse IsDBNull(value) Then
                    Image = Nothing
                ElseIf TypeOf value Is Image Then
                    Image = DirectCast(value, Image)
                ElseIf TypeOf value Is Byte() Then
                    Try
                        Using ms As New IO.MemoryStream(DirectCast(value, Byte()))
                            Image = New Bitmap(Image.FromStream(ms))
                        End Using
                    Catch ex As ArgumentException
                        Image = Nothing
                    End Try
                End If
                RaiseEvent EditValueChanged(Me, EventArgs.Empty)
                m_props.RaiseEditValueChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Sub LoadImage()
            Using dlg As New OpenFileDialog()
                dlg.Filter = "Imagens|*.bmp;*.jpg;*.jpeg;*.png;*.gif|Todos|*.*"
                If dlg.ShowDialog() = DialogResult.OK Then EditValue = Image.FromFile(dlg.FileName)
            End Using
        End Sub
    End Class

    Public Class ImageEdit
        Inherits PictureEdit
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar
        Implements ISupportInitialize
        Public ReadOnly Property Properties As New RepositoryItemProgressBar()
        Public Property Position As Integer
            Get
                Return Value
            End Get
            Set(value As Integer)
                If value > Maximum Then Maximum = value
                Me.Value = Math.Max(Minimum, value)
            End Set
        End Property
        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Position = CInt(value)
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' Properties.Minimum, Maximum and Step reach the bar only here, so changing them after
            ' initialization has no effect; DevExpress applies them at once.
            Minimum = Properties.Minimum
            Maximum = Properties.Maximum
            [Step] = Properties.Step
        End Sub
    End Class

    Public Class MarqueeProgressBarControl
        Inherits ProgressBar
        Implements ISupportInitialize
        Public Sub New()
            Style = ProgressBarStyle.Marquee
        End Sub
        Public ReadOnly Property Properties As New RepositoryItemMarqueeProgressBar()
        Public Property EditValue As Object
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        ''' <summary>
        ''' Only stored; its colours and font never reach the list, unlike DevExpress, where
        ''' Appearance styles the items.
        ''' </summary>
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SeparatorControl
        Inherits Label
        Public Sub New()
            AutoSize = False
            Height = 2
            BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.DXErrorProvider
    Public Enum ErrorType
        None
        [Default]
        Information
        Warning
        Critical
    End Enum

    Public Class DXErrorProvider
        Inherits ErrorProvider
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
        Public Overloads Sub SetError(ByVal control As Control, ByVal text As String, ByVal type As ErrorType)
            ' The ErrorType is dropped, so every type shows the standard ErrorProvider icon;
            ' DevExpress picks the icon from the type (information, warning or critical).
            MyBase.SetError(control, text)
        End Sub
    End Class
End Namespace
