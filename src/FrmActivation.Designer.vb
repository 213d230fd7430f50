<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmActivation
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
        Me.TextInfos = New System.Windows.Forms.TextBox()
        Me.MetroLabel2 = New System.Windows.Forms.Label()
        Me.TxtCodeAct = New System.Windows.Forms.TextBox()
        Me.Rank3 = New System.Windows.Forms.PictureBox()
        Me.Rank2 = New System.Windows.Forms.PictureBox()
        Me.Rank1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TxtTitle = New System.Windows.Forms.Label()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.BtnMinimaze = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PicIcon = New System.Windows.Forms.PictureBox()
        Me.CmdExit = New System.Windows.Forms.Button()
        Me.CmdOK = New System.Windows.Forms.Button()
        CType(Me.Rank3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rank2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rank1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlHead.SuspendLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextInfos
        '
        Me.TextInfos.BackColor = System.Drawing.Color.White
        Me.TextInfos.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextInfos.Location = New System.Drawing.Point(23, 94)
        Me.TextInfos.Multiline = True
        Me.TextInfos.Name = "TextInfos"
        Me.TextInfos.ReadOnly = True
        Me.TextInfos.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextInfos.Size = New System.Drawing.Size(247, 103)
        Me.TextInfos.TabIndex = 0
        Me.TextInfos.TabStop = False
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel2.Location = New System.Drawing.Point(286, 89)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(117, 17)
        Me.MetroLabel2.TabIndex = 854
        Me.MetroLabel2.Text = "Code d'activation"
        '
        'TxtCodeAct
        '
        Me.TxtCodeAct.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodeAct.Location = New System.Drawing.Point(286, 116)
        Me.TxtCodeAct.Name = "TxtCodeAct"
        Me.TxtCodeAct.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.TxtCodeAct.Size = New System.Drawing.Size(247, 22)
        Me.TxtCodeAct.TabIndex = 1
        Me.TxtCodeAct.UseSystemPasswordChar = True
        '
        'Rank3
        '
        Me.Rank3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rank3.Image = My.Resources.Resources.staroff32
        Me.Rank3.Location = New System.Drawing.Point(173, 56)
        Me.Rank3.Name = "Rank3"
        Me.Rank3.Size = New System.Drawing.Size(32, 32)
        Me.Rank3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Rank3.TabIndex = 13
        Me.Rank3.TabStop = False
        '
        'Rank2
        '
        Me.Rank2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rank2.Image = My.Resources.Resources.staroff32
        Me.Rank2.Location = New System.Drawing.Point(130, 56)
        Me.Rank2.Name = "Rank2"
        Me.Rank2.Size = New System.Drawing.Size(32, 32)
        Me.Rank2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Rank2.TabIndex = 12
        Me.Rank2.TabStop = False
        '
        'Rank1
        '
        Me.Rank1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rank1.Image = My.Resources.Resources.staroff32
        Me.Rank1.Location = New System.Drawing.Point(87, 56)
        Me.Rank1.Name = "Rank1"
        Me.Rank1.Size = New System.Drawing.Size(32, 32)
        Me.Rank1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Rank1.TabIndex = 11
        Me.Rank1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox1.Image = My.Resources.Resources.Logo_Priteno_new
        Me.PictureBox1.Location = New System.Drawing.Point(0, 203)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(557, 200)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 859
        Me.PictureBox1.TabStop = False
        '
        'TxtTitle
        '
        Me.TxtTitle.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TxtTitle.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.Location = New System.Drawing.Point(0, 403)
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(557, 19)
        Me.TxtTitle.TabIndex = 858
        Me.TxtTitle.Text = "Title"
        Me.TxtTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PnlHead.Controls.Add(Me.BtnMinimaze)
        Me.PnlHead.Controls.Add(Me.BtnExit)
        Me.PnlHead.Controls.Add(Me.LblTitle)
        Me.PnlHead.Controls.Add(Me.PicIcon)
        Me.PnlHead.Location = New System.Drawing.Point(0, 0)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(557, 49)
        Me.PnlHead.TabIndex = 860
        '
        'BtnMinimaze
        '
        Me.BtnMinimaze.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnMinimaze.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.BtnMinimaze.FlatAppearance.BorderSize = 0
        Me.BtnMinimaze.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMinimaze.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.BtnMinimaze.ForeColor = System.Drawing.Color.White
        Me.BtnMinimaze.Image = My.Resources.Resources.minimizedimwhite32
        Me.BtnMinimaze.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnMinimaze.Location = New System.Drawing.Point(467, 4)
        Me.BtnMinimaze.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BtnMinimaze.Name = "BtnMinimaze"
        Me.BtnMinimaze.Size = New System.Drawing.Size(40, 39)
        Me.BtnMinimaze.TabIndex = 693
        Me.BtnMinimaze.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnMinimaze.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnMinimaze.UseVisualStyleBackColor = False
        Me.BtnMinimaze.Visible = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.White
        Me.BtnExit.Image = My.Resources.Resources.exitmetrowhite32
        Me.BtnExit.Location = New System.Drawing.Point(512, 4)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(40, 40)
        Me.BtnExit.TabIndex = 690
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'LblTitle
        '
        Me.LblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.LblTitle.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.Color.White
        Me.LblTitle.Location = New System.Drawing.Point(39, 8)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(151, 32)
        Me.LblTitle.TabIndex = 689
        Me.LblTitle.Text = "Activation"
        Me.LblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicIcon
        '
        Me.PicIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PicIcon.Image = My.Resources.Resources.activationmetrowhite32
        Me.PicIcon.Location = New System.Drawing.Point(4, 8)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(32, 32)
        Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIcon.TabIndex = 688
        Me.PicIcon.TabStop = False
        '
        'CmdExit
        '
        Me.CmdExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmdExit.FlatAppearance.BorderSize = 0
        Me.CmdExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdExit.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdExit.ForeColor = System.Drawing.Color.Black
        Me.CmdExit.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CmdExit.Location = New System.Drawing.Point(419, 147)
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(114, 50)
        Me.CmdExit.TabIndex = 862
        Me.CmdExit.Tag = "0; 43"
        Me.CmdExit.Text = "&Quitter"
        Me.CmdExit.UseVisualStyleBackColor = False
        '
        'CmdOK
        '
        Me.CmdOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmdOK.Enabled = False
        Me.CmdOK.FlatAppearance.BorderSize = 0
        Me.CmdOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdOK.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdOK.ForeColor = System.Drawing.Color.Black
        Me.CmdOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CmdOK.Location = New System.Drawing.Point(286, 147)
        Me.CmdOK.Name = "CmdOK"
        Me.CmdOK.Size = New System.Drawing.Size(127, 50)
        Me.CmdOK.TabIndex = 861
        Me.CmdOK.Tag = "0; 43"
        Me.CmdOK.Text = "&Valider"
        Me.CmdOK.UseVisualStyleBackColor = False
        '
        'FrmActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(557, 422)
        Me.ControlBox = False
        Me.Controls.Add(Me.CmdExit)
        Me.Controls.Add(Me.CmdOK)
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TxtTitle)
        Me.Controls.Add(Me.TxtCodeAct)
        Me.Controls.Add(Me.MetroLabel2)
        Me.Controls.Add(Me.Rank3)
        Me.Controls.Add(Me.Rank2)
        Me.Controls.Add(Me.Rank1)
        Me.Controls.Add(Me.TextInfos)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmActivation"
        Me.Padding = New System.Windows.Forms.Padding(0, 49, 0, 0)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = ""
        CType(Me.Rank3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rank2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rank1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlHead.ResumeLayout(False)
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextInfos As System.Windows.Forms.TextBox
    Friend WithEvents Rank1 As System.Windows.Forms.PictureBox
    Friend WithEvents Rank2 As System.Windows.Forms.PictureBox
    Friend WithEvents Rank3 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroLabel2 As System.Windows.Forms.Label
    Friend WithEvents TxtCodeAct As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtTitle As System.Windows.Forms.Label
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
    Friend WithEvents CmdExit As System.Windows.Forms.Button
    Friend WithEvents CmdOK As System.Windows.Forms.Button
    Friend WithEvents BtnMinimaze As System.Windows.Forms.Button
End Class
