Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSerie
    Inherits DevExpress.XtraEditors.XtraForm

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSerie))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.grpArtikel = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grpSerie = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.btnSerie_Next = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSerie_Prev = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSerie_Kauf = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpArtikel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PictureEdit1)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(1387, 182, 650, 932)
        Me.LayoutControl1.Root = Me.Root
        Me.LayoutControl1.Size = New System.Drawing.Size(1439, 698)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(110, 2)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Size = New System.Drawing.Size(1012, 496)
        Me.PictureEdit1.StyleController = Me.LayoutControl1
        Me.PictureEdit1.TabIndex = 4
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.grpArtikel, Me.grpSerie})
        Me.Root.Name = "Root"
        Me.Root.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.Root.Size = New System.Drawing.Size(1439, 698)
        Me.Root.TextVisible = False
        '
        'grpArtikel
        '
        Me.grpArtikel.GroupBordersVisible = False
        Me.grpArtikel.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.grpArtikel.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Flow
        Me.grpArtikel.Location = New System.Drawing.Point(0, 0)
        Me.grpArtikel.Name = "grpArtikel"
        Me.grpArtikel.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.grpArtikel.Size = New System.Drawing.Size(1124, 698)
        Me.grpArtikel.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.grpArtikel.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.AppearanceItemCaption.BackColor = System.Drawing.Color.White
        Me.LayoutControlItem1.AppearanceItemCaption.Options.UseBackColor = True
        Me.LayoutControlItem1.Control = Me.PictureEdit1
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(1124, 500)
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(96, 13)
        '
        'grpSerie
        '
        Me.grpSerie.GroupBordersVisible = False
        Me.grpSerie.LayoutMode = DevExpress.XtraLayout.Utils.LayoutMode.Flow
        Me.grpSerie.Location = New System.Drawing.Point(1124, 0)
        Me.grpSerie.Name = "grpSerie"
        Me.grpSerie.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.grpSerie.Size = New System.Drawing.Size(315, 698)
        Me.grpSerie.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.grpSerie.TextVisible = False
        '
        'btnSerie_Next
        '
        Me.btnSerie_Next.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSerie_Next.Appearance.Options.UseBackColor = True
        Me.btnSerie_Next.ImageOptions.Image = CType(resources.GetObject("btnSerie_Next.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSerie_Next.Location = New System.Drawing.Point(40, 1)
        Me.btnSerie_Next.Name = "btnSerie_Next"
        Me.btnSerie_Next.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnSerie_Next.Size = New System.Drawing.Size(35, 35)
        Me.btnSerie_Next.TabIndex = 1
        '
        'btnSerie_Prev
        '
        Me.btnSerie_Prev.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSerie_Prev.Appearance.Options.UseBackColor = True
        Me.btnSerie_Prev.ImageOptions.Image = CType(resources.GetObject("btnSerie_Prev.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSerie_Prev.Location = New System.Drawing.Point(0, 1)
        Me.btnSerie_Prev.Name = "btnSerie_Prev"
        Me.btnSerie_Prev.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnSerie_Prev.Size = New System.Drawing.Size(35, 35)
        Me.btnSerie_Prev.TabIndex = 1
        '
        'btnSerie_Kauf
        '
        Me.btnSerie_Kauf.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSerie_Kauf.Appearance.Options.UseBackColor = True
        Me.btnSerie_Kauf.ImageOptions.Image = CType(resources.GetObject("btnSerie_Kauf.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSerie_Kauf.Location = New System.Drawing.Point(3, 41)
        Me.btnSerie_Kauf.Name = "btnSerie_Kauf"
        Me.btnSerie_Kauf.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnSerie_Kauf.Size = New System.Drawing.Size(35, 35)
        Me.btnSerie_Kauf.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.ImageOptions.Image = My.Resources.Resources.cancel2
        Me.btnClose.Location = New System.Drawing.Point(5, 82)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.PaintStyle = DevExpress.XtraEditors.Controls.PaintStyles.Light
        Me.btnClose.Size = New System.Drawing.Size(35, 35)
        Me.btnClose.TabIndex = 1
        '
        'frmSerie
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1439, 698)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSerie_Prev)
        Me.Controls.Add(Me.btnSerie_Next)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSerie_Kauf)
        Me.Controls.Add(Me.LayoutControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.IconOptions.ShowIcon = False
        Me.Location = New System.Drawing.Point(-2168, -8)
        Me.Name = "frmSerie"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpArtikel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSerie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents grpArtikel As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents grpSerie As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSerie_Next As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSerie_Prev As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSerie_Kauf As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
End Class
End Namespace
