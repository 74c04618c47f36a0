Namespace AIS
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWartung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWartung))
        Me.lnkBackupOpen = New System.Windows.Forms.LinkLabel()
        Me.txtStatus = New System.Windows.Forms.Label()
        Me.lnkWindowsUpdate = New System.Windows.Forms.LinkLabel()
        Me.lnkSQLServerManagement = New System.Windows.Forms.LinkLabel()
        Me.lnkCreateBackup = New System.Windows.Forms.LinkLabel()
        Me.lnkDownloadSSMS = New System.Windows.Forms.LinkLabel()
        Me.lnkQueryExpress = New System.Windows.Forms.LinkLabel()
        Me.lnkAISneu = New System.Windows.Forms.LinkLabel()
        Me.lnkSendFTP = New System.Windows.Forms.LinkLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.lnkUnzip = New System.Windows.Forms.LinkLabel()
        Me.lnkAISDownload = New System.Windows.Forms.LinkLabel()
        Me.lnkDownloadSQL2016 = New System.Windows.Forms.LinkLabel()
        Me.txtInstanceName = New System.Windows.Forms.TextBox()
        Me.RealTimeSource1 = New DevExpress.Data.RealTimeSource()
        Me.lblAttach = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lnkBackupOpen
        '
        Me.lnkBackupOpen.AutoSize = True
        Me.lnkBackupOpen.Location = New System.Drawing.Point(9, 91)
        Me.lnkBackupOpen.Name = "lnkBackupOpen"
        Me.lnkBackupOpen.Size = New System.Drawing.Size(120, 16)
        Me.lnkBackupOpen.TabIndex = 25
        Me.lnkBackupOpen.TabStop = True
        Me.lnkBackupOpen.Tag = ""
        Me.lnkBackupOpen.Text = "Backup Pfad öffnen"
        '
        'txtStatus
        '
        Me.txtStatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtStatus.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStatus.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtStatus.Location = New System.Drawing.Point(238, 7)
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.Size = New System.Drawing.Size(325, 434)
        Me.txtStatus.TabIndex = 26
        '
        'lnkWindowsUpdate
        '
        Me.lnkWindowsUpdate.AutoSize = True
        Me.lnkWindowsUpdate.Location = New System.Drawing.Point(9, 171)
        Me.lnkWindowsUpdate.Name = "lnkWindowsUpdate"
        Me.lnkWindowsUpdate.Size = New System.Drawing.Size(106, 16)
        Me.lnkWindowsUpdate.TabIndex = 25
        Me.lnkWindowsUpdate.TabStop = True
        Me.lnkWindowsUpdate.Tag = ""
        Me.lnkWindowsUpdate.Text = "Windows Update"
        '
        'lnkSQLServerManagement
        '
        Me.lnkSQLServerManagement.AutoSize = True
        Me.lnkSQLServerManagement.Location = New System.Drawing.Point(9, 235)
        Me.lnkSQLServerManagement.Name = "lnkSQLServerManagement"
        Me.lnkSQLServerManagement.Size = New System.Drawing.Size(153, 16)
        Me.lnkSQLServerManagement.TabIndex = 27
        Me.lnkSQLServerManagement.TabStop = True
        Me.lnkSQLServerManagement.Tag = ""
        Me.lnkSQLServerManagement.Text = "SQL Server Management"
        '
        'lnkCreateBackup
        '
        Me.lnkCreateBackup.AutoSize = True
        Me.lnkCreateBackup.Location = New System.Drawing.Point(9, 154)
        Me.lnkCreateBackup.Name = "lnkCreateBackup"
        Me.lnkCreateBackup.Size = New System.Drawing.Size(127, 16)
        Me.lnkCreateBackup.TabIndex = 25
        Me.lnkCreateBackup.TabStop = True
        Me.lnkCreateBackup.Tag = ""
        Me.lnkCreateBackup.Text = "DB Backup erstellen"
        '
        'lnkDownloadSSMS
        '
        Me.lnkDownloadSSMS.AutoSize = True
        Me.lnkDownloadSSMS.Location = New System.Drawing.Point(9, 218)
        Me.lnkDownloadSSMS.Name = "lnkDownloadSSMS"
        Me.lnkDownloadSSMS.Size = New System.Drawing.Size(232, 16)
        Me.lnkDownloadSSMS.TabIndex = 27
        Me.lnkDownloadSSMS.TabStop = True
        Me.lnkDownloadSSMS.Tag = ""
        Me.lnkDownloadSSMS.Text = "Download SQL Management Studio 17"
        '
        'lnkQueryExpress
        '
        Me.lnkQueryExpress.AutoSize = True
        Me.lnkQueryExpress.Location = New System.Drawing.Point(9, 295)
        Me.lnkQueryExpress.Name = "lnkQueryExpress"
        Me.lnkQueryExpress.Size = New System.Drawing.Size(139, 16)
        Me.lnkQueryExpress.TabIndex = 27
        Me.lnkQueryExpress.TabStop = True
        Me.lnkQueryExpress.Tag = ""
        Me.lnkQueryExpress.Text = "Query Express starten"
        '
        'lnkAISneu
        '
        Me.lnkAISneu.AutoSize = True
        Me.lnkAISneu.Location = New System.Drawing.Point(9, 26)
        Me.lnkAISneu.Name = "lnkAISneu"
        Me.lnkAISneu.Size = New System.Drawing.Size(181, 16)
        Me.lnkAISneu.TabIndex = 25
        Me.lnkAISneu.TabStop = True
        Me.lnkAISneu.Tag = ""
        Me.lnkAISneu.Text = "Erstellen neue AIS-Umgebung"
        '
        'lnkSendFTP
        '
        Me.lnkSendFTP.AutoSize = True
        Me.lnkSendFTP.Location = New System.Drawing.Point(9, 59)
        Me.lnkSendFTP.Name = "lnkSendFTP"
        Me.lnkSendFTP.Size = New System.Drawing.Size(170, 16)
        Me.lnkSendFTP.TabIndex = 25
        Me.lnkSendFTP.TabStop = True
        Me.lnkSendFTP.Tag = ""
        Me.lnkSendFTP.Text = "DB Backup per FTP senden"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'lnkUnzip
        '
        Me.lnkUnzip.AutoSize = True
        Me.lnkUnzip.Location = New System.Drawing.Point(9, 75)
        Me.lnkUnzip.Name = "lnkUnzip"
        Me.lnkUnzip.Size = New System.Drawing.Size(171, 16)
        Me.lnkUnzip.TabIndex = 25
        Me.lnkUnzip.TabStop = True
        Me.lnkUnzip.Tag = ""
        Me.lnkUnzip.Text = "Backup Zip Datei entpacken"
        '
        'lnkAISDownload
        '
        Me.lnkAISDownload.AutoSize = True
        Me.lnkAISDownload.Location = New System.Drawing.Point(9, 7)
        Me.lnkAISDownload.Name = "lnkAISDownload"
        Me.lnkAISDownload.Size = New System.Drawing.Size(154, 16)
        Me.lnkAISDownload.TabIndex = 25
        Me.lnkAISDownload.TabStop = True
        Me.lnkAISDownload.Tag = ""
        Me.lnkAISDownload.Text = "Download AIS-Umgebung"
        '
        'lnkDownloadSQL2016
        '
        Me.lnkDownloadSQL2016.AutoSize = True
        Me.lnkDownloadSQL2016.Location = New System.Drawing.Point(9, 188)
        Me.lnkDownloadSQL2016.Name = "lnkDownloadSQL2016"
        Me.lnkDownloadSQL2016.Size = New System.Drawing.Size(179, 16)
        Me.lnkDownloadSQL2016.TabIndex = 27
        Me.lnkDownloadSQL2016.TabStop = True
        Me.lnkDownloadSQL2016.Tag = ""
        Me.lnkDownloadSQL2016.Text = "Download SQL 2016 LocalDB"
        '
        'txtInstanceName
        '
        Me.txtInstanceName.Location = New System.Drawing.Point(12, 249)
        Me.txtInstanceName.Name = "txtInstanceName"
        Me.txtInstanceName.Size = New System.Drawing.Size(140, 22)
        Me.txtInstanceName.TabIndex = 28
        Me.txtInstanceName.Text = "(localdb)\mssqllocaldb"
        '
        'RealTimeSource1
        '
        Me.RealTimeSource1.DisplayableProperties = Nothing
        '
        'lblAttach
        '
        Me.lblAttach.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAttach.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttach.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblAttach.Location = New System.Drawing.Point(4, 325)
        Me.lblAttach.Name = "lblAttach"
        Me.lblAttach.Size = New System.Drawing.Size(237, 116)
        Me.lblAttach.TabIndex = 29
        Me.lblAttach.Text = resources.GetString("lblAttach.Text")
        '
        'frmWartung
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(566, 440)
        Me.Controls.Add(Me.lblAttach)
        Me.Controls.Add(Me.txtInstanceName)
        Me.Controls.Add(Me.lnkDownloadSQL2016)
        Me.Controls.Add(Me.lnkQueryExpress)
        Me.Controls.Add(Me.lnkDownloadSSMS)
        Me.Controls.Add(Me.lnkSQLServerManagement)
        Me.Controls.Add(Me.txtStatus)
        Me.Controls.Add(Me.lnkUnzip)
        Me.Controls.Add(Me.lnkSendFTP)
        Me.Controls.Add(Me.lnkWindowsUpdate)
        Me.Controls.Add(Me.lnkAISDownload)
        Me.Controls.Add(Me.lnkAISneu)
        Me.Controls.Add(Me.lnkCreateBackup)
        Me.Controls.Add(Me.lnkBackupOpen)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmWartung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wartung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lnkBackupOpen As System.Windows.Forms.LinkLabel
    Friend WithEvents txtStatus As Label
    Friend WithEvents lnkWindowsUpdate As LinkLabel
    Friend WithEvents lnkSQLServerManagement As LinkLabel
    Friend WithEvents lnkCreateBackup As LinkLabel
    Friend WithEvents lnkDownloadSSMS As LinkLabel
    Friend WithEvents lnkQueryExpress As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkAISneu As LinkLabel
    Friend WithEvents lnkSendFTP As LinkLabel
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents lnkUnzip As LinkLabel
    Friend WithEvents lnkAISDownload As LinkLabel
    Friend WithEvents lnkDownloadSQL2016 As LinkLabel
    Friend WithEvents txtInstanceName As TextBox
    Friend WithEvents RealTimeSource1 As DevExpress.Data.RealTimeSource
    Friend WithEvents lblAttach As Label
End Class
End Namespace
