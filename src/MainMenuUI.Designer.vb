<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainMenuUI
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
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnActivation = New System.Windows.Forms.Button()
        Me.LblTitle = New System.Windows.Forms.Label()
        Me.PicIcon = New System.Windows.Forms.PictureBox()
        Me.PnlMenu = New System.Windows.Forms.Panel()
        Me.BtnCompany = New System.Windows.Forms.Button()
        Me.BtnExercices = New System.Windows.Forms.Button()
        Me.BtnDocuments = New System.Windows.Forms.Button()
        Me.BtnRubriques = New System.Windows.Forms.Button()
        Me.BtnRubCpt = New System.Windows.Forms.Button()
        Me.BtnBalance = New System.Windows.Forms.Button()
        Me.BtnReportData = New System.Windows.Forms.Button()
        Me.BtnUpdates = New System.Windows.Forms.Button()
        Me.BtnAdmin = New System.Windows.Forms.Button()
        Me.BtnAbout = New System.Windows.Forms.Button()
        Me.PnlChoice = New System.Windows.Forms.Panel()
        Me.LblSoc = New System.Windows.Forms.Label()
        Me.LblEx = New System.Windows.Forms.Label()
        Me.LblDoc = New System.Windows.Forms.Label()
        Me.CmbSoc = New System.Windows.Forms.ComboBox()
        Me.CmbEx = New System.Windows.Forms.ComboBox()
        Me.CmbDoc = New System.Windows.Forms.ComboBox()
        Me.CmdRefresh = New System.Windows.Forms.Button()
        Me.V_DataDataGridView = New System.Windows.Forms.DataGridView()
        Me.Cod_Rub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Lib_Rub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mnt_Rub = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.V_DataBindingNavigator = New System.Windows.Forms.BindingNavigator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.TaxDataSet = New GalvoZo.TaxDataSet()
        Me.TblSocieteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblExerciceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblDocumentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_DataBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSocieteTableAdapter = New GalvoZo.TaxDataSetTableAdapters.TblSocieteTableAdapter()
        Me.TblExerciceTableAdapter = New GalvoZo.TaxDataSetTableAdapters.TblExerciceTableAdapter()
        Me.TblDocumentTableAdapter = New GalvoZo.TaxDataSetTableAdapters.TblDocumentTableAdapter()
        Me.V_DataTableAdapter = New GalvoZo.TaxDataSetTableAdapters.V_DataTableAdapter()
        Me.PnlHead.SuspendLayout()
        Me.PnlMenu.SuspendLayout()
        Me.PnlChoice.SuspendLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_DataDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_DataBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblExerciceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblDocumentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_DataBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.V_DataBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PnlHead.Controls.Add(Me.BtnActivation)
        Me.PnlHead.Controls.Add(Me.BtnExit)
        Me.PnlHead.Controls.Add(Me.LblTitle)
        Me.PnlHead.Controls.Add(Me.PicIcon)
        Me.PnlHead.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(980, 49)
        '
        'BtnExit
        '
        Me.BtnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Image = My.Resources.Resources.exitmetrowhite32
        Me.BtnExit.Location = New System.Drawing.Point(936, 4)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(40, 40)
        '
        'BtnActivation
        '
        Me.BtnActivation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnActivation.FlatAppearance.BorderSize = 0
        Me.BtnActivation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnActivation.Image = My.Resources.Resources.activationmetrowhite32
        Me.BtnActivation.Location = New System.Drawing.Point(892, 4)
        Me.BtnActivation.Name = "BtnActivation"
        Me.BtnActivation.Size = New System.Drawing.Size(40, 40)
        '
        'LblTitle
        '
        Me.LblTitle.Font = New System.Drawing.Font("Century Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitle.ForeColor = System.Drawing.Color.White
        Me.LblTitle.Location = New System.Drawing.Point(39, 8)
        Me.LblTitle.Name = "LblTitle"
        Me.LblTitle.Size = New System.Drawing.Size(800, 32)
        Me.LblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PicIcon
        '
        Me.PicIcon.Image = My.Resources.Resources.liasseuiwhite32
        Me.PicIcon.Location = New System.Drawing.Point(4, 8)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(32, 32)
        Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicIcon.TabStop = False
        '
        'PnlMenu
        '
        Me.PnlMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(112, Byte), Integer), CType(CType(196, Byte), Integer))
        Me.PnlMenu.Controls.Add(Me.BtnAbout)
        Me.PnlMenu.Controls.Add(Me.BtnAdmin)
        Me.PnlMenu.Controls.Add(Me.BtnUpdates)
        Me.PnlMenu.Controls.Add(Me.BtnReportData)
        Me.PnlMenu.Controls.Add(Me.BtnBalance)
        Me.PnlMenu.Controls.Add(Me.BtnRubCpt)
        Me.PnlMenu.Controls.Add(Me.BtnRubriques)
        Me.PnlMenu.Controls.Add(Me.BtnDocuments)
        Me.PnlMenu.Controls.Add(Me.BtnExercices)
        Me.PnlMenu.Controls.Add(Me.BtnCompany)
        Me.PnlMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.PnlMenu.Name = "PnlMenu"
        Me.PnlMenu.Size = New System.Drawing.Size(200, 551)
        '
        'BtnCompany
        '
        Me.BtnCompany.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnCompany.FlatAppearance.BorderSize = 0
        Me.BtnCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCompany.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnCompany.ForeColor = System.Drawing.Color.White
        Me.BtnCompany.Image = My.Resources.Resources.companymetrowhite32
        Me.BtnCompany.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCompany.Name = "BtnCompany"
        Me.BtnCompany.Size = New System.Drawing.Size(200, 44)
        Me.BtnCompany.TabIndex = 20
        Me.BtnCompany.Text = "Sociétés"
        Me.BtnCompany.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BtnExercices
        '
        Me.BtnExercices.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnExercices.FlatAppearance.BorderSize = 0
        Me.BtnExercices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExercices.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnExercices.ForeColor = System.Drawing.Color.White
        Me.BtnExercices.Image = My.Resources.Resources.exercicemetrowhite32
        Me.BtnExercices.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExercices.Name = "BtnExercices"
        Me.BtnExercices.Size = New System.Drawing.Size(200, 44)
        Me.BtnExercices.TabIndex = 21
        Me.BtnExercices.Text = "Exercices"
        Me.BtnExercices.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BtnDocuments
        '
        Me.BtnDocuments.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnDocuments.FlatAppearance.BorderSize = 0
        Me.BtnDocuments.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDocuments.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnDocuments.ForeColor = System.Drawing.Color.White
        Me.BtnDocuments.Image = My.Resources.Resources.ducumentsmetrowhite32
        Me.BtnDocuments.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnDocuments.Name = "BtnDocuments"
        Me.BtnDocuments.Size = New System.Drawing.Size(200, 44)
        Me.BtnDocuments.TabIndex = 22
        Me.BtnDocuments.Text = "Documents"
        Me.BtnDocuments.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BtnRubriques
        '
        Me.BtnRubriques.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnRubriques.FlatAppearance.BorderSize = 0
        Me.BtnRubriques.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRubriques.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnRubriques.ForeColor = System.Drawing.Color.White
        Me.BtnRubriques.Image = My.Resources.Resources.topicmetrowhite32
        Me.BtnRubriques.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnRubriques.Name = "BtnRubriques"
        Me.BtnRubriques.Size = New System.Drawing.Size(200, 44)
        Me.BtnRubriques.TabIndex = 23
        Me.BtnRubriques.Text = "Rubriques"
        Me.BtnRubriques.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BtnRubCpt
        '
        Me.BtnRubCpt.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnRubCpt.FlatAppearance.BorderSize = 0
        Me.BtnRubCpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRubCpt.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnRubCpt.ForeColor = System.Drawing.Color.White
        Me.BtnRubCpt.Image = My.Resources.Resources.accountswhite32
        Me.BtnRubCpt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnRubCpt.Name = "BtnRubCpt"
        Me.BtnRubCpt.Size = New System.Drawing.Size(200, 44)
        Me.BtnRubCpt.TabIndex = 24
        Me.BtnRubCpt.Text = "Liaisons comptes"
        Me.BtnRubCpt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BtnBalance
        '
        Me.BtnBalance.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnBalance.FlatAppearance.BorderSize = 0
        Me.BtnBalance.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnBalance.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnBalance.ForeColor = System.Drawing.Color.White
        Me.BtnBalance.Image = My.Resources.Resources.balancewhite32
        Me.BtnBalance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnBalance.Name = "BtnBalance"
        Me.BtnBalance.Size = New System.Drawing.Size(200, 44)
        Me.BtnBalance.TabIndex = 25
        Me.BtnBalance.Text = "Balance"
        Me.BtnBalance.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BtnReportData
        '
        Me.BtnReportData.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnReportData.FlatAppearance.BorderSize = 0
        Me.BtnReportData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReportData.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnReportData.ForeColor = System.Drawing.Color.White
        Me.BtnReportData.Image = My.Resources.Resources.printmetrowhite32
        Me.BtnReportData.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnReportData.Name = "BtnReportData"
        Me.BtnReportData.Size = New System.Drawing.Size(200, 44)
        Me.BtnReportData.TabIndex = 26
        Me.BtnReportData.Text = "État du document"
        Me.BtnReportData.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BtnUpdates
        '
        Me.BtnUpdates.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnUpdates.FlatAppearance.BorderSize = 0
        Me.BtnUpdates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnUpdates.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnUpdates.ForeColor = System.Drawing.Color.White
        Me.BtnUpdates.Image = My.Resources.Resources.updatesmetrowhite32
        Me.BtnUpdates.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnUpdates.Name = "BtnUpdates"
        Me.BtnUpdates.Size = New System.Drawing.Size(200, 44)
        Me.BtnUpdates.TabIndex = 27
        Me.BtnUpdates.Text = "Mises à jour"
        Me.BtnUpdates.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BtnAdmin
        '
        Me.BtnAdmin.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnAdmin.FlatAppearance.BorderSize = 0
        Me.BtnAdmin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAdmin.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnAdmin.ForeColor = System.Drawing.Color.White
        Me.BtnAdmin.Image = My.Resources.Resources.administrationmetrowhite32
        Me.BtnAdmin.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAdmin.Name = "BtnAdmin"
        Me.BtnAdmin.Size = New System.Drawing.Size(200, 44)
        Me.BtnAdmin.TabIndex = 28
        Me.BtnAdmin.Text = "Administration"
        Me.BtnAdmin.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'BtnAbout
        '
        Me.BtnAbout.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnAbout.FlatAppearance.BorderSize = 0
        Me.BtnAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAbout.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.BtnAbout.ForeColor = System.Drawing.Color.White
        Me.BtnAbout.Image = My.Resources.Resources.aboutmetrowhite32
        Me.BtnAbout.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnAbout.Name = "BtnAbout"
        Me.BtnAbout.Size = New System.Drawing.Size(200, 44)
        Me.BtnAbout.TabIndex = 29
        Me.BtnAbout.Text = "À propos"
        Me.BtnAbout.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'PnlChoice
        '
        Me.PnlChoice.Controls.Add(Me.CmdRefresh)
        Me.PnlChoice.Controls.Add(Me.CmbDoc)
        Me.PnlChoice.Controls.Add(Me.CmbEx)
        Me.PnlChoice.Controls.Add(Me.CmbSoc)
        Me.PnlChoice.Controls.Add(Me.LblDoc)
        Me.PnlChoice.Controls.Add(Me.LblEx)
        Me.PnlChoice.Controls.Add(Me.LblSoc)
        Me.PnlChoice.Dock = System.Windows.Forms.DockStyle.Top
        Me.PnlChoice.Name = "PnlChoice"
        Me.PnlChoice.Size = New System.Drawing.Size(780, 60)
        '
        'LblSoc
        '
        Me.LblSoc.AutoSize = True
        Me.LblSoc.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.LblSoc.Location = New System.Drawing.Point(10, 8)
        Me.LblSoc.Name = "LblSoc"
        Me.LblSoc.Text = "Société :"
        '
        'LblEx
        '
        Me.LblEx.AutoSize = True
        Me.LblEx.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.LblEx.Location = New System.Drawing.Point(270, 8)
        Me.LblEx.Name = "LblEx"
        Me.LblEx.Text = "Exercice :"
        '
        'LblDoc
        '
        Me.LblDoc.AutoSize = True
        Me.LblDoc.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.LblDoc.Location = New System.Drawing.Point(450, 8)
        Me.LblDoc.Name = "LblDoc"
        Me.LblDoc.Text = "Document :"
        '
        'CmbSoc
        '
        Me.CmbSoc.DataSource = Me.TblSocieteBindingSource
        Me.CmbSoc.DisplayMember = "Lib_Soc"
        Me.CmbSoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSoc.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.CmbSoc.Location = New System.Drawing.Point(10, 28)
        Me.CmbSoc.Name = "CmbSoc"
        Me.CmbSoc.Size = New System.Drawing.Size(250, 24)
        Me.CmbSoc.TabIndex = 0
        Me.CmbSoc.ValueMember = "Cod_Soc"
        '
        'CmbEx
        '
        Me.CmbEx.DataSource = Me.TblExerciceBindingSource
        Me.CmbEx.DisplayMember = "Lib_Ex"
        Me.CmbEx.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEx.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.CmbEx.Location = New System.Drawing.Point(270, 28)
        Me.CmbEx.Name = "CmbEx"
        Me.CmbEx.Size = New System.Drawing.Size(170, 24)
        Me.CmbEx.TabIndex = 1
        Me.CmbEx.ValueMember = "Lib_Ex"
        '
        'CmbDoc
        '
        Me.CmbDoc.DataSource = Me.TblDocumentBindingSource
        Me.CmbDoc.DisplayMember = "Lib_Doc"
        Me.CmbDoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDoc.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.CmbDoc.Location = New System.Drawing.Point(450, 28)
        Me.CmbDoc.Name = "CmbDoc"
        Me.CmbDoc.Size = New System.Drawing.Size(220, 24)
        Me.CmbDoc.TabIndex = 2
        Me.CmbDoc.ValueMember = "Cod_Doc"
        '
        'CmdRefresh
        '
        Me.CmdRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmdRefresh.Font = New System.Drawing.Font("Century Gothic", 9.0!)
        Me.CmdRefresh.Image = My.Resources.Resources.refreshmetroblack32
        Me.CmdRefresh.Location = New System.Drawing.Point(680, 12)
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(90, 42)
        Me.CmdRefresh.TabIndex = 3
        Me.CmdRefresh.Text = "Afficher"
        Me.CmdRefresh.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        '
        'V_DataDataGridView
        '
        Me.V_DataDataGridView.AllowUserToAddRows = False
        Me.V_DataDataGridView.AllowUserToDeleteRows = False
        Me.V_DataDataGridView.AutoGenerateColumns = False
        Me.V_DataDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.V_DataDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Cod_Rub, Me.Lib_Rub, Me.Mnt_Rub})
        Me.V_DataDataGridView.DataSource = Me.V_DataBindingSource
        Me.V_DataDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.V_DataDataGridView.Name = "V_DataDataGridView"
        Me.V_DataDataGridView.ReadOnly = True
        Me.V_DataDataGridView.RowHeadersVisible = False
        Me.V_DataDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Cod_Rub
        '
        Me.Cod_Rub.DataPropertyName = "Cod_Rub"
        Me.Cod_Rub.HeaderText = "Rubrique"
        Me.Cod_Rub.Name = "Cod_Rub"
        Me.Cod_Rub.ReadOnly = True
        Me.Cod_Rub.Width = 120
        '
        'Lib_Rub
        '
        Me.Lib_Rub.DataPropertyName = "Lib_Rub"
        Me.Lib_Rub.HeaderText = "Libellé"
        Me.Lib_Rub.Name = "Lib_Rub"
        Me.Lib_Rub.ReadOnly = True
        Me.Lib_Rub.Width = 420
        '
        'Mnt_Rub
        '
        Me.Mnt_Rub.DataPropertyName = "Mnt_Rub"
        Me.Mnt_Rub.HeaderText = "Montant"
        Me.Mnt_Rub.Name = "Mnt_Rub"
        Me.Mnt_Rub.ReadOnly = True
        Me.Mnt_Rub.Width = 150
        '
        'V_DataBindingNavigator
        '
        Me.V_DataBindingNavigator.AddNewItem = Nothing
        Me.V_DataBindingNavigator.BindingSource = Me.V_DataBindingSource
        Me.V_DataBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.V_DataBindingNavigator.CountItemFormat = "de {0}"
        Me.V_DataBindingNavigator.DeleteItem = Nothing
        Me.V_DataBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.V_DataBindingNavigator.Enabled = False
        Me.V_DataBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem})
        Me.V_DataBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.V_DataBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.V_DataBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.V_DataBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.V_DataBindingNavigator.Name = "V_DataBindingNavigator"
        Me.V_DataBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.firstmetroblack32
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.previewmetroblack32
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.nextmetroblack32
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.lastmetroblack32
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Text = "de {0}"
        '
        'TaxDataSet
        '
        Me.TaxDataSet.DataSetName = "TaxDataSet"
        Me.TaxDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSocieteBindingSource
        '
        Me.TblSocieteBindingSource.DataMember = "TblSociete"
        Me.TblSocieteBindingSource.DataSource = Me.TaxDataSet
        '
        'TblExerciceBindingSource
        '
        Me.TblExerciceBindingSource.DataMember = "TblExercice"
        Me.TblExerciceBindingSource.DataSource = Me.TaxDataSet
        '
        'TblDocumentBindingSource
        '
        Me.TblDocumentBindingSource.DataMember = "TblDocument"
        Me.TblDocumentBindingSource.DataSource = Me.TaxDataSet
        '
        'V_DataBindingSource
        '
        Me.V_DataBindingSource.DataMember = "V_Data"
        Me.V_DataBindingSource.DataSource = Me.TaxDataSet
        '
        'TblSocieteTableAdapter
        '
        Me.TblSocieteTableAdapter.ClearBeforeFill = True
        '
        'TblExerciceTableAdapter
        '
        Me.TblExerciceTableAdapter.ClearBeforeFill = True
        '
        'TblDocumentTableAdapter
        '
        Me.TblDocumentTableAdapter.ClearBeforeFill = True
        '
        'V_DataTableAdapter
        '
        Me.V_DataTableAdapter.ClearBeforeFill = True
        '
        'MainMenuUI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(980, 600)
        Me.Controls.Add(Me.V_DataDataGridView)
        Me.Controls.Add(Me.V_DataBindingNavigator)
        Me.Controls.Add(Me.PnlChoice)
        Me.Controls.Add(Me.PnlMenu)
        Me.Controls.Add(Me.PnlHead)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "MainMenuUI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GalvoZo"
        Me.PnlHead.ResumeLayout(False)
        Me.PnlMenu.ResumeLayout(False)
        Me.PnlChoice.ResumeLayout(False)
        Me.PnlChoice.PerformLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_DataDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_DataBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblExerciceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblDocumentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_DataBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.V_DataBindingNavigator.ResumeLayout(False)
        Me.V_DataBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnActivation As System.Windows.Forms.Button
    Friend WithEvents LblTitle As System.Windows.Forms.Label
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
    Friend WithEvents PnlMenu As System.Windows.Forms.Panel
    Friend WithEvents BtnCompany As System.Windows.Forms.Button
    Friend WithEvents BtnExercices As System.Windows.Forms.Button
    Friend WithEvents BtnDocuments As System.Windows.Forms.Button
    Friend WithEvents BtnRubriques As System.Windows.Forms.Button
    Friend WithEvents BtnRubCpt As System.Windows.Forms.Button
    Friend WithEvents BtnBalance As System.Windows.Forms.Button
    Friend WithEvents BtnReportData As System.Windows.Forms.Button
    Friend WithEvents BtnUpdates As System.Windows.Forms.Button
    Friend WithEvents BtnAdmin As System.Windows.Forms.Button
    Friend WithEvents BtnAbout As System.Windows.Forms.Button
    Friend WithEvents PnlChoice As System.Windows.Forms.Panel
    Friend WithEvents LblSoc As System.Windows.Forms.Label
    Friend WithEvents LblEx As System.Windows.Forms.Label
    Friend WithEvents LblDoc As System.Windows.Forms.Label
    Friend WithEvents CmbSoc As System.Windows.Forms.ComboBox
    Friend WithEvents CmbEx As System.Windows.Forms.ComboBox
    Friend WithEvents CmbDoc As System.Windows.Forms.ComboBox
    Friend WithEvents CmdRefresh As System.Windows.Forms.Button
    Friend WithEvents V_DataDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Cod_Rub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Lib_Rub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mnt_Rub As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents V_DataBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents TaxDataSet As GalvoZo.TaxDataSet
    Friend WithEvents TblSocieteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblExerciceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblDocumentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_DataBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSocieteTableAdapter As GalvoZo.TaxDataSetTableAdapters.TblSocieteTableAdapter
    Friend WithEvents TblExerciceTableAdapter As GalvoZo.TaxDataSetTableAdapters.TblExerciceTableAdapter
    Friend WithEvents TblDocumentTableAdapter As GalvoZo.TaxDataSetTableAdapters.TblDocumentTableAdapter
    Friend WithEvents V_DataTableAdapter As GalvoZo.TaxDataSetTableAdapters.V_DataTableAdapter
End Class
