<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveExercice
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
    'Vous pouvez la modifier à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaveExercice))
        Me.PicMandatoryField5 = New System.Windows.Forms.PictureBox
        Me.PicMandatoryField4 = New System.Windows.Forms.PictureBox
        Me.PicMandatoryField3 = New System.Windows.Forms.PictureBox
        Me.PicPrimaryKey2 = New System.Windows.Forms.PictureBox
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.TxtExercice = New System.Windows.Forms.TextBox
        Me.Lbl2 = New System.Windows.Forms.Label
        Me.TxtDateDeb = New System.Windows.Forms.TextBox
        Me.MetroLabel1 = New System.Windows.Forms.Label
        Me.TxtDateFin = New System.Windows.Forms.TextBox
        Me.MetroLabel2 = New System.Windows.Forms.Label
        Me.CmbRes = New System.Windows.Forms.ComboBox
        Me.MetroLabel3 = New System.Windows.Forms.Label
        Me.PnlHead = New System.Windows.Forms.Panel
        Me.BtnExit = New System.Windows.Forms.Button
        Me.LblTitle = New System.Windows.Forms.Label
        Me.PicIcon = New System.Windows.Forms.PictureBox
        Me.CmdSave = New System.Windows.Forms.Button
        Me.CmdCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PicMandatoryField5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrimaryKey2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlHead.SuspendLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicMandatoryField5
        '
        Me.PicMandatoryField5.Image = CType(resources.GetObject("PicMandatoryField5.Image"), System.Drawing.Image)
        Me.PicMandatoryField5.Location = New System.Drawing.Point(366, 146)
        Me.PicMandatoryField5.Name = "PicMandatoryField5"
        Me.PicMandatoryField5.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField5.TabIndex = 747
        Me.PicMandatoryField5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField5, "Champ obligatoire")
        '
        'PicMandatoryField4
        '
        Me.PicMandatoryField4.Image = CType(resources.GetObject("PicMandatoryField4.Image"), System.Drawing.Image)
        Me.PicMandatoryField4.Location = New System.Drawing.Point(366, 117)
        Me.PicMandatoryField4.Name = "PicMandatoryField4"
        Me.PicMandatoryField4.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField4.TabIndex = 744
        Me.PicMandatoryField4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField4, "Champ obligatoire")
        '
        'PicMandatoryField3
        '
        Me.PicMandatoryField3.Image = CType(resources.GetObject("PicMandatoryField3.Image"), System.Drawing.Image)
        Me.PicMandatoryField3.Location = New System.Drawing.Point(366, 88)
        Me.PicMandatoryField3.Name = "PicMandatoryField3"
        Me.PicMandatoryField3.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField3.TabIndex = 740
        Me.PicMandatoryField3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField3, "Champ obligatoire")
        '
        'PicPrimaryKey2
        '
        Me.PicPrimaryKey2.Image = My.Resources.Resources.pkuiblack16
        Me.PicPrimaryKey2.Location = New System.Drawing.Point(108, 59)
        Me.PicPrimaryKey2.Name = "PicPrimaryKey2"
        Me.PicPrimaryKey2.Size = New System.Drawing.Size(16, 16)
        Me.PicPrimaryKey2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPrimaryKey2.TabIndex = 737
        Me.PicPrimaryKey2.TabStop = False
        Me.PicPrimaryKey2.Visible = False
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(366, 59)
        Me.PicMandatoryField2.Name = "PicMandatoryField2"
        Me.PicMandatoryField2.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField2.TabIndex = 734
        Me.PicMandatoryField2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField2, "Champ obligatoire")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'TxtExercice
        '
        Me.TxtExercice.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtExercice.Location = New System.Drawing.Point(128, 56)
        Me.TxtExercice.MaxLength = 4
        Me.TxtExercice.Name = "TxtExercice"
        Me.TxtExercice.Size = New System.Drawing.Size(234, 22)
        Me.TxtExercice.TabIndex = 2
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl2.Location = New System.Drawing.Point(20, 60)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(65, 17)
        Me.Lbl2.TabIndex = 732
        Me.Lbl2.Text = "&Exercice :"
        '
        'TxtDateDeb
        '
        Me.TxtDateDeb.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDateDeb.Location = New System.Drawing.Point(128, 85)
        Me.TxtDateDeb.MaxLength = 10
        Me.TxtDateDeb.Name = "TxtDateDeb"
        Me.TxtDateDeb.Size = New System.Drawing.Size(234, 22)
        Me.TxtDateDeb.TabIndex = 3
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel1.Location = New System.Drawing.Point(20, 89)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(83, 17)
        Me.MetroLabel1.TabIndex = 739
        Me.MetroLabel1.Text = "&Date début :"
        '
        'TxtDateFin
        '
        Me.TxtDateFin.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDateFin.Location = New System.Drawing.Point(128, 114)
        Me.TxtDateFin.MaxLength = 10
        Me.TxtDateFin.Name = "TxtDateFin"
        Me.TxtDateFin.Size = New System.Drawing.Size(234, 22)
        Me.TxtDateFin.TabIndex = 4
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel2.Location = New System.Drawing.Point(20, 118)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(61, 17)
        Me.MetroLabel2.TabIndex = 743
        Me.MetroLabel2.Text = "&Date fin :"
        '
        'CmbRes
        '
        Me.CmbRes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRes.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbRes.FormattingEnabled = True
        Me.CmbRes.ItemHeight = 17
        Me.CmbRes.Items.AddRange(New Object() {"Bénéfice", "Perte"})
        Me.CmbRes.Location = New System.Drawing.Point(128, 143)
        Me.CmbRes.Name = "CmbRes"
        Me.CmbRes.Size = New System.Drawing.Size(234, 25)
        Me.CmbRes.TabIndex = 5
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroLabel3.Location = New System.Drawing.Point(20, 147)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(62, 17)
        Me.MetroLabel3.TabIndex = 746
        Me.MetroLabel3.Text = "&Résultat :"
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PnlHead.Controls.Add(Me.BtnExit)
        Me.PnlHead.Controls.Add(Me.LblTitle)
        Me.PnlHead.Controls.Add(Me.PicIcon)
        Me.PnlHead.Location = New System.Drawing.Point(0, 0)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(402, 49)
        Me.PnlHead.TabIndex = 748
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
        Me.BtnExit.Location = New System.Drawing.Point(356, 4)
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
        Me.LblTitle.Size = New System.Drawing.Size(259, 32)
        Me.LblTitle.TabIndex = 689
        Me.LblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicIcon
        '
        Me.PicIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PicIcon.Location = New System.Drawing.Point(4, 8)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(32, 32)
        Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIcon.TabIndex = 688
        Me.PicIcon.TabStop = False
        '
        'CmdSave
        '
        Me.CmdSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmdSave.FlatAppearance.BorderSize = 0
        Me.CmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdSave.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.ForeColor = System.Drawing.Color.Black
        Me.CmdSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CmdSave.Location = New System.Drawing.Point(128, 179)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(124, 50)
        Me.CmdSave.TabIndex = 749
        Me.CmdSave.Tag = "0; 43"
        Me.CmdSave.Text = "&Enregistrer"
        Me.CmdSave.UseVisualStyleBackColor = False
        '
        'CmdCancel
        '
        Me.CmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmdCancel.FlatAppearance.BorderSize = 0
        Me.CmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCancel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCancel.ForeColor = System.Drawing.Color.Black
        Me.CmdCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CmdCancel.Location = New System.Drawing.Point(258, 179)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(104, 50)
        Me.CmdCancel.TabIndex = 750
        Me.CmdCancel.Tag = "0; 43"
        Me.CmdCancel.Text = "&Annuler"
        Me.CmdCancel.UseVisualStyleBackColor = False
        '
        'FrmSaveExercice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(400, 237)
        Me.ControlBox = False
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdSave)
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.CmbRes)
        Me.Controls.Add(Me.PicMandatoryField5)
        Me.Controls.Add(Me.MetroLabel3)
        Me.Controls.Add(Me.PicMandatoryField4)
        Me.Controls.Add(Me.TxtDateFin)
        Me.Controls.Add(Me.MetroLabel2)
        Me.Controls.Add(Me.PicMandatoryField3)
        Me.Controls.Add(Me.TxtDateDeb)
        Me.Controls.Add(Me.MetroLabel1)
        Me.Controls.Add(Me.PicPrimaryKey2)
        Me.Controls.Add(Me.PicMandatoryField2)
        Me.Controls.Add(Me.TxtExercice)
        Me.Controls.Add(Me.Lbl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveExercice"
        Me.Padding = New System.Windows.Forms.Padding(0, 49, 0, 0)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.PicMandatoryField5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrimaryKey2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlHead.ResumeLayout(False)
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtExercice As System.Windows.Forms.TextBox
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents CmbRes As System.Windows.Forms.ComboBox
    Friend WithEvents PicMandatoryField5 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroLabel3 As System.Windows.Forms.Label
    Friend WithEvents PicMandatoryField4 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtDateFin As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel2 As System.Windows.Forms.Label
    Friend WithEvents PicMandatoryField3 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtDateDeb As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel1 As System.Windows.Forms.Label
    Friend WithEvents PicPrimaryKey2 As System.Windows.Forms.PictureBox
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
    Friend WithEvents CmdCancel As System.Windows.Forms.Button
    Friend WithEvents CmdSave As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
