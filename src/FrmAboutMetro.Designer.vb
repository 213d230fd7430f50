<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAboutMetro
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
        Me.PnlCompany = New System.Windows.Forms.Panel()
        Me.LinkWebsite = New System.Windows.Forms.LinkLabel()
        Me.LinkMail = New System.Windows.Forms.LinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtCompany = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PnlApp = New System.Windows.Forms.Panel()
        Me.TxtVersionCopyright = New System.Windows.Forms.Label()
        Me.TxtInfos = New System.Windows.Forms.Label()
        Me.TxtTitle2 = New System.Windows.Forms.Label()
        Me.PnlImage = New System.Windows.Forms.Panel()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PicIcon = New System.Windows.Forms.PictureBox()
        Me.PnlCompany.SuspendLayout()
        Me.PnlApp.SuspendLayout()
        Me.PnlHead.SuspendLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PnlCompany
        '
        Me.PnlCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlCompany.Controls.Add(Me.LinkWebsite)
        Me.PnlCompany.Controls.Add(Me.LinkMail)
        Me.PnlCompany.Controls.Add(Me.Label9)
        Me.PnlCompany.Controls.Add(Me.Label10)
        Me.PnlCompany.Controls.Add(Me.Label11)
        Me.PnlCompany.Controls.Add(Me.TxtCompany)
        Me.PnlCompany.Controls.Add(Me.Label6)
        Me.PnlCompany.Controls.Add(Me.Label5)
        Me.PnlCompany.Controls.Add(Me.Label4)
        Me.PnlCompany.Controls.Add(Me.Label2)
        Me.PnlCompany.Controls.Add(Me.Label3)
        Me.PnlCompany.Controls.Add(Me.Label7)
        Me.PnlCompany.Location = New System.Drawing.Point(12, 59)
        Me.PnlCompany.Name = "PnlCompany"
        Me.PnlCompany.Size = New System.Drawing.Size(351, 194)
        Me.PnlCompany.TabIndex = 741
        '
        'LinkWebsite
        '
        Me.LinkWebsite.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.LinkWebsite.Location = New System.Drawing.Point(113, 162)
        Me.LinkWebsite.Name = "LinkWebsite"
        Me.LinkWebsite.Size = New System.Drawing.Size(230, 19)
        Me.LinkWebsite.TabIndex = 737
        Me.LinkWebsite.TabStop = True
        Me.LinkWebsite.Text = "www.editeur.example"
        Me.LinkWebsite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LinkMail
        '
        Me.LinkMail.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.LinkMail.Location = New System.Drawing.Point(113, 132)
        Me.LinkMail.Name = "LinkMail"
        Me.LinkMail.Size = New System.Drawing.Size(230, 19)
        Me.LinkMail.TabIndex = 736
        Me.LinkMail.TabStop = True
        Me.LinkMail.Text = "contact@editeur.example"
        Me.LinkMail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(113, 102)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(230, 19)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "00 000 000"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(113, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(230, 19)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "11 111 111"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(113, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(230, 19)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "1, Rue Exemple 0000  Ville, Pays"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtCompany
        '
        Me.TxtCompany.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCompany.ForeColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.TxtCompany.Location = New System.Drawing.Point(113, 12)
        Me.TxtCompany.Name = "TxtCompany"
        Me.TxtCompany.Size = New System.Drawing.Size(230, 19)
        Me.TxtCompany.TabIndex = 6
        Me.TxtCompany.Text = "Company"
        Me.TxtCompany.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 19)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Site web :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(10, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 19)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "E-mail :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "GSM :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(95, 19)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Tél-Fax : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 42)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 19)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Siège social :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(10, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 19)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Nom :"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlApp
        '
        Me.PnlApp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlApp.Controls.Add(Me.TxtVersionCopyright)
        Me.PnlApp.Controls.Add(Me.TxtInfos)
        Me.PnlApp.Controls.Add(Me.TxtTitle2)
        Me.PnlApp.Location = New System.Drawing.Point(12, 259)
        Me.PnlApp.Name = "PnlApp"
        Me.PnlApp.Size = New System.Drawing.Size(589, 70)
        Me.PnlApp.TabIndex = 740
        '
        'TxtVersionCopyright
        '
        Me.TxtVersionCopyright.Dock = System.Windows.Forms.DockStyle.Top
        Me.TxtVersionCopyright.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtVersionCopyright.Location = New System.Drawing.Point(0, 44)
        Me.TxtVersionCopyright.Name = "TxtVersionCopyright"
        Me.TxtVersionCopyright.Size = New System.Drawing.Size(587, 22)
        Me.TxtVersionCopyright.TabIndex = 2
        Me.TxtVersionCopyright.Text = "Version et Copyright"
        Me.TxtVersionCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtInfos
        '
        Me.TxtInfos.Dock = System.Windows.Forms.DockStyle.Top
        Me.TxtInfos.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInfos.ForeColor = System.Drawing.Color.Red
        Me.TxtInfos.Location = New System.Drawing.Point(0, 22)
        Me.TxtInfos.Name = "TxtInfos"
        Me.TxtInfos.Size = New System.Drawing.Size(587, 22)
        Me.TxtInfos.TabIndex = 1
        Me.TxtInfos.Text = "Description"
        Me.TxtInfos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtTitle2
        '
        Me.TxtTitle2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TxtTitle2.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle2.Location = New System.Drawing.Point(0, 0)
        Me.TxtTitle2.Name = "TxtTitle2"
        Me.TxtTitle2.Size = New System.Drawing.Size(587, 22)
        Me.TxtTitle2.TabIndex = 0
        Me.TxtTitle2.Text = "Title"
        Me.TxtTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlImage
        '
        Me.PnlImage.BackgroundImage = My.Resources.Resources.Logo_Priteno_new
        Me.PnlImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PnlImage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlImage.Location = New System.Drawing.Point(369, 59)
        Me.PnlImage.Name = "PnlImage"
        Me.PnlImage.Size = New System.Drawing.Size(232, 194)
        Me.PnlImage.TabIndex = 739
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PnlHead.Controls.Add(Me.BtnExit)
        Me.PnlHead.Controls.Add(Me.LblTitle)
        Me.PnlHead.Controls.Add(Me.PicIcon)
        Me.PnlHead.Location = New System.Drawing.Point(0, 0)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(613, 49)
        Me.PnlHead.TabIndex = 749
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
        Me.BtnExit.Location = New System.Drawing.Point(569, 4)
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
        Me.LblTitle.Text = "À propos"
        Me.LblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicIcon
        '
        Me.PicIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PicIcon.Image = My.Resources.Resources.aboutmetrowhite32
        Me.PicIcon.Location = New System.Drawing.Point(4, 8)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(32, 32)
        Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIcon.TabIndex = 688
        Me.PicIcon.TabStop = False
        '
        'FrmAboutMetro
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(613, 340)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.PnlCompany)
        Me.Controls.Add(Me.PnlApp)
        Me.Controls.Add(Me.PnlImage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAboutMetro"
        Me.Padding = New System.Windows.Forms.Padding(0, 49, 0, 0)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = ""
        Me.PnlCompany.ResumeLayout(False)
        Me.PnlApp.ResumeLayout(False)
        Me.PnlHead.ResumeLayout(False)
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlCompany As System.Windows.Forms.Panel
    Friend WithEvents LinkWebsite As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkMail As System.Windows.Forms.LinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtCompany As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PnlApp As System.Windows.Forms.Panel
    Friend WithEvents TxtVersionCopyright As System.Windows.Forms.Label
    Friend WithEvents TxtInfos As System.Windows.Forms.Label
    Friend WithEvents TxtTitle2 As System.Windows.Forms.Label
    Friend WithEvents PnlImage As System.Windows.Forms.Panel
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
End Class
