Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctlOnline
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cbxSAI = New System.Windows.Forms.ComboBox()
        Me.WebControl1 = New EO.WinForm.WebControl()
        Me.WebView1 = New EO.WebBrowser.WebView()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebControl2 = New EO.WinForm.WebControl()
        Me.WebView2 = New EO.WebBrowser.WebView()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebControl3 = New EO.WinForm.WebControl()
        Me.WebView3 = New EO.WebBrowser.WebView()
        Me.WebView4 = New EO.WebBrowser.WebView()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebControl5 = New EO.WinForm.WebControl()
        Me.WebView5 = New EO.WebBrowser.WebView()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.WebControl6 = New EO.WinForm.WebControl()
        Me.WebView6 = New EO.WebBrowser.WebView()
        Me.btnBrowser = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbxSAI
        '
        Me.cbxSAI.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbxSAI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxSAI.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSAI.FormattingEnabled = True
        Me.cbxSAI.Location = New System.Drawing.Point(1111, 2)
        Me.cbxSAI.Name = "cbxSAI"
        Me.cbxSAI.Size = New System.Drawing.Size(168, 24)
        Me.cbxSAI.TabIndex = 56
        '
        'WebControl1
        '
        Me.WebControl1.BackColor = System.Drawing.Color.White
        Me.WebControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebControl1.Location = New System.Drawing.Point(0, 0)
        Me.WebControl1.Name = "WebControl1"
        Me.WebControl1.Size = New System.Drawing.Size(1278, 765)
        Me.WebControl1.TabIndex = 52
        Me.WebControl1.Text = "WebControl1"
        Me.WebControl1.WebView = Me.WebView1
        '
        'WebView1
        '
        Me.WebView1.InputMsgFilter = Nothing
        Me.WebView1.ObjectForScripting = Nothing
        Me.WebView1.Title = Nothing
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1280, 797)
        Me.XtraTabControl1.TabIndex = 57
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage5, Me.XtraTabPage6})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.WebControl1)
        Me.XtraTabPage1.ImageOptions.Image = My.Resources.Resources.btnLogoSM
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1278, 765)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.WebControl2)
        Me.XtraTabPage2.ImageOptions.Image = My.Resources.Resources.btnLogoSF
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1278, 765)
        '
        'WebControl2
        '
        Me.WebControl2.BackColor = System.Drawing.Color.White
        Me.WebControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebControl2.Location = New System.Drawing.Point(0, 0)
        Me.WebControl2.Name = "WebControl2"
        Me.WebControl2.Size = New System.Drawing.Size(1278, 765)
        Me.WebControl2.TabIndex = 0
        Me.WebControl2.Text = "WebControl2"
        Me.WebControl2.WebView = Me.WebView2
        '
        'WebView2
        '
        Me.WebView2.InputMsgFilter = Nothing
        Me.WebView2.ObjectForScripting = Nothing
        Me.WebView2.Title = Nothing
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.WebControl3)
        Me.XtraTabPage3.ImageOptions.Image = My.Resources.Resources.btnLogoOL
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1278, 765)
        '
        'WebControl3
        '
        Me.WebControl3.BackColor = System.Drawing.Color.White
        Me.WebControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebControl3.Location = New System.Drawing.Point(0, 0)
        Me.WebControl3.Name = "WebControl3"
        Me.WebControl3.Size = New System.Drawing.Size(1278, 765)
        Me.WebControl3.TabIndex = 0
        Me.WebControl3.Text = "WebControl3"
        Me.WebControl3.WebView = Me.WebView3
        '
        'WebView3
        '
        Me.WebView3.InputMsgFilter = Nothing
        Me.WebView3.ObjectForScripting = Nothing
        Me.WebView3.Title = Nothing
        '
        'WebView4
        '
        Me.WebView4.InputMsgFilter = Nothing
        Me.WebView4.ObjectForScripting = Nothing
        Me.WebView4.Title = Nothing
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.WebControl5)
        Me.XtraTabPage5.ImageOptions.Image = My.Resources.Resources.btnLogoWB
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1278, 765)
        '
        'WebControl5
        '
        Me.WebControl5.BackColor = System.Drawing.Color.White
        Me.WebControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebControl5.Location = New System.Drawing.Point(0, 0)
        Me.WebControl5.Name = "WebControl5"
        Me.WebControl5.Size = New System.Drawing.Size(1278, 765)
        Me.WebControl5.TabIndex = 0
        Me.WebControl5.Text = "WebControl5"
        Me.WebControl5.WebView = Me.WebView5
        '
        'WebView5
        '
        Me.WebView5.InputMsgFilter = Nothing
        Me.WebView5.ObjectForScripting = Nothing
        Me.WebView5.Title = Nothing
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.WebControl6)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1278, 765)
        Me.XtraTabPage6.Text = "Color Up Your Life"
        '
        'WebControl6
        '
        Me.WebControl6.BackColor = System.Drawing.Color.White
        Me.WebControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebControl6.Location = New System.Drawing.Point(0, 0)
        Me.WebControl6.Name = "WebControl6"
        Me.WebControl6.Size = New System.Drawing.Size(1278, 765)
        Me.WebControl6.TabIndex = 0
        Me.WebControl6.Text = "WebControl6"
        Me.WebControl6.WebView = Me.WebView6
        '
        'WebView6
        '
        Me.WebView6.InputMsgFilter = Nothing
        Me.WebView6.ObjectForScripting = Nothing
        Me.WebView6.Title = Nothing
        '
        'btnBrowser
        '
        Me.btnBrowser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBrowser.Appearance.Font = New System.Drawing.Font("Arial", 9.75!)
        Me.btnBrowser.Appearance.Options.UseFont = True
        Me.btnBrowser.Location = New System.Drawing.Point(947, 3)
        Me.btnBrowser.Name = "btnBrowser"
        Me.btnBrowser.Size = New System.Drawing.Size(124, 24)
        Me.btnBrowser.TabIndex = 6
        Me.btnBrowser.Text = "Browser"
        '
        'ctlOnline
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.Controls.Add(Me.btnBrowser)
        Me.Controls.Add(Me.cbxSAI)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "ctlOnline"
        Me.Size = New System.Drawing.Size(1280, 800)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cbxSAI As System.Windows.Forms.ComboBox
    Friend WithEvents WebControl1 As EO.WinForm.WebControl
    Friend WithEvents WebView1 As EO.WebBrowser.WebView
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents WebControl2 As EO.WinForm.WebControl
    Friend WithEvents WebView2 As EO.WebBrowser.WebView
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents WebControl3 As EO.WinForm.WebControl
    Friend WithEvents WebView3 As EO.WebBrowser.WebView
    Friend WithEvents WebView4 As EO.WebBrowser.WebView
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents WebControl5 As EO.WinForm.WebControl
    Friend WithEvents WebView5 As EO.WebBrowser.WebView
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents WebControl6 As EO.WinForm.WebControl
    Friend WithEvents WebView6 As EO.WebBrowser.WebView
    Friend WithEvents btnBrowser As DevExpress.XtraEditors.SimpleButton

End Class
End Namespace
