<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveCompany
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaveCompany))
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.PicPrimaryKey1 = New System.Windows.Forms.PictureBox()
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox()
        Me.PicMandatoryField1 = New System.Windows.Forms.PictureBox()
        Me.PicMandatoryField3 = New System.Windows.Forms.PictureBox()
        Me.PicMandatoryField4 = New System.Windows.Forms.PictureBox()
        Me.PicMandatoryField5 = New System.Windows.Forms.PictureBox()
        Me.PicMandatoryField6 = New System.Windows.Forms.PictureBox()
        Me.TxtAbr = New System.Windows.Forms.TextBox()
        Me.Lib_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Cod_socTextBox = New System.Windows.Forms.TextBox()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.Adr_SocTextBox = New System.Windows.Forms.TextBox()
        Me.MetroLabel2 = New System.Windows.Forms.Label()
        Me.Fax_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Tel_SocTextBox = New System.Windows.Forms.TextBox()
        Me.MetroLabel3 = New System.Windows.Forms.Label()
        Me.MetroLabel4 = New System.Windows.Forms.Label()
        Me.TxtCom = New System.Windows.Forms.TextBox()
        Me.Mail_SocTextBox = New System.Windows.Forms.TextBox()
        Me.MetroLabel5 = New System.Windows.Forms.Label()
        Me.MetroLabel6 = New System.Windows.Forms.Label()
        Me.Adr_Soc2TextBox = New System.Windows.Forms.TextBox()
        Me.MetroLabel7 = New System.Windows.Forms.Label()
        Me.MetroLabel8 = New System.Windows.Forms.Label()
        Me.TxtId = New System.Windows.Forms.TextBox()
        Me.MetroLabel9 = New System.Windows.Forms.Label()
        Me.CmbTypeId = New System.Windows.Forms.ComboBox()
        Me.TxtDatFin = New System.Windows.Forms.TextBox()
        Me.MetroLabel10 = New System.Windows.Forms.Label()
        Me.TxtResp = New System.Windows.Forms.TextBox()
        Me.TxtAct = New System.Windows.Forms.TextBox()
        Me.MetroLabel11 = New System.Windows.Forms.Label()
        Me.MetroLabel12 = New System.Windows.Forms.Label()
        Me.TxtDatDeb = New System.Windows.Forms.TextBox()
        Me.MetroLabel13 = New System.Windows.Forms.Label()
        Me.MetroLabel14 = New System.Windows.Forms.Label()
        Me.MetroLabel15 = New System.Windows.Forms.Label()
        Me.CmbResident = New System.Windows.Forms.ComboBox()
        Me.CmbNat = New System.Windows.Forms.ComboBox()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PicIcon = New System.Windows.Forms.PictureBox()
        Me.CmdCancel = New System.Windows.Forms.Button()
        Me.CmdSave = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlHead.SuspendLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'PicPrimaryKey1
        '
        Me.PicPrimaryKey1.Image = CType(resources.GetObject("PicPrimaryKey1.Image"), System.Drawing.Image)
        Me.PicPrimaryKey1.Location = New System.Drawing.Point(111, 59)
        Me.PicPrimaryKey1.Name = "PicPrimaryKey1"
        Me.PicPrimaryKey1.Size = New System.Drawing.Size(16, 16)
        Me.PicPrimaryKey1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPrimaryKey1.TabIndex = 728
        Me.PicPrimaryKey1.TabStop = False
        Me.PicPrimaryKey1.Visible = False
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(339, 88)
        Me.PicMandatoryField2.Name = "PicMandatoryField2"
        Me.PicMandatoryField2.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField2.TabIndex = 725
        Me.PicMandatoryField2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField2, "Champ obligatoire")
        '
        'PicMandatoryField1
        '
        Me.PicMandatoryField1.Image = CType(resources.GetObject("PicMandatoryField1.Image"), System.Drawing.Image)
        Me.PicMandatoryField1.Location = New System.Drawing.Point(339, 59)
        Me.PicMandatoryField1.Name = "PicMandatoryField1"
        Me.PicMandatoryField1.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField1.TabIndex = 724
        Me.PicMandatoryField1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField1, "Champ obligatoire")
        '
        'PicMandatoryField3
        '
        Me.PicMandatoryField3.Image = CType(resources.GetObject("PicMandatoryField3.Image"), System.Drawing.Image)
        Me.PicMandatoryField3.Location = New System.Drawing.Point(339, 146)
        Me.PicMandatoryField3.Name = "PicMandatoryField3"
        Me.PicMandatoryField3.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField3.TabIndex = 758
        Me.PicMandatoryField3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField3, "Champ obligatoire")
        '
        'PicMandatoryField4
        '
        Me.PicMandatoryField4.Image = CType(resources.GetObject("PicMandatoryField4.Image"), System.Drawing.Image)
        Me.PicMandatoryField4.Location = New System.Drawing.Point(339, 291)
        Me.PicMandatoryField4.Name = "PicMandatoryField4"
        Me.PicMandatoryField4.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField4.TabIndex = 759
        Me.PicMandatoryField4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField4, "Champ obligatoire")
        '
        'PicMandatoryField5
        '
        Me.PicMandatoryField5.Image = CType(resources.GetObject("PicMandatoryField5.Image"), System.Drawing.Image)
        Me.PicMandatoryField5.Location = New System.Drawing.Point(339, 323)
        Me.PicMandatoryField5.Name = "PicMandatoryField5"
        Me.PicMandatoryField5.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField5.TabIndex = 760
        Me.PicMandatoryField5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField5, "Champ obligatoire")
        '
        'PicMandatoryField6
        '
        Me.PicMandatoryField6.Image = CType(resources.GetObject("PicMandatoryField6.Image"), System.Drawing.Image)
        Me.PicMandatoryField6.Location = New System.Drawing.Point(679, 187)
        Me.PicMandatoryField6.Name = "PicMandatoryField6"
        Me.PicMandatoryField6.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField6.TabIndex = 761
        Me.PicMandatoryField6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicMandatoryField6, "Champ obligatoire")
        '
        'TxtAbr
        '
        Me.TxtAbr.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.TxtAbr.Location = New System.Drawing.Point(131, 114)
        Me.TxtAbr.MaxLength = 20
        Me.TxtAbr.Name = "TxtAbr"
        Me.TxtAbr.Size = New System.Drawing.Size(204, 22)
        Me.TxtAbr.TabIndex = 3
        '
        'Lib_SocTextBox
        '
        Me.Lib_SocTextBox.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Lib_SocTextBox.Location = New System.Drawing.Point(131, 85)
        Me.Lib_SocTextBox.MaxLength = 100
        Me.Lib_SocTextBox.Name = "Lib_SocTextBox"
        Me.Lib_SocTextBox.Size = New System.Drawing.Size(204, 22)
        Me.Lib_SocTextBox.TabIndex = 2
        '
        'Cod_socTextBox
        '
        Me.Cod_socTextBox.Enabled = False
        Me.Cod_socTextBox.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Cod_socTextBox.Location = New System.Drawing.Point(131, 56)
        Me.Cod_socTextBox.MaxLength = 3
        Me.Cod_socTextBox.Name = "Cod_socTextBox"
        Me.Cod_socTextBox.Size = New System.Drawing.Size(204, 22)
        Me.Cod_socTextBox.TabIndex = 1
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Lbl3.Location = New System.Drawing.Point(23, 118)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(85, 17)
        Me.Lbl3.TabIndex = 719
        Me.Lbl3.Text = "&Abréviation :"
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Lbl2.Location = New System.Drawing.Point(23, 89)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(53, 17)
        Me.Lbl2.TabIndex = 718
        Me.Lbl2.Text = "&Libellé :"
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Lbl1.Location = New System.Drawing.Point(23, 60)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(47, 17)
        Me.Lbl1.TabIndex = 717
        Me.Lbl1.Text = "&Code :"
        '
        'Adr_SocTextBox
        '
        Me.Adr_SocTextBox.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Adr_SocTextBox.Location = New System.Drawing.Point(131, 143)
        Me.Adr_SocTextBox.MaxLength = 100
        Me.Adr_SocTextBox.Name = "Adr_SocTextBox"
        Me.Adr_SocTextBox.Size = New System.Drawing.Size(204, 22)
        Me.Adr_SocTextBox.TabIndex = 4
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel2.Location = New System.Drawing.Point(23, 147)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(71, 17)
        Me.MetroLabel2.TabIndex = 729
        Me.MetroLabel2.Text = "&Adresse 1 :"
        '
        'Fax_SocTextBox
        '
        Me.Fax_SocTextBox.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Fax_SocTextBox.Location = New System.Drawing.Point(131, 230)
        Me.Fax_SocTextBox.MaxLength = 30
        Me.Fax_SocTextBox.Name = "Fax_SocTextBox"
        Me.Fax_SocTextBox.Size = New System.Drawing.Size(204, 22)
        Me.Fax_SocTextBox.TabIndex = 7
        '
        'Tel_SocTextBox
        '
        Me.Tel_SocTextBox.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Tel_SocTextBox.Location = New System.Drawing.Point(131, 201)
        Me.Tel_SocTextBox.MaxLength = 30
        Me.Tel_SocTextBox.Name = "Tel_SocTextBox"
        Me.Tel_SocTextBox.Size = New System.Drawing.Size(204, 22)
        Me.Tel_SocTextBox.TabIndex = 6
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel3.Location = New System.Drawing.Point(23, 234)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(34, 17)
        Me.MetroLabel3.TabIndex = 734
        Me.MetroLabel3.Text = "&Fax :"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel4.Location = New System.Drawing.Point(23, 205)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(30, 17)
        Me.MetroLabel4.TabIndex = 733
        Me.MetroLabel4.Text = "&Tél :"
        '
        'TxtCom
        '
        Me.TxtCom.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.TxtCom.Location = New System.Drawing.Point(471, 242)
        Me.TxtCom.MaxLength = 50
        Me.TxtCom.Name = "TxtCom"
        Me.TxtCom.Size = New System.Drawing.Size(204, 22)
        Me.TxtCom.TabIndex = 17
        '
        'Mail_SocTextBox
        '
        Me.Mail_SocTextBox.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Mail_SocTextBox.Location = New System.Drawing.Point(131, 259)
        Me.Mail_SocTextBox.MaxLength = 30
        Me.Mail_SocTextBox.Name = "Mail_SocTextBox"
        Me.Mail_SocTextBox.Size = New System.Drawing.Size(204, 22)
        Me.Mail_SocTextBox.TabIndex = 8
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel5.Location = New System.Drawing.Point(363, 240)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(92, 17)
        Me.MetroLabel5.TabIndex = 738
        Me.MetroLabel5.Text = "&Commissaire. :"
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel6.Location = New System.Drawing.Point(23, 263)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(49, 17)
        Me.MetroLabel6.TabIndex = 737
        Me.MetroLabel6.Text = "&E-mail :"
        '
        'Adr_Soc2TextBox
        '
        Me.Adr_Soc2TextBox.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.Adr_Soc2TextBox.Location = New System.Drawing.Point(131, 172)
        Me.Adr_Soc2TextBox.MaxLength = 100
        Me.Adr_Soc2TextBox.Name = "Adr_Soc2TextBox"
        Me.Adr_Soc2TextBox.Size = New System.Drawing.Size(204, 22)
        Me.Adr_Soc2TextBox.TabIndex = 5
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel7.Location = New System.Drawing.Point(23, 176)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(71, 17)
        Me.MetroLabel7.TabIndex = 740
        Me.MetroLabel7.Text = "&Adresse 2 :"
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel8.Location = New System.Drawing.Point(23, 321)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(105, 17)
        Me.MetroLabel8.TabIndex = 744
        Me.MetroLabel8.Text = "&Type identifiant :"
        '
        'TxtId
        '
        Me.TxtId.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtId.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.TxtId.Location = New System.Drawing.Point(131, 288)
        Me.TxtId.MaxLength = 13
        Me.TxtId.Name = "TxtId"
        Me.TxtId.Size = New System.Drawing.Size(204, 22)
        Me.TxtId.TabIndex = 9
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel9.Location = New System.Drawing.Point(23, 292)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(75, 17)
        Me.MetroLabel9.TabIndex = 743
        Me.MetroLabel9.Text = "&Identifiant :"
        '
        'CmbTypeId
        '
        Me.CmbTypeId.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTypeId.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.CmbTypeId.FormattingEnabled = True
        Me.CmbTypeId.ItemHeight = 17
        Me.CmbTypeId.Items.AddRange(New Object() {"M.F", "C.I.N", "Numéro carte Séjour", "Autre Identifiant"})
        Me.CmbTypeId.Location = New System.Drawing.Point(131, 317)
        Me.CmbTypeId.Name = "CmbTypeId"
        Me.CmbTypeId.Size = New System.Drawing.Size(204, 25)
        Me.CmbTypeId.TabIndex = 10
        '
        'TxtDatFin
        '
        Me.TxtDatFin.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.TxtDatFin.Location = New System.Drawing.Point(471, 155)
        Me.TxtDatFin.MaxLength = 5
        Me.TxtDatFin.Name = "TxtDatFin"
        Me.TxtDatFin.Size = New System.Drawing.Size(204, 22)
        Me.TxtDatFin.TabIndex = 14
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel10.Location = New System.Drawing.Point(363, 153)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(93, 17)
        Me.MetroLabel10.TabIndex = 757
        Me.MetroLabel10.Text = "&Date déb Fin. :"
        '
        'TxtResp
        '
        Me.TxtResp.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.TxtResp.Location = New System.Drawing.Point(471, 213)
        Me.TxtResp.MaxLength = 50
        Me.TxtResp.Name = "TxtResp"
        Me.TxtResp.Size = New System.Drawing.Size(204, 22)
        Me.TxtResp.TabIndex = 16
        '
        'TxtAct
        '
        Me.TxtAct.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.TxtAct.Location = New System.Drawing.Point(471, 184)
        Me.TxtAct.MaxLength = 50
        Me.TxtAct.Name = "TxtAct"
        Me.TxtAct.Size = New System.Drawing.Size(204, 22)
        Me.TxtAct.TabIndex = 15
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel11.Location = New System.Drawing.Point(363, 211)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(56, 17)
        Me.MetroLabel11.TabIndex = 755
        Me.MetroLabel11.Text = "&Gérant :"
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel12.Location = New System.Drawing.Point(363, 182)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(63, 17)
        Me.MetroLabel12.TabIndex = 754
        Me.MetroLabel12.Text = "&Activité :"
        '
        'TxtDatDeb
        '
        Me.TxtDatDeb.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.TxtDatDeb.Location = New System.Drawing.Point(471, 126)
        Me.TxtDatDeb.MaxLength = 5
        Me.TxtDatDeb.Name = "TxtDatDeb"
        Me.TxtDatDeb.Size = New System.Drawing.Size(204, 22)
        Me.TxtDatDeb.TabIndex = 13
        '
        'MetroLabel13
        '
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel13.Location = New System.Drawing.Point(363, 124)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(89, 17)
        Me.MetroLabel13.TabIndex = 753
        Me.MetroLabel13.Text = "&Date déb Ex. :"
        '
        'MetroLabel14
        '
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel14.Location = New System.Drawing.Point(363, 95)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(90, 17)
        Me.MetroLabel14.TabIndex = 752
        Me.MetroLabel14.Text = "&Nature étab. :"
        '
        'MetroLabel15
        '
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.MetroLabel15.Location = New System.Drawing.Point(363, 60)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(65, 17)
        Me.MetroLabel15.TabIndex = 751
        Me.MetroLabel15.Text = "&Résident :"
        '
        'CmbResident
        '
        Me.CmbResident.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbResident.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.CmbResident.FormattingEnabled = True
        Me.CmbResident.ItemHeight = 17
        Me.CmbResident.Items.AddRange(New Object() {"Oui", "Non"})
        Me.CmbResident.Location = New System.Drawing.Point(471, 56)
        Me.CmbResident.Name = "CmbResident"
        Me.CmbResident.Size = New System.Drawing.Size(204, 25)
        Me.CmbResident.TabIndex = 11
        '
        'CmbNat
        '
        Me.CmbNat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbNat.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.CmbNat.FormattingEnabled = True
        Me.CmbNat.ItemHeight = 17
        Me.CmbNat.Items.AddRange(New Object() {"Cas Général", "Banques", "Assurances", "Association", "OPCVM"})
        Me.CmbNat.Location = New System.Drawing.Point(471, 91)
        Me.CmbNat.Name = "CmbNat"
        Me.CmbNat.Size = New System.Drawing.Size(204, 25)
        Me.CmbNat.TabIndex = 12
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PnlHead.Controls.Add(Me.BtnExit)
        Me.PnlHead.Controls.Add(Me.LblTitle)
        Me.PnlHead.Controls.Add(Me.PicIcon)
        Me.PnlHead.Location = New System.Drawing.Point(0, 0)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(700, 49)
        Me.PnlHead.TabIndex = 762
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
        Me.BtnExit.Location = New System.Drawing.Point(656, 4)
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
        'CmdCancel
        '
        Me.CmdCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmdCancel.FlatAppearance.BorderSize = 0
        Me.CmdCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdCancel.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCancel.ForeColor = System.Drawing.Color.Black
        Me.CmdCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CmdCancel.Location = New System.Drawing.Point(576, 271)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(99, 71)
        Me.CmdCancel.TabIndex = 764
        Me.CmdCancel.Tag = "0; 43"
        Me.CmdCancel.Text = "&Annuler"
        Me.CmdCancel.UseVisualStyleBackColor = False
        '
        'CmdSave
        '
        Me.CmdSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmdSave.FlatAppearance.BorderSize = 0
        Me.CmdSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdSave.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.ForeColor = System.Drawing.Color.Black
        Me.CmdSave.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CmdSave.Location = New System.Drawing.Point(471, 271)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(99, 71)
        Me.CmdSave.TabIndex = 763
        Me.CmdSave.Tag = "0; 43"
        Me.CmdSave.Text = "&Enregistrer"
        Me.CmdSave.UseVisualStyleBackColor = False
        '
        'FrmSaveCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(700, 350)
        Me.ControlBox = False
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdSave)
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.PicMandatoryField6)
        Me.Controls.Add(Me.PicMandatoryField5)
        Me.Controls.Add(Me.PicMandatoryField4)
        Me.Controls.Add(Me.PicMandatoryField3)
        Me.Controls.Add(Me.CmbNat)
        Me.Controls.Add(Me.CmbResident)
        Me.Controls.Add(Me.TxtDatFin)
        Me.Controls.Add(Me.MetroLabel10)
        Me.Controls.Add(Me.TxtResp)
        Me.Controls.Add(Me.TxtAct)
        Me.Controls.Add(Me.MetroLabel11)
        Me.Controls.Add(Me.MetroLabel12)
        Me.Controls.Add(Me.TxtDatDeb)
        Me.Controls.Add(Me.MetroLabel13)
        Me.Controls.Add(Me.MetroLabel14)
        Me.Controls.Add(Me.MetroLabel15)
        Me.Controls.Add(Me.CmbTypeId)
        Me.Controls.Add(Me.MetroLabel8)
        Me.Controls.Add(Me.TxtId)
        Me.Controls.Add(Me.MetroLabel9)
        Me.Controls.Add(Me.Adr_Soc2TextBox)
        Me.Controls.Add(Me.MetroLabel7)
        Me.Controls.Add(Me.TxtCom)
        Me.Controls.Add(Me.Mail_SocTextBox)
        Me.Controls.Add(Me.MetroLabel5)
        Me.Controls.Add(Me.MetroLabel6)
        Me.Controls.Add(Me.Fax_SocTextBox)
        Me.Controls.Add(Me.Tel_SocTextBox)
        Me.Controls.Add(Me.MetroLabel3)
        Me.Controls.Add(Me.MetroLabel4)
        Me.Controls.Add(Me.Adr_SocTextBox)
        Me.Controls.Add(Me.MetroLabel2)
        Me.Controls.Add(Me.PicPrimaryKey1)
        Me.Controls.Add(Me.PicMandatoryField2)
        Me.Controls.Add(Me.PicMandatoryField1)
        Me.Controls.Add(Me.TxtAbr)
        Me.Controls.Add(Me.Lib_SocTextBox)
        Me.Controls.Add(Me.Cod_socTextBox)
        Me.Controls.Add(Me.Lbl3)
        Me.Controls.Add(Me.Lbl2)
        Me.Controls.Add(Me.Lbl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveCompany"
        Me.Padding = New System.Windows.Forms.Padding(0, 49, 0, 0)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlHead.ResumeLayout(False)
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicMandatoryField1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtAbr As System.Windows.Forms.TextBox
    Friend WithEvents Lib_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Cod_socTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lbl3 As System.Windows.Forms.Label
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents Lbl1 As System.Windows.Forms.Label
    Friend WithEvents PicPrimaryKey1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtCom As System.Windows.Forms.TextBox
    Friend WithEvents Mail_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel5 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel6 As System.Windows.Forms.Label
    Friend WithEvents Fax_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tel_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel3 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel4 As System.Windows.Forms.Label
    Friend WithEvents Adr_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel2 As System.Windows.Forms.Label
    Friend WithEvents Adr_Soc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel7 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel8 As System.Windows.Forms.Label
    Friend WithEvents TxtId As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel9 As System.Windows.Forms.Label
    Friend WithEvents CmbTypeId As System.Windows.Forms.ComboBox
    Friend WithEvents TxtDatFin As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel10 As System.Windows.Forms.Label
    Friend WithEvents TxtResp As System.Windows.Forms.TextBox
    Friend WithEvents TxtAct As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel11 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel12 As System.Windows.Forms.Label
    Friend WithEvents TxtDatDeb As System.Windows.Forms.TextBox
    Friend WithEvents MetroLabel13 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel14 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel15 As System.Windows.Forms.Label
    Friend WithEvents CmbNat As System.Windows.Forms.ComboBox
    Friend WithEvents CmbResident As System.Windows.Forms.ComboBox
    Friend WithEvents PicMandatoryField6 As System.Windows.Forms.PictureBox
    Friend WithEvents PicMandatoryField5 As System.Windows.Forms.PictureBox
    Friend WithEvents PicMandatoryField4 As System.Windows.Forms.PictureBox
    Friend WithEvents PicMandatoryField3 As System.Windows.Forms.PictureBox
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
    Friend WithEvents CmdCancel As System.Windows.Forms.Button
    Friend WithEvents CmdSave As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
