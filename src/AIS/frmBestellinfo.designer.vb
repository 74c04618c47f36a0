Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBestellinfo
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnPDF = New System.Windows.Forms.Button()
        Me.btnAbbrechen = New System.Windows.Forms.Button()
        Me.chkGroessen = New System.Windows.Forms.CheckBox()
        Me.chkPGR = New System.Windows.Forms.CheckBox()
        Me.chkLIT = New System.Windows.Forms.CheckBox()
        Me.grpStatistiken = New System.Windows.Forms.GroupBox()
        Me.grpOptionen = New System.Windows.Forms.GroupBox()
        Me.chkARTPIC = New System.Windows.Forms.CheckBox()
        Me.chkEAN = New System.Windows.Forms.CheckBox()
        Me.chkPreise = New System.Windows.Forms.CheckBox()
        Me.grpBemerkung = New System.Windows.Forms.GroupBox()
        Me.rtbBemerkung = New System.Windows.Forms.RichTextBox()
        Me.chkMAR = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.grpStatistiken.SuspendLayout()
        Me.grpOptionen.SuspendLayout()
        Me.grpBemerkung.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnPDF, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAbbrechen, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(568, 245)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(170, 36)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnPDF
        '
        Me.btnPDF.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnPDF.Location = New System.Drawing.Point(3, 4)
        Me.btnPDF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(78, 28)
        Me.btnPDF.TabIndex = 0
        Me.btnPDF.Text = "OK"
        '
        'btnAbbrechen
        '
        Me.btnAbbrechen.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnAbbrechen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAbbrechen.Location = New System.Drawing.Point(88, 4)
        Me.btnAbbrechen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAbbrechen.Name = "btnAbbrechen"
        Me.btnAbbrechen.Size = New System.Drawing.Size(78, 28)
        Me.btnAbbrechen.TabIndex = 1
        Me.btnAbbrechen.Text = "Abbrechen"
        '
        'chkGroessen
        '
        Me.chkGroessen.AutoSize = True
        Me.chkGroessen.Checked = True
        Me.chkGroessen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGroessen.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGroessen.Location = New System.Drawing.Point(11, 16)
        Me.chkGroessen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkGroessen.Name = "chkGroessen"
        Me.chkGroessen.Size = New System.Drawing.Size(112, 20)
        Me.chkGroessen.TabIndex = 1
        Me.chkGroessen.Text = "Größenspiegel"
        Me.chkGroessen.UseVisualStyleBackColor = True
        '
        'chkPGR
        '
        Me.chkPGR.AutoSize = True
        Me.chkPGR.Checked = True
        Me.chkPGR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPGR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPGR.Location = New System.Drawing.Point(11, 39)
        Me.chkPGR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkPGR.Name = "chkPGR"
        Me.chkPGR.Size = New System.Drawing.Size(111, 20)
        Me.chkPGR.TabIndex = 1
        Me.chkPGR.Text = "Produktgruppe"
        Me.chkPGR.UseVisualStyleBackColor = True
        '
        'chkLIT
        '
        Me.chkLIT.AutoSize = True
        Me.chkLIT.Checked = True
        Me.chkLIT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLIT.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkLIT.Location = New System.Drawing.Point(11, 62)
        Me.chkLIT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkLIT.Name = "chkLIT"
        Me.chkLIT.Size = New System.Drawing.Size(94, 20)
        Me.chkLIT.TabIndex = 1
        Me.chkLIT.Text = "Liefertermin"
        Me.chkLIT.UseVisualStyleBackColor = True
        '
        'grpStatistiken
        '
        Me.grpStatistiken.Controls.Add(Me.chkLIT)
        Me.grpStatistiken.Controls.Add(Me.chkPGR)
        Me.grpStatistiken.Controls.Add(Me.chkMAR)
        Me.grpStatistiken.Controls.Add(Me.chkGroessen)
        Me.grpStatistiken.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpStatistiken.Location = New System.Drawing.Point(191, 4)
        Me.grpStatistiken.Name = "grpStatistiken"
        Me.grpStatistiken.Size = New System.Drawing.Size(255, 91)
        Me.grpStatistiken.TabIndex = 2
        Me.grpStatistiken.TabStop = False
        Me.grpStatistiken.Text = "Statistiken"
        '
        'grpOptionen
        '
        Me.grpOptionen.Controls.Add(Me.chkARTPIC)
        Me.grpOptionen.Controls.Add(Me.chkEAN)
        Me.grpOptionen.Controls.Add(Me.chkPreise)
        Me.grpOptionen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpOptionen.Location = New System.Drawing.Point(6, 4)
        Me.grpOptionen.Name = "grpOptionen"
        Me.grpOptionen.Size = New System.Drawing.Size(164, 91)
        Me.grpOptionen.TabIndex = 2
        Me.grpOptionen.TabStop = False
        Me.grpOptionen.Text = "Optionen"
        '
        'chkARTPIC
        '
        Me.chkARTPIC.AutoSize = True
        Me.chkARTPIC.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkARTPIC.Location = New System.Drawing.Point(11, 64)
        Me.chkARTPIC.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkARTPIC.Name = "chkARTPIC"
        Me.chkARTPIC.Size = New System.Drawing.Size(95, 20)
        Me.chkARTPIC.TabIndex = 1
        Me.chkARTPIC.Text = "Artikelbilder"
        Me.chkARTPIC.UseVisualStyleBackColor = True
        '
        'chkEAN
        '
        Me.chkEAN.AutoSize = True
        Me.chkEAN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEAN.Location = New System.Drawing.Point(11, 39)
        Me.chkEAN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkEAN.Name = "chkEAN"
        Me.chkEAN.Size = New System.Drawing.Size(118, 20)
        Me.chkEAN.TabIndex = 1
        Me.chkEAN.Text = "EAN Artikelliste"
        Me.chkEAN.UseVisualStyleBackColor = True
        '
        'chkPreise
        '
        Me.chkPreise.AutoSize = True
        Me.chkPreise.Checked = True
        Me.chkPreise.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPreise.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPreise.Location = New System.Drawing.Point(11, 16)
        Me.chkPreise.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkPreise.Name = "chkPreise"
        Me.chkPreise.Size = New System.Drawing.Size(64, 20)
        Me.chkPreise.TabIndex = 1
        Me.chkPreise.Text = "Preise"
        Me.chkPreise.UseVisualStyleBackColor = True
        '
        'grpBemerkung
        '
        Me.grpBemerkung.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBemerkung.Controls.Add(Me.rtbBemerkung)
        Me.grpBemerkung.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpBemerkung.Location = New System.Drawing.Point(6, 101)
        Me.grpBemerkung.Name = "grpBemerkung"
        Me.grpBemerkung.Size = New System.Drawing.Size(732, 137)
        Me.grpBemerkung.TabIndex = 2
        Me.grpBemerkung.TabStop = False
        Me.grpBemerkung.Text = "Bemerkung"
        '
        'rtbBemerkung
        '
        Me.rtbBemerkung.AcceptsTab = True
        Me.rtbBemerkung.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbBemerkung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbBemerkung.EnableAutoDragDrop = True
        Me.rtbBemerkung.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbBemerkung.Location = New System.Drawing.Point(3, 16)
        Me.rtbBemerkung.Name = "rtbBemerkung"
        Me.rtbBemerkung.Size = New System.Drawing.Size(726, 118)
        Me.rtbBemerkung.TabIndex = 0
        Me.rtbBemerkung.Text = ""
        '
        'chkMAR
        '
        Me.chkMAR.AutoSize = True
        Me.chkMAR.Checked = True
        Me.chkMAR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMAR.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMAR.Location = New System.Drawing.Point(143, 16)
        Me.chkMAR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.chkMAR.Name = "chkMAR"
        Me.chkMAR.Size = New System.Drawing.Size(70, 20)
        Me.chkMAR.TabIndex = 1
        Me.chkMAR.Text = "Marken"
        Me.chkMAR.UseVisualStyleBackColor = True
        '
        'frmBestellinfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnAbbrechen
        Me.ClientSize = New System.Drawing.Size(744, 288)
        Me.Controls.Add(Me.grpBemerkung)
        Me.Controls.Add(Me.grpOptionen)
        Me.Controls.Add(Me.grpStatistiken)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBestellinfo"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Bestellinfo"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.grpStatistiken.ResumeLayout(False)
        Me.grpStatistiken.PerformLayout()
        Me.grpOptionen.ResumeLayout(False)
        Me.grpOptionen.PerformLayout()
        Me.grpBemerkung.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnPDF As System.Windows.Forms.Button
    Friend WithEvents btnAbbrechen As System.Windows.Forms.Button
    Friend WithEvents chkGroessen As System.Windows.Forms.CheckBox
    Friend WithEvents chkPGR As System.Windows.Forms.CheckBox
    Friend WithEvents chkLIT As System.Windows.Forms.CheckBox
    Friend WithEvents grpStatistiken As System.Windows.Forms.GroupBox
    Friend WithEvents grpOptionen As System.Windows.Forms.GroupBox
    Friend WithEvents chkPreise As System.Windows.Forms.CheckBox
    Friend WithEvents grpBemerkung As System.Windows.Forms.GroupBox
    Friend WithEvents rtbBemerkung As System.Windows.Forms.RichTextBox
    Friend WithEvents chkEAN As System.Windows.Forms.CheckBox
    Friend WithEvents chkARTPIC As System.Windows.Forms.CheckBox
    Friend WithEvents chkMAR As System.Windows.Forms.CheckBox
End Class
End Namespace
