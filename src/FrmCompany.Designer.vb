<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCompany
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TblSocieteDataGridView = New System.Windows.Forms.DataGridView()
        Me.Cod_Soc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LibSocDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Abr_Soc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Adr_Soc1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Adr_Soc2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblSocieteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TaxDataSet = New GalvoZo.TaxDataSet()
        Me.TblSocieteBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdAdd = New System.Windows.Forms.ToolStripButton()
        Me.CmdLogo = New System.Windows.Forms.ToolStripButton()
        Me.CmdEdit = New System.Windows.Forms.ToolStripButton()
        Me.CmdDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdDefaultCompany = New System.Windows.Forms.ToolStripButton()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.TimerAffichage = New System.Windows.Forms.Timer(Me.components)
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.MetroPanel2 = New System.Windows.Forms.Panel()
        Me.LOGOPictureBox = New System.Windows.Forms.PictureBox()
        Me.MetroPanel1 = New System.Windows.Forms.Panel()
        Me.LinkMail = New System.Windows.Forms.LinkLabel()
        Me.LblCom = New System.Windows.Forms.Label()
        Me.MetroLabel9 = New System.Windows.Forms.Label()
        Me.LblNat = New System.Windows.Forms.Label()
        Me.LblDateDeb = New System.Windows.Forms.Label()
        Me.LblDateFin = New System.Windows.Forms.Label()
        Me.LblAct = New System.Windows.Forms.Label()
        Me.LblResp = New System.Windows.Forms.Label()
        Me.MetroLabel15 = New System.Windows.Forms.Label()
        Me.MetroLabel16 = New System.Windows.Forms.Label()
        Me.MetroLabel17 = New System.Windows.Forms.Label()
        Me.MetroLabel18 = New System.Windows.Forms.Label()
        Me.MetroLabel19 = New System.Windows.Forms.Label()
        Me.LblResident = New System.Windows.Forms.Label()
        Me.MetroLabel7 = New System.Windows.Forms.Label()
        Me.LblTel = New System.Windows.Forms.Label()
        Me.LblFax = New System.Windows.Forms.Label()
        Me.LblId = New System.Windows.Forms.Label()
        Me.LblType = New System.Windows.Forms.Label()
        Me.MetroLabel5 = New System.Windows.Forms.Label()
        Me.MetroLabel3 = New System.Windows.Forms.Label()
        Me.MetroLabel4 = New System.Windows.Forms.Label()
        Me.MetroLabel2 = New System.Windows.Forms.Label()
        Me.MetroLabel1 = New System.Windows.Forms.Label()
        Me.TblSocieteTableAdapter = New GalvoZo.TaxDataSetTableAdapters.TblSocieteTableAdapter()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PicIcon = New System.Windows.Forms.PictureBox()
        CType(Me.TblSocieteDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSocieteBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblSocieteBindingNavigator.SuspendLayout()
        Me.MetroPanel2.SuspendLayout()
        CType(Me.LOGOPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroPanel1.SuspendLayout()
        Me.PnlHead.SuspendLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TblSocieteDataGridView
        '
        Me.TblSocieteDataGridView.AllowUserToAddRows = False
        Me.TblSocieteDataGridView.AllowUserToDeleteRows = False
        Me.TblSocieteDataGridView.AllowUserToResizeRows = False
        Me.TblSocieteDataGridView.AutoGenerateColumns = False
        Me.TblSocieteDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblSocieteDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblSocieteDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.TblSocieteDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblSocieteDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TblSocieteDataGridView.ColumnHeadersHeight = 25
        Me.TblSocieteDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cod_Soc, Me.LibSocDataGridViewTextBoxColumn, Me.Abr_Soc, Me.Adr_Soc1, Me.Adr_Soc2})
        Me.TblSocieteDataGridView.DataSource = Me.TblSocieteBindingSource
        Me.TblSocieteDataGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.TblSocieteDataGridView.EnableHeadersVisualStyles = False
        Me.TblSocieteDataGridView.GridColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TblSocieteDataGridView.Location = New System.Drawing.Point(0, 88)
        Me.TblSocieteDataGridView.MultiSelect = False
        Me.TblSocieteDataGridView.Name = "TblSocieteDataGridView"
        Me.TblSocieteDataGridView.ReadOnly = True
        Me.TblSocieteDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.TblSocieteDataGridView.RowHeadersWidth = 25
        Me.TblSocieteDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TblSocieteDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblSocieteDataGridView.Size = New System.Drawing.Size(815, 225)
        Me.TblSocieteDataGridView.TabIndex = 681
        '
        'Cod_Soc
        '
        Me.Cod_Soc.DataPropertyName = "Cod_Soc"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod_Soc.DefaultCellStyle = DataGridViewCellStyle2
        Me.Cod_Soc.HeaderText = "Code"
        Me.Cod_Soc.Name = "Cod_Soc"
        Me.Cod_Soc.ReadOnly = True
        Me.Cod_Soc.ToolTipText = "Code"
        Me.Cod_Soc.Width = 70
        '
        'LibSocDataGridViewTextBoxColumn
        '
        Me.LibSocDataGridViewTextBoxColumn.DataPropertyName = "Lib_Soc"
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibSocDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.LibSocDataGridViewTextBoxColumn.HeaderText = "Libellé"
        Me.LibSocDataGridViewTextBoxColumn.Name = "LibSocDataGridViewTextBoxColumn"
        Me.LibSocDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibSocDataGridViewTextBoxColumn.ToolTipText = "Libellé"
        Me.LibSocDataGridViewTextBoxColumn.Width = 200
        '
        'Abr_Soc
        '
        Me.Abr_Soc.DataPropertyName = "Abr_Soc"
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Abr_Soc.DefaultCellStyle = DataGridViewCellStyle4
        Me.Abr_Soc.HeaderText = "Abréviation"
        Me.Abr_Soc.Name = "Abr_Soc"
        Me.Abr_Soc.ReadOnly = True
        Me.Abr_Soc.ToolTipText = "Abréviation"
        '
        'Adr_Soc1
        '
        Me.Adr_Soc1.DataPropertyName = "Adr_Soc1"
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adr_Soc1.DefaultCellStyle = DataGridViewCellStyle5
        Me.Adr_Soc1.HeaderText = "Adresse 1"
        Me.Adr_Soc1.Name = "Adr_Soc1"
        Me.Adr_Soc1.ReadOnly = True
        Me.Adr_Soc1.ToolTipText = "Adresse 1"
        Me.Adr_Soc1.Width = 200
        '
        'Adr_Soc2
        '
        Me.Adr_Soc2.DataPropertyName = "Adr_Soc2"
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Adr_Soc2.DefaultCellStyle = DataGridViewCellStyle6
        Me.Adr_Soc2.HeaderText = "Adresse 2"
        Me.Adr_Soc2.Name = "Adr_Soc2"
        Me.Adr_Soc2.ReadOnly = True
        Me.Adr_Soc2.ToolTipText = "Adresse 2"
        Me.Adr_Soc2.Width = 200
        '
        'TblSocieteBindingSource
        '
        Me.TblSocieteBindingSource.DataMember = "TblSociete"
        Me.TblSocieteBindingSource.DataSource = Me.TaxDataSet
        '
        'TaxDataSet
        '
        Me.TaxDataSet.DataSetName = "TaxDataSet"
        Me.TaxDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSocieteBindingNavigator
        '
        Me.TblSocieteBindingNavigator.AddNewItem = Nothing
        Me.TblSocieteBindingNavigator.BackColor = System.Drawing.Color.White
        Me.TblSocieteBindingNavigator.BindingSource = Me.TblSocieteBindingSource
        Me.TblSocieteBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblSocieteBindingNavigator.CountItemFormat = "de {0}"
        Me.TblSocieteBindingNavigator.DeleteItem = Nothing
        Me.TblSocieteBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblSocieteBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdAdd, Me.CmdLogo, Me.CmdEdit, Me.CmdDelete, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CmdDefaultCompany, Me.CmdRefresh, Me.ToolStripSeparator2, Me.CmdExit})
        Me.TblSocieteBindingNavigator.Location = New System.Drawing.Point(0, 49)
        Me.TblSocieteBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblSocieteBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblSocieteBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblSocieteBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblSocieteBindingNavigator.Name = "TblSocieteBindingNavigator"
        Me.TblSocieteBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblSocieteBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TblSocieteBindingNavigator.Size = New System.Drawing.Size(815, 39)
        Me.TblSocieteBindingNavigator.TabIndex = 680
        Me.TblSocieteBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(41, 36)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'CmdAdd
        '
        Me.CmdAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdAdd.Image = My.Resources.Resources.addmetroblack32
        Me.CmdAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAdd.Name = "CmdAdd"
        Me.CmdAdd.RightToLeftAutoMirrorImage = True
        Me.CmdAdd.Size = New System.Drawing.Size(36, 36)
        Me.CmdAdd.Text = "Ajouter nouveau"
        '
        'CmdLogo
        '
        Me.CmdLogo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdLogo.Image = My.Resources.Resources.addlogometroblack32
        Me.CmdLogo.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdLogo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdLogo.Name = "CmdLogo"
        Me.CmdLogo.Size = New System.Drawing.Size(36, 36)
        Me.CmdLogo.Text = "Logo"
        '
        'CmdEdit
        '
        Me.CmdEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdEdit.Image = My.Resources.Resources.editmetroblack32
        Me.CmdEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(36, 36)
        Me.CmdEdit.Text = "Modifier"
        '
        'CmdDelete
        '
        Me.CmdDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdDelete.Image = My.Resources.Resources.deletemetroblack32
        Me.CmdDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDelete.Name = "CmdDelete"
        Me.CmdDelete.RightToLeftAutoMirrorImage = True
        Me.CmdDelete.Size = New System.Drawing.Size(36, 36)
        Me.CmdDelete.Text = "Supprimer"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.firstmetroblack32
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.previewmetroblack32
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.nextmetroblack32
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.lastmetroblack32
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'CmdDefaultCompany
        '
        Me.CmdDefaultCompany.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdDefaultCompany.ForeColor = System.Drawing.Color.DimGray
        Me.CmdDefaultCompany.Image = My.Resources.Resources.defaultmetroblack32
        Me.CmdDefaultCompany.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDefaultCompany.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdDefaultCompany.Name = "CmdDefaultCompany"
        Me.CmdDefaultCompany.Size = New System.Drawing.Size(102, 36)
        Me.CmdDefaultCompany.Text = My.MySettings.Default.default_company
        Me.CmdDefaultCompany.ToolTipText = "Société par défaut"
        '
        'CmdRefresh
        '
        Me.CmdRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdRefresh.Image = My.Resources.Resources.refreshmetroblack32
        Me.CmdRefresh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(36, 36)
        Me.CmdRefresh.Text = "Actualiser"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator2.Visible = False
        '
        'CmdExit
        '
        Me.CmdExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdExit.Image = My.Resources.Resources.exitmetroblack32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(36, 36)
        Me.CmdExit.Text = "Quitter"
        Me.CmdExit.Visible = False
        '
        'TimerAffichage
        '
        Me.TimerAffichage.Enabled = True
        Me.TimerAffichage.Interval = 35
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Logo"
        Me.DataGridViewImageColumn1.HeaderText = "Logo"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.DataPropertyName = "Logo"
        Me.DataGridViewImageColumn2.HeaderText = "Logo"
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        '
        'MetroPanel2
        '
        Me.MetroPanel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MetroPanel2.Controls.Add(Me.LOGOPictureBox)
        Me.MetroPanel2.Location = New System.Drawing.Point(595, 321)
        Me.MetroPanel2.Name = "MetroPanel2"
        Me.MetroPanel2.Size = New System.Drawing.Size(215, 172)
        Me.MetroPanel2.TabIndex = 683
        '
        'LOGOPictureBox
        '
        Me.LOGOPictureBox.BackColor = System.Drawing.Color.White
        Me.LOGOPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.TblSocieteBindingSource, "Logo", True))
        Me.LOGOPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LOGOPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.LOGOPictureBox.Name = "LOGOPictureBox"
        Me.LOGOPictureBox.Size = New System.Drawing.Size(213, 170)
        Me.LOGOPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.LOGOPictureBox.TabIndex = 2
        Me.LOGOPictureBox.TabStop = False
        '
        'MetroPanel1
        '
        Me.MetroPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MetroPanel1.Controls.Add(Me.LinkMail)
        Me.MetroPanel1.Controls.Add(Me.LblCom)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel9)
        Me.MetroPanel1.Controls.Add(Me.LblNat)
        Me.MetroPanel1.Controls.Add(Me.LblDateDeb)
        Me.MetroPanel1.Controls.Add(Me.LblDateFin)
        Me.MetroPanel1.Controls.Add(Me.LblAct)
        Me.MetroPanel1.Controls.Add(Me.LblResp)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel15)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel16)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel17)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel18)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel19)
        Me.MetroPanel1.Controls.Add(Me.LblResident)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel7)
        Me.MetroPanel1.Controls.Add(Me.LblTel)
        Me.MetroPanel1.Controls.Add(Me.LblFax)
        Me.MetroPanel1.Controls.Add(Me.LblId)
        Me.MetroPanel1.Controls.Add(Me.LblType)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel5)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel3)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel4)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel2)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel1)
        Me.MetroPanel1.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroPanel1.Location = New System.Drawing.Point(5, 321)
        Me.MetroPanel1.Name = "MetroPanel1"
        Me.MetroPanel1.Size = New System.Drawing.Size(583, 172)
        Me.MetroPanel1.TabIndex = 682
        '
        'LinkMail
        '
        Me.LinkMail.AutoSize = True
        Me.LinkMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Mail_Soc", True))
        Me.LinkMail.Location = New System.Drawing.Point(103, 60)
        Me.LinkMail.Name = "LinkMail"
        Me.LinkMail.Size = New System.Drawing.Size(0, 17)
        Me.LinkMail.TabIndex = 684
        Me.LinkMail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblCom
        '
        Me.LblCom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Com_Soc", True))
        Me.LblCom.Location = New System.Drawing.Point(388, 143)
        Me.LblCom.Name = "LblCom"
        Me.LblCom.Size = New System.Drawing.Size(180, 23)
        Me.LblCom.TabIndex = 25
        Me.LblCom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Location = New System.Drawing.Point(291, 147)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(92, 17)
        Me.MetroLabel9.TabIndex = 24
        Me.MetroLabel9.Text = "&Commissaire. :"
        '
        'LblNat
        '
        Me.LblNat.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblSocieteBindingSource, "Nat_Soc", True))
        Me.LblNat.Location = New System.Drawing.Point(388, 4)
        Me.LblNat.Name = "LblNat"
        Me.LblNat.Size = New System.Drawing.Size(180, 23)
        Me.LblNat.TabIndex = 23
        Me.LblNat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDateDeb
        '
        Me.LblDateDeb.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Dat_Deb", True))
        Me.LblDateDeb.Location = New System.Drawing.Point(388, 32)
        Me.LblDateDeb.Name = "LblDateDeb"
        Me.LblDateDeb.Size = New System.Drawing.Size(180, 23)
        Me.LblDateDeb.TabIndex = 22
        Me.LblDateDeb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblDateFin
        '
        Me.LblDateFin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Dat_Fin", True))
        Me.LblDateFin.Location = New System.Drawing.Point(388, 60)
        Me.LblDateFin.Name = "LblDateFin"
        Me.LblDateFin.Size = New System.Drawing.Size(180, 23)
        Me.LblDateFin.TabIndex = 21
        Me.LblDateFin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblAct
        '
        Me.LblAct.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Act_Soc", True))
        Me.LblAct.Location = New System.Drawing.Point(388, 88)
        Me.LblAct.Name = "LblAct"
        Me.LblAct.Size = New System.Drawing.Size(180, 23)
        Me.LblAct.TabIndex = 20
        Me.LblAct.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblResp
        '
        Me.LblResp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Resp_Soc", True))
        Me.LblResp.Location = New System.Drawing.Point(388, 116)
        Me.LblResp.Name = "LblResp"
        Me.LblResp.Size = New System.Drawing.Size(180, 23)
        Me.LblResp.TabIndex = 19
        Me.LblResp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroLabel15
        '
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.Location = New System.Drawing.Point(291, 120)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(56, 17)
        Me.MetroLabel15.TabIndex = 18
        Me.MetroLabel15.Text = "&Gérant :"
        '
        'MetroLabel16
        '
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.Location = New System.Drawing.Point(291, 92)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(63, 17)
        Me.MetroLabel16.TabIndex = 17
        Me.MetroLabel16.Text = "&Activité :"
        '
        'MetroLabel17
        '
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.Location = New System.Drawing.Point(291, 64)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(93, 17)
        Me.MetroLabel17.TabIndex = 16
        Me.MetroLabel17.Text = "&Date déb Fin. :"
        '
        'MetroLabel18
        '
        Me.MetroLabel18.AutoSize = True
        Me.MetroLabel18.Location = New System.Drawing.Point(291, 36)
        Me.MetroLabel18.Name = "MetroLabel18"
        Me.MetroLabel18.Size = New System.Drawing.Size(89, 17)
        Me.MetroLabel18.TabIndex = 15
        Me.MetroLabel18.Text = "&Date déb Ex. :"
        '
        'MetroLabel19
        '
        Me.MetroLabel19.AutoSize = True
        Me.MetroLabel19.Location = New System.Drawing.Point(291, 8)
        Me.MetroLabel19.Name = "MetroLabel19"
        Me.MetroLabel19.Size = New System.Drawing.Size(90, 17)
        Me.MetroLabel19.TabIndex = 14
        Me.MetroLabel19.Text = "&Nature étab. :"
        '
        'LblResident
        '
        Me.LblResident.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblSocieteBindingSource, "Res_Soc", True))
        Me.LblResident.Location = New System.Drawing.Point(103, 143)
        Me.LblResident.Name = "LblResident"
        Me.LblResident.Size = New System.Drawing.Size(180, 23)
        Me.LblResident.TabIndex = 13
        Me.LblResident.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(6, 147)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(65, 17)
        Me.MetroLabel7.TabIndex = 12
        Me.MetroLabel7.Text = "&Résident :"
        '
        'LblTel
        '
        Me.LblTel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Tel_Soc", True))
        Me.LblTel.Location = New System.Drawing.Point(103, 4)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(180, 23)
        Me.LblTel.TabIndex = 11
        Me.LblTel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFax
        '
        Me.LblFax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Fax_Soc", True))
        Me.LblFax.Location = New System.Drawing.Point(103, 32)
        Me.LblFax.Name = "LblFax"
        Me.LblFax.Size = New System.Drawing.Size(180, 23)
        Me.LblFax.TabIndex = 10
        Me.LblFax.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblId
        '
        Me.LblId.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Id_Soc", True))
        Me.LblId.Location = New System.Drawing.Point(103, 88)
        Me.LblId.Name = "LblId"
        Me.LblId.Size = New System.Drawing.Size(180, 23)
        Me.LblId.TabIndex = 8
        Me.LblId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblType
        '
        Me.LblType.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblSocieteBindingSource, "Type_Id", True))
        Me.LblType.Location = New System.Drawing.Point(103, 116)
        Me.LblType.Name = "LblType"
        Me.LblType.Size = New System.Drawing.Size(180, 23)
        Me.LblType.TabIndex = 7
        Me.LblType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(6, 120)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(88, 17)
        Me.MetroLabel5.TabIndex = 6
        Me.MetroLabel5.Text = "&Type identifi. :"
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(6, 92)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(75, 17)
        Me.MetroLabel3.TabIndex = 5
        Me.MetroLabel3.Text = "&Identifiant :"
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(6, 64)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(49, 17)
        Me.MetroLabel4.TabIndex = 4
        Me.MetroLabel4.Text = "&E-mail :"
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(6, 36)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(34, 17)
        Me.MetroLabel2.TabIndex = 3
        Me.MetroLabel2.Text = "&Fax :"
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(6, 8)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(30, 17)
        Me.MetroLabel1.TabIndex = 2
        Me.MetroLabel1.Text = "&Tél :"
        '
        'TblSocieteTableAdapter
        '
        Me.TblSocieteTableAdapter.ClearBeforeFill = True
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PnlHead.Controls.Add(Me.BtnExit)
        Me.PnlHead.Controls.Add(Me.LblTitle)
        Me.PnlHead.Controls.Add(Me.PicIcon)
        Me.PnlHead.Location = New System.Drawing.Point(0, 0)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(815, 49)
        Me.PnlHead.TabIndex = 690
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.White
        Me.BtnExit.Image = My.Resources.Resources.exitmetrowhite32
        Me.BtnExit.Location = New System.Drawing.Point(771, 4)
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
        Me.LblTitle.Size = New System.Drawing.Size(353, 32)
        Me.LblTitle.TabIndex = 689
        Me.LblTitle.Text = "Sociétés"
        Me.LblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicIcon
        '
        Me.PicIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PicIcon.Image = My.Resources.Resources.companymetrowhite32
        Me.PicIcon.Location = New System.Drawing.Point(4, 8)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(32, 32)
        Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIcon.TabIndex = 688
        Me.PicIcon.TabStop = False
        '
        'FrmCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(815, 502)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.TblSocieteDataGridView)
        Me.Controls.Add(Me.MetroPanel2)
        Me.Controls.Add(Me.MetroPanel1)
        Me.Controls.Add(Me.TblSocieteBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmCompany"
        Me.Padding = New System.Windows.Forms.Padding(0, 49, 0, 0)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = ""
        CType(Me.TblSocieteDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSocieteBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblSocieteBindingNavigator.ResumeLayout(False)
        Me.TblSocieteBindingNavigator.PerformLayout()
        Me.MetroPanel2.ResumeLayout(False)
        CType(Me.LOGOPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroPanel1.ResumeLayout(False)
        Me.MetroPanel1.PerformLayout()
        Me.PnlHead.ResumeLayout(False)
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TblSocieteDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TblSocieteBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CmdAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdLogo As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdDefaultCompany As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents TimerAffichage As System.Windows.Forms.Timer
    Friend WithEvents TaxDataSet As GalvoZo.TaxDataSet
    Friend WithEvents TblSocieteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSocieteTableAdapter As GalvoZo.TaxDataSetTableAdapters.TblSocieteTableAdapter
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents MetroPanel2 As System.Windows.Forms.Panel
    Friend WithEvents LOGOPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents MetroPanel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkMail As System.Windows.Forms.LinkLabel
    Friend WithEvents LblCom As System.Windows.Forms.Label
    Friend WithEvents MetroLabel9 As System.Windows.Forms.Label
    Friend WithEvents LblNat As System.Windows.Forms.Label
    Friend WithEvents LblDateDeb As System.Windows.Forms.Label
    Friend WithEvents LblDateFin As System.Windows.Forms.Label
    Friend WithEvents LblAct As System.Windows.Forms.Label
    Friend WithEvents LblResp As System.Windows.Forms.Label
    Friend WithEvents MetroLabel15 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel16 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel17 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel18 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel19 As System.Windows.Forms.Label
    Friend WithEvents LblResident As System.Windows.Forms.Label
    Friend WithEvents MetroLabel7 As System.Windows.Forms.Label
    Friend WithEvents LblTel As System.Windows.Forms.Label
    Friend WithEvents LblFax As System.Windows.Forms.Label
    Friend WithEvents LblId As System.Windows.Forms.Label
    Friend WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents MetroLabel5 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel3 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel4 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel2 As System.Windows.Forms.Label
    Friend WithEvents MetroLabel1 As System.Windows.Forms.Label
    Friend WithEvents CodsocDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
    Friend WithEvents Cod_Soc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibSocDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Abr_Soc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Adr_Soc1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Adr_Soc2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
