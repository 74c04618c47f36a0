' Stand-in for the DevExpress.XtraEditors controls the program uses (XtraForm, XtraMessageBox, SimpleButton,
' LabelControl, PictureEdit, ProgressBarControl, SplitContainerControl), written from the callers in src/.
' Each one is the plain WinForms control underneath; appearance settings are kept and, where WinForms has
' the same setting, applied when the control is created.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' Imitates DevExpress editor controls with plain WinForms controls: each class copies the used
    ''' appearance settings onto its control when the control is created or the form loads, and
    ''' several settings, such as border styles and style controllers, are only stored.
    ''' </summary>
    Public Enum FormBorderEffect
        [Default] = 0
        None = 1
        Shadow = 2
        Glow = 3
    End Enum

    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        MiddleCenter = 4
        MiddleLeft = 5
        MiddleRight = 6
        BottomCenter = 7
        BottomLeft = 8
        BottomRight = 9
    End Enum

    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum

    ''' <summary>Copies the used appearance settings onto a WinForms control.</summary>
    Friend Module AppearanceApplier
        Sub Apply(ctl As Control, appearance As AppearanceObject)
            If appearance.Options.UseBackColor AndAlso Not appearance.BackColor.IsEmpty Then ctl.BackColor = appearance.BackColor
            If appearance.Options.UseForeColor AndAlso Not appearance.ForeColor.IsEmpty Then ctl.ForeColor = appearance.ForeColor
            If appearance.Options.UseFont Then ctl.Font = appearance.Font
        End Sub

        Function ContentAlignment(appearance As AppearanceObject) As System.Drawing.ContentAlignment
            ' Only the horizontal alignment is read, so a label's text is always vertically
            ' centred, whereas DevExpress also honours the vertical text alignment.
            Select Case appearance.TextOptions.HAlignment
                Case HorzAlignment.Center
                    Return System.Drawing.ContentAlignment.MiddleCenter
                Case HorzAlignment.Far
                    Return System.Drawing.ContentAlignment.MiddleRight
                Case Else
                    Return System.Drawing.ContentAlignment.MiddleLeft
            End Select
        End Function
    End Module

    Public Class FormIconOptions
        Public Property ShowIcon As Boolean = True
    End Class

    ''' <summary>A Form with an appearance object.</summary>
    Public Class XtraForm
        Inherits Form

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property IconOptions As New FormIconOptions
        ''' <summary>
        ''' Stored only: DevExpress draws the chosen shadow or glow around the form, but this stub
        ''' draws nothing.
        ''' </summary>
        Public Property FormBorderEffect As FormBorderEffect

        Protected Overrides Sub OnLoad(e As EventArgs)
            AppearanceApplier.Apply(Me, Appearance)
            If Not IconOptions.ShowIcon Then ShowIcon = False
            MyBase.OnLoad(e)
        End Sub
    End Class

    Public NotInheritable Class XtraMessageBox
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Shows a plain WinForms message box rather than a skinned DevExpress dialog.
        ''' </summary>
        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
    End Class

    Public Class SimpleButtonImageOptions
        Inherits ImageOptionsBase

        Public Property Location As ImageLocation
        Public Property SvgImage As Svg.SvgImage
        Public Property SvgImageSize As Size
    End Class

    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
        Public Property PaintStyle As PaintStyles
        Public Property ButtonStyle As BorderStyles

        Protected Overrides Sub OnCreateControl()
            AppearanceApplier.Apply(Me, Appearance)
            If ImageOptions.Image IsNot Nothing Then
                Image = ImageOptions.Image
                ' Only MiddleCenter is kept, and every other ImageLocation puts the image at the
                ' left, whereas DevExpress can also place it above, below or right of the text.
                ' ImageOptions.SvgImage is never drawn here.
                If ImageOptions.Location = ImageLocation.MiddleCenter Then ImageAlign = System.Drawing.ContentAlignment.MiddleCenter Else ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
                If Not String.IsNullOrEmpty(Text) Then TextImageRelation = TextImageRelation.ImageBeforeText
            End If
            MyBase.OnCreateControl()
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property AllowGlyphSkinning As DefaultBoolean = DefaultBoolean.Default
        ''' <summary>
        ''' Ignored here. In DevExpress, Horizontal or Vertical makes the label grow with its text.
        ''' </summary>
        Public Shadows Property AutoSizeMode As LabelAutoSizeMode
        Public Shadows Property BorderStyle As BorderStyles
        Public Property StyleController As Object

        Protected Overrides Sub OnCreateControl()
            AppearanceApplier.Apply(Me, Appearance)
            If Appearance.Options.UseTextOptions Then TextAlign = AppearanceApplier.ContentAlignment(Appearance)
            MyBase.OnCreateControl()
        End Sub

        ''' <summary>
        ''' Draws the text itself, cut at the label's edges: Mono's Label draws no line that does not fit
        ''' whole, so a label lower than its font's line would stay blank.
        ''' </summary>
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            If String.IsNullOrEmpty(Text) Then Return
            Dim flags = TextFormatFlags.WordBreak Or If(UseMnemonic, TextFormatFlags.Default, TextFormatFlags.NoPrefix)
            Dim align = TextAlign.ToString()
            flags = flags Or If(align.StartsWith("Top"), TextFormatFlags.Top, If(align.StartsWith("Bottom"), TextFormatFlags.Bottom, TextFormatFlags.VerticalCenter))
            If align.EndsWith("Center") Then flags = flags Or TextFormatFlags.HorizontalCenter
            If align.EndsWith("Right") Then flags = flags Or TextFormatFlags.Right
            ' A box lower than one line becomes one line high around its middle; the paint area cuts it.
            Dim bounds As New Rectangle(Padding.Left, Padding.Top, ClientSize.Width - Padding.Horizontal, ClientSize.Height - Padding.Vertical)
            Dim lineHeight = TextRenderer.MeasureText(e.Graphics, "Ag", Font).Height
            If bounds.Height < lineHeight Then bounds = New Rectangle(bounds.X, bounds.Y + (bounds.Height - lineHeight) \ 2, bounds.Width, lineHeight)
            TextRenderer.DrawText(e.Graphics, Text, Font, bounds, If(Enabled, ForeColor, SystemColors.GrayText), flags)
        End Sub
    End Class

    ''' <summary>An image box; Properties.SizeMode decides how the image is fitted.</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public ReadOnly Property Properties As New RepositoryItemPictureEdit
        Public Shadows Property BorderStyle As BorderStyles
        Public Property StyleController As Object

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
            ' Clip, Stretch and Zoom are mapped, while StretchHorizontal, StretchVertical and
            ' Squeeze fall back to Zoom. Until Properties.SizeMode is set, the image is zoomed
            ' even though Properties.SizeMode reads Clip.
            AddHandler Properties.SizeModeChanged, Sub() SizeMode = If(Properties.SizeMode = PictureSizeMode.Clip, PictureBoxSizeMode.Normal,
                If(Properties.SizeMode = PictureSizeMode.Stretch, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.Zoom))
        End Sub
    End Class

    Public Class ProgressBarControl
        Inherits ProgressBar

        Public ReadOnly Property Properties As New RepositoryItemProgressBar

        ''' <summary>The position, shown within 0..Properties.Maximum.</summary>
        Public Property EditValue As Integer
            Get
                Return Value
            End Get
            Set(v As Integer)
                ' Unlike DevExpress, where EditValue is an Object, here it is an Integer clamped
                ' to Minimum..Properties.Maximum, with a Maximum of 0 or less taken as 1. For
                ' example, 150 with Maximum 100 shows 100.
                Maximum = Math.Max(Properties.Maximum, 1)
                Value = Math.Max(Minimum, Math.Min(v, Maximum))
            End Set
        End Property

        Protected Overrides Sub OnCreateControl()
            If Properties.Appearance.Options.UseFont Then Font = Properties.Appearance.Font
            MyBase.OnCreateControl()
        End Sub
    End Class

    ''' <summary>One side of a SplitContainerControl.</summary>
    Public Class SplitGroupPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Two panels and a movable splitter; SplitterPosition is the size of Panel1.</summary>
    Public Class SplitContainerControl
        Inherits ContainerControl
        Implements ISupportInitialize

        Private ReadOnly _splitter As New Splitter
        Private _horizontal As Boolean = True

        Public ReadOnly Property Panel1 As New SplitGroupPanel
        Public ReadOnly Property Panel2 As New SplitGroupPanel

        Public Sub New()
            Panel2.Dock = DockStyle.Fill
            _splitter.MinSize = 0
            Controls.Add(Panel2)
            Controls.Add(_splitter)
            Controls.Add(Panel1)
            Panel1.Width = 100
            Panel1.Height = 100
            ApplyOrientation()
        End Sub

        ''' <summary>True: panels side by side; False: Panel1 above Panel2.</summary>
        Public Property Horizontal As Boolean
            Get
                Return _horizontal
            End Get
            Set(value As Boolean)
                _horizontal = value
                ApplyOrientation()
            End Set
        End Property

        Public Property SplitterPosition As Integer
            Get
                Return If(_horizontal, Panel1.Width, Panel1.Height)
            End Get
            Set(value As Integer)
                If _horizontal Then Panel1.Width = value Else Panel1.Height = value
            End Set
        End Property

        Private Sub ApplyOrientation()
            Dim pos As Integer = If(_horizontal, Panel1.Height, Panel1.Width)
            Panel1.Dock = If(_horizontal, DockStyle.Left, DockStyle.Top)
            _splitter.Dock = Panel1.Dock
            If _horizontal Then Panel1.Width = pos Else Panel1.Height = pos
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum

    Public Enum ButtonPredefines
        Glyph = 0
        Close = 1
        Right = 2
        Left = 3
        Up = 4
        Down = 5
        Ellipsis = 6
        Combo = 7
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto = 0
        Always = 1
        Never = 2
    End Enum

    Public Enum PaintStyles
        [Default] = 0
        Light = 1
    End Enum

    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum

    Public Class EditorButtonImageOptions
        Inherits ImageOptionsBase

        Public Property SvgImage As Svg.SvgImage
        Public Property SvgImageSize As Size
    End Class

    ''' <summary>A button of a button editor.</summary>
    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean, isLeft As Boolean,
                       imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut,
                       appearance As AppearanceObject, appearanceHovered As AppearanceObject, appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject,
                       toolTip As String, tag As Object, superTip As SuperToolTip, toolTipAnchor As ToolTipAnchor)
            ' Only kind and imageOptions are kept. Caption, width, enabled, visible, shortcut,
            ' appearances and tool tips are dropped, whereas DevExpress keeps each of them on the
            ' button.
            Me.Kind = kind
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
        Public ReadOnly Property ImageOptions As New EditorButtonImageOptions
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)

        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons
                Add(b)
            Next
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs

        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub

        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class OpenLinkEventArgs
        Inherits EventArgs

        Public Sub New(editValue As Object)
            Me.EditValue = editValue
        End Sub

        Public Property EditValue As Object
        Public Property Handled As Boolean
    End Class

    Public Delegate Sub OpenLinkEventHandler(sender As Object, e As OpenLinkEventArgs)

    ''' <summary>The value an editor is about to commit.</summary>
    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs

        Public Sub New(value As Object)
            Me.Value = value
        End Sub

        Public Property Value As Object
    End Class

    Public Delegate Sub BaseContainerValidateEditorEventHandler(sender As Object, e As BaseContainerValidateEditorEventArgs)

End Namespace
