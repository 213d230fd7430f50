<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAdmin
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PicIcon = New System.Windows.Forms.PictureBox()
        Me.BtnShortcut = New System.Windows.Forms.Button()
        Me.BtnRepair = New System.Windows.Forms.Button()
        Me.BtnParamDownload = New System.Windows.Forms.Button()
        Me.PnlHead.SuspendLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PnlHead.Controls.Add(Me.BtnExit)
        Me.PnlHead.Controls.Add(Me.LblTitle)
        Me.PnlHead.Controls.Add(Me.PicIcon)
        Me.PnlHead.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(400, 49)
        '
        'BtnExit
        '
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Image = My.Resources.Resources.exitmetrowhite32
        Me.BtnExit.Location = New System.Drawing.Point(356, 4)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(40, 40)
        '
        'LblTitle
        '
        Me.LblTitle.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.Color.White
        Me.LblTitle.Location = New System.Drawing.Point(39, 8)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(310, 32)
        Me.LblTitle.Text = "Administration"
        Me.LblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicIcon
        '
        Me.PicIcon.Image = My.Resources.Resources.administrationmetrowhite32
        Me.PicIcon.Location = New System.Drawing.Point(4, 8)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(32, 32)
        Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIcon.TabStop = False
        '
        'BtnShortcut
        '
        Me.BtnShortcut.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnShortcut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnShortcut.Location = New System.Drawing.Point(20, 64)
        Me.BtnShortcut.Size = New System.Drawing.Size(360, 44)
        Me.BtnShortcut.Text = "Raccourci bureau"
        Me.BtnShortcut.Image = My.Resources.Resources.copymetroblack20
        Me.BtnShortcut.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnShortcut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnShortcut.Name = "BtnShortcut"
        Me.BtnShortcut.TabIndex = 0
        '
        'BtnRepair
        '
        Me.BtnRepair.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnRepair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRepair.Location = New System.Drawing.Point(20, 118)
        Me.BtnRepair.Size = New System.Drawing.Size(360, 44)
        Me.BtnRepair.Text = "Réparer la base de données"
        Me.BtnRepair.Image = My.Resources.Resources.administrationmetroblack20
        Me.BtnRepair.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnRepair.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnRepair.Name = "BtnRepair"
        Me.BtnRepair.TabIndex = 1
        '
        'BtnParamDownload
        '
        Me.BtnParamDownload.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnParamDownload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnParamDownload.Location = New System.Drawing.Point(20, 172)
        Me.BtnParamDownload.Size = New System.Drawing.Size(360, 44)
        Me.BtnParamDownload.Text = "Paramétres de téléchargement"
        Me.BtnParamDownload.Image = My.Resources.Resources.importmetroblack32
        Me.BtnParamDownload.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnParamDownload.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnParamDownload.Name = "BtnParamDownload"
        Me.BtnParamDownload.TabIndex = 2
        '
        'FrmAdmin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(400, 230)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnParamDownload)
        Me.Controls.Add(Me.BtnRepair)
        Me.Controls.Add(Me.BtnShortcut)
        Me.Controls.Add(Me.PnlHead)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmAdmin"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.PnlHead.ResumeLayout(False)
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
    Friend WithEvents BtnShortcut As System.Windows.Forms.Button
    Friend WithEvents BtnRepair As System.Windows.Forms.Button
    Friend WithEvents BtnParamDownload As System.Windows.Forms.Button
End Class
