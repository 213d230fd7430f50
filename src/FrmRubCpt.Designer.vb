<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRubCpt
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
        Me.LblDocument = New System.Windows.Forms.Label()
        Me.CmbDocument = New System.Windows.Forms.ComboBox()
        Me.MetroCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CmdReport = New System.Windows.Forms.Button()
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
        Me.PnlHead.Size = New System.Drawing.Size(420, 49)
        '
        'BtnExit
        '
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Image = My.Resources.Resources.exitmetrowhite32
        Me.BtnExit.Location = New System.Drawing.Point(376, 4)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(40, 40)
        '
        'LblTitle
        '
        Me.LblTitle.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.Color.White
        Me.LblTitle.Location = New System.Drawing.Point(39, 8)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(330, 32)
        Me.LblTitle.Text = "Liaisons comptes"
        Me.LblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicIcon
        '
        Me.PicIcon.Image = My.Resources.Resources.accountswhite32
        Me.PicIcon.Location = New System.Drawing.Point(4, 8)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(32, 32)
        Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIcon.TabStop = False
        '
        'LblDocument
        '
        Me.LblDocument.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.LblDocument.AutoSize = True
        Me.LblDocument.Location = New System.Drawing.Point(20, 72)
        Me.LblDocument.Text = "&Document :"
        Me.LblDocument.Name = "LblDocument"
        Me.LblDocument.TabIndex = 0
        '
        'CmbDocument
        '
        Me.CmbDocument.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.CmbDocument.DisplayMember = "Lib_Doc"
        Me.CmbDocument.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDocument.Location = New System.Drawing.Point(110, 69)
        Me.CmbDocument.Size = New System.Drawing.Size(290, 24)
        Me.CmbDocument.ValueMember = "Cod_Doc"
        Me.CmbDocument.Name = "CmbDocument"
        Me.CmbDocument.TabIndex = 1
        '
        'MetroCheckBox1
        '
        Me.MetroCheckBox1.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.MetroCheckBox1.AutoSize = True
        Me.MetroCheckBox1.Location = New System.Drawing.Point(110, 105)
        Me.MetroCheckBox1.Text = "Tous les documents"
        Me.MetroCheckBox1.Name = "MetroCheckBox1"
        Me.MetroCheckBox1.TabIndex = 2
        '
        'CmdReport
        '
        Me.CmdReport.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.CmdReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdReport.Location = New System.Drawing.Point(250, 140)
        Me.CmdReport.Size = New System.Drawing.Size(150, 44)
        Me.CmdReport.Text = "Aperçu"
        Me.CmdReport.Image = My.Resources.Resources.printmetroblack32
        Me.CmdReport.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CmdReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CmdReport.Name = "CmdReport"
        Me.CmdReport.TabIndex = 3
        '
        'FrmRubCpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(420, 200)
        Me.ControlBox = False
        Me.Controls.Add(Me.CmdReport)
        Me.Controls.Add(Me.MetroCheckBox1)
        Me.Controls.Add(Me.CmbDocument)
        Me.Controls.Add(Me.LblDocument)
        Me.Controls.Add(Me.PnlHead)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "FrmRubCpt"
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
    Friend WithEvents LblDocument As System.Windows.Forms.Label
    Friend WithEvents CmbDocument As System.Windows.Forms.ComboBox
    Friend WithEvents MetroCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CmdReport As System.Windows.Forms.Button
End Class
