<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDownloaderMetro
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.txtFilesToDownload = New System.Windows.Forms.RichTextBox()
        Me.TmrCount = New System.Windows.Forms.Timer(Me.components)
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.LabelProgress = New System.Windows.Forms.Label()
        Me.lblTotalProgressDetails = New System.Windows.Forms.Label()
        Me.pBarTotalProgress = New System.Windows.Forms.ProgressBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.cbUseProgress = New System.Windows.Forms.CheckBox()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.BtnExit2 = New System.Windows.Forms.Button()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PicIcon = New System.Windows.Forms.PictureBox()
        Me.PicUpdates = New System.Windows.Forms.PictureBox()
        Me.PnlHead.SuspendLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicUpdates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtFilesToDownload
        '
        Me.txtFilesToDownload.Enabled = False
        Me.txtFilesToDownload.Location = New System.Drawing.Point(4, 422)
        Me.txtFilesToDownload.Name = "txtFilesToDownload"
        Me.txtFilesToDownload.ReadOnly = True
        Me.txtFilesToDownload.Size = New System.Drawing.Size(50, 45)
        Me.txtFilesToDownload.TabIndex = 18
        Me.txtFilesToDownload.Text = My.MySettings.Default.str_link_update
        Me.txtFilesToDownload.Visible = False
        '
        'TmrCount
        '
        Me.TmrCount.Enabled = True
        Me.TmrCount.Interval = 1000
        '
        'BtnCancel
        '
        Me.BtnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.FlatAppearance.BorderSize = 0
        Me.BtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancel.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.ForeColor = System.Drawing.Color.Black
        Me.BtnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCancel.Location = New System.Drawing.Point(311, 413)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(110, 50)
        Me.BtnCancel.TabIndex = 23
        Me.BtnCancel.Text = "Annuler"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'LabelProgress
        '
        Me.LabelProgress.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelProgress.Location = New System.Drawing.Point(8, 324)
        Me.LabelProgress.Name = "LabelProgress"
        Me.LabelProgress.Size = New System.Drawing.Size(120, 19)
        Me.LabelProgress.TabIndex = 723
        Me.LabelProgress.Text = "Progression"
        Me.LabelProgress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalProgressDetails
        '
        Me.lblTotalProgressDetails.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalProgressDetails.Location = New System.Drawing.Point(8, 381)
        Me.lblTotalProgressDetails.Name = "lblTotalProgressDetails"
        Me.lblTotalProgressDetails.Size = New System.Drawing.Size(529, 19)
        Me.lblTotalProgressDetails.TabIndex = 724
        Me.lblTotalProgressDetails.Text = "-"
        Me.lblTotalProgressDetails.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pBarTotalProgress
        '
        Me.pBarTotalProgress.Location = New System.Drawing.Point(8, 349)
        Me.pBarTotalProgress.Name = "pBarTotalProgress"
        Me.pBarTotalProgress.Size = New System.Drawing.Size(529, 27)
        Me.pBarTotalProgress.TabIndex = 725
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.Black
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.Location = New System.Drawing.Point(427, 413)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(110, 50)
        Me.BtnExit.TabIndex = 730
        Me.BtnExit.Text = "Quitter"
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'cbUseProgress
        '
        Me.cbUseProgress.AutoSize = True
        Me.cbUseProgress.Checked = True
        Me.cbUseProgress.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbUseProgress.Location = New System.Drawing.Point(92, 439)
        Me.cbUseProgress.Name = "cbUseProgress"
        Me.cbUseProgress.Size = New System.Drawing.Size(161, 17)
        Me.cbUseProgress.TabIndex = 731
        Me.cbUseProgress.Text = "Calculer la progression totale"
        Me.cbUseProgress.UseVisualStyleBackColor = True
        Me.cbUseProgress.Visible = False
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PnlHead.Controls.Add(Me.BtnExit2)
        Me.PnlHead.Controls.Add(Me.LblTitle)
        Me.PnlHead.Controls.Add(Me.PicIcon)
        Me.PnlHead.Location = New System.Drawing.Point(0, 0)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(545, 49)
        Me.PnlHead.TabIndex = 750
        '
        'BtnExit2
        '
        Me.BtnExit2.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.BtnExit2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit2.FlatAppearance.BorderSize = 0
        Me.BtnExit2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit2.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit2.ForeColor = System.Drawing.Color.White
        Me.BtnExit2.Image = My.Resources.Resources.exitmetrowhite32
        Me.BtnExit2.Location = New System.Drawing.Point(501, 4)
        Me.BtnExit2.Name = "BtnExit2"
        Me.BtnExit2.Size = New System.Drawing.Size(40, 40)
        Me.BtnExit2.TabIndex = 690
        Me.BtnExit2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnExit2.UseVisualStyleBackColor = False
        '
        'LblTitle
        '
        Me.LblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.LblTitle.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.Color.White
        Me.LblTitle.Location = New System.Drawing.Point(39, 8)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(169, 32)
        Me.LblTitle.TabIndex = 689
        Me.LblTitle.Text = "Mise à Jour"
        Me.LblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicIcon
        '
        Me.PicIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PicIcon.Image = My.Resources.Resources.updatesmetrowhite32
        Me.PicIcon.Location = New System.Drawing.Point(4, 8)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(32, 32)
        Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIcon.TabIndex = 688
        Me.PicIcon.TabStop = False
        '
        'PicUpdates
        '
        Me.PicUpdates.Dock = System.Windows.Forms.DockStyle.Top
        Me.PicUpdates.Image = My.Resources.Resources.updateslogo
        Me.PicUpdates.Location = New System.Drawing.Point(0, 49)
        Me.PicUpdates.Name = "PicUpdates"
        Me.PicUpdates.Size = New System.Drawing.Size(545, 270)
        Me.PicUpdates.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PicUpdates.TabIndex = 728
        Me.PicUpdates.TabStop = False
        '
        'FrmDownloaderMetro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit2
        Me.ClientSize = New System.Drawing.Size(545, 470)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.cbUseProgress)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.PicUpdates)
        Me.Controls.Add(Me.pBarTotalProgress)
        Me.Controls.Add(Me.lblTotalProgressDetails)
        Me.Controls.Add(Me.LabelProgress)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.txtFilesToDownload)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmDownloaderMetro"
        Me.Padding = New System.Windows.Forms.Padding(0, 49, 0, 0)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = ""
        Me.PnlHead.ResumeLayout(False)
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicUpdates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtFilesToDownload As System.Windows.Forms.RichTextBox
    Friend WithEvents TmrCount As System.Windows.Forms.Timer
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents LabelProgress As System.Windows.Forms.Label
    Friend WithEvents lblTotalProgressDetails As System.Windows.Forms.Label
    Friend WithEvents pBarTotalProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents PicUpdates As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents cbUseProgress As System.Windows.Forms.CheckBox
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents BtnExit2 As System.Windows.Forms.Button
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
End Class
