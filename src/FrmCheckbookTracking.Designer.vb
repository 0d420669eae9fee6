Partial Class FrmCheckbookTracking
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCheckbookTracking))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PicChecks = New System.Windows.Forms.PictureBox()
        Me.TblCheckBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.TblCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckbookTrackingDataSet = New CheckbookTracking.CheckbookTrackingDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.CmdEdit = New System.Windows.Forms.ToolStripButton()
        Me.CmdCancel = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmbStatut = New System.Windows.Forms.ToolStripComboBox()
        Me.CmbCheckBook = New System.Windows.Forms.ToolStripComboBox()
        Me.CmbBanque = New System.Windows.Forms.ToolStripComboBox()
        Me.CmbDate = New System.Windows.Forms.ToolStripComboBox()
        Me.TxtSearch = New System.Windows.Forms.ToolStripTextBox()
        Me.TblCheckBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.TblCheckDataGridView = New CustomDataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.libbanc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.statut = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.scomment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkActivate = New System.Windows.Forms.LinkLabel()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.CmdCheckBook = New System.Windows.Forms.ToolStripButton()
        Me.CmdQuickCheck = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdReport = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÉtatDesChèquesNonRapprochésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÉtatDesChèquesÉchéancierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdSettings = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SociétéToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AdministrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdOptions = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ÀProposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CMDTools = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MicrosoftOfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftOfficeWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftOfficeExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftOfficeAccessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftOfficePowerPointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrosoftOfficeOutLookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlocnoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InviteDeCommandeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CPUInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblUsername = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblRole = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TxtTitle = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TxtCopyright = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PnlTitle = New System.Windows.Forms.Panel()
        Me.PicPanelTitle = New System.Windows.Forms.PictureBox()
        Me.PicBetaActivation = New System.Windows.Forms.PictureBox()
        Me.LblDateTime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.LblCompany = New System.Windows.Forms.Label()
        Me.TblSocieteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblTotal = New System.Windows.Forms.Label()
        Me.LblNbrChecks = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PicBeta = New System.Windows.Forms.PictureBox()
        Me.TblCheckTableAdapter = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TblCheckTableAdapter()
        Me.TableAdapterManager = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TableAdapterManager()
        Me.VCHECKBOOKLIBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.V_CHECKBOOK_LIBTableAdapter = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.V_CHECKBOOK_LIBTableAdapter()
        Me.TblSocieteTableAdapter = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TblSocieteTableAdapter()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GridDateControl1 = New GridDateControl()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.PicChecks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCheckBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblCheckBindingNavigator.SuspendLayout()
        CType(Me.TblCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCheckDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.PnlTitle.SuspendLayout()
        CType(Me.PicPanelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBetaActivation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCHECKBOOKLIBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.PicChecks)
        Me.Panel1.Controls.Add(Me.TblCheckBindingNavigator)
        Me.Panel1.Controls.Add(Me.TblCheckDataGridView)
        Me.Panel1.Location = New System.Drawing.Point(6, 189)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1002, 386)
        Me.Panel1.TabIndex = 1
        '
        'PicChecks
        '
        Me.PicChecks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicChecks.BackColor = System.Drawing.Color.Gainsboro
        Me.PicChecks.Image = CType(resources.GetObject("PicChecks.Image"), System.Drawing.Image)
        Me.PicChecks.Location = New System.Drawing.Point(0, 49)
        Me.PicChecks.Name = "PicChecks"
        Me.PicChecks.Size = New System.Drawing.Size(1000, 335)
        Me.PicChecks.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicChecks.TabIndex = 836
        Me.PicChecks.TabStop = False
        '
        'TblCheckBindingNavigator
        '
        Me.TblCheckBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblCheckBindingNavigator.BindingSource = Me.TblCheckBindingSource
        Me.TblCheckBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblCheckBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblCheckBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblCheckBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdEdit, Me.CmdCancel, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.ToolStripSeparator6, Me.CmdRefresh, Me.ToolStripSeparator5, Me.CmbStatut, Me.CmbCheckBook, Me.CmbBanque, Me.CmbDate, Me.TxtSearch, Me.TblCheckBindingNavigatorSaveItem, Me.ToolStripLabel1})
        Me.TblCheckBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblCheckBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblCheckBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblCheckBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblCheckBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblCheckBindingNavigator.Name = "TblCheckBindingNavigator"
        Me.TblCheckBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblCheckBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TblCheckBindingNavigator.Size = New System.Drawing.Size(1000, 39)
        Me.TblCheckBindingNavigator.TabIndex = 835
        Me.TblCheckBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = My.Resources.Resources.add32
        Me.BindingNavigatorAddNewItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        Me.BindingNavigatorAddNewItem.Visible = False
        '
        'TblCheckBindingSource
        '
        Me.TblCheckBindingSource.DataMember = "TblCheck"
        Me.TblCheckBindingSource.DataSource = Me.CheckbookTrackingDataSet
        '
        'CheckbookTrackingDataSet
        '
        Me.CheckbookTrackingDataSet.DataSetName = "CheckbookTrackingDataSet"
        Me.CheckbookTrackingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.remove32
        Me.BindingNavigatorDeleteItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        Me.BindingNavigatorDeleteItem.Visible = False
        '
        'CmdEdit
        '
        Me.CmdEdit.Image = My.Resources.Resources.edit32
        Me.CmdEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(88, 36)
        Me.CmdEdit.Text = "Modifier"
        Me.CmdEdit.Visible = False
        '
        'CmdCancel
        '
        Me.CmdCancel.Image = My.Resources.Resources.cancel32
        Me.CmdCancel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(85, 36)
        Me.CmdCancel.Text = "Annuler"
        Me.CmdCancel.Visible = False
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        Me.BindingNavigatorSeparator2.Visible = False
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.first32
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.preview32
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
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.next32
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.last32
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 39)
        '
        'CmdRefresh
        '
        Me.CmdRefresh.Image = My.Resources.Resources.refresh32
        Me.CmdRefresh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(118, 36)
        Me.CmdRefresh.Text = "Actualiser (F5)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        '
        'CmbStatut
        '
        Me.CmbStatut.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CmbStatut.AutoSize = False
        Me.CmbStatut.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmbStatut.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbStatut.Name = "CmbStatut"
        Me.CmbStatut.Size = New System.Drawing.Size(70, 23)
        '
        'CmbCheckBook
        '
        Me.CmbCheckBook.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CmbCheckBook.AutoSize = False
        Me.CmbCheckBook.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmbCheckBook.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCheckBook.MaxDropDownItems = 30
        Me.CmbCheckBook.Name = "CmbCheckBook"
        Me.CmbCheckBook.Overflow = System.Windows.Forms.ToolStripItemOverflow.Never
        Me.CmbCheckBook.Size = New System.Drawing.Size(150, 23)
        '
        'CmbBanque
        '
        Me.CmbBanque.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CmbBanque.AutoSize = False
        Me.CmbBanque.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CmbBanque.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBanque.Name = "CmbBanque"
        Me.CmbBanque.Size = New System.Drawing.Size(70, 23)
        '
        'CmbDate
        '
        Me.CmbDate.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CmbDate.AutoSize = False
        Me.CmbDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmbDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDate.Name = "CmbDate"
        Me.CmbDate.Size = New System.Drawing.Size(70, 23)
        '
        'TxtSearch
        '
        Me.TxtSearch.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.TxtSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Size = New System.Drawing.Size(50, 39)
        '
        'TblCheckBindingNavigatorSaveItem
        '
        Me.TblCheckBindingNavigatorSaveItem.Image = My.Resources.Resources.save32
        Me.TblCheckBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TblCheckBindingNavigatorSaveItem.Name = "TblCheckBindingNavigatorSaveItem"
        Me.TblCheckBindingNavigatorSaveItem.Size = New System.Drawing.Size(149, 36)
        Me.TblCheckBindingNavigatorSaveItem.Text = "Enregistrer (Ctrl + S)"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(68, 15)
        Me.ToolStripLabel1.Text = "&Recherche :"
        '
        'TblCheckDataGridView
        '
        Me.TblCheckDataGridView.AllowUserToAddRows = False
        Me.TblCheckDataGridView.AllowUserToDeleteRows = False
        Me.TblCheckDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TblCheckDataGridView.AutoGenerateColumns = False
        Me.TblCheckDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblCheckDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TblCheckDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblCheckDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TblCheckDataGridView.ColumnHeadersHeight = 25
        Me.TblCheckDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.libbanc, Me.statut, Me.DataGridViewTextBoxColumn15, Me.scomment, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.TblCheckDataGridView.DataSource = Me.TblCheckBindingSource
        Me.TblCheckDataGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.TblCheckDataGridView.Location = New System.Drawing.Point(0, 49)
        Me.TblCheckDataGridView.MultiSelect = False
        Me.TblCheckDataGridView.Name = "TblCheckDataGridView"
        Me.TblCheckDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.TblCheckDataGridView.RowHeadersWidth = 25
        Me.TblCheckDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblCheckDataGridView.Size = New System.Drawing.Size(1000, 335)
        Me.TblCheckDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "idcheckbook"
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewTextBoxColumn11.HeaderText = "Code Chéquier"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.ToolTipText = "Code Chéquier"
        Me.DataGridViewTextBoxColumn11.Visible = False
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "numcheck"
        Me.DataGridViewTextBoxColumn12.HeaderText = "N° Chèque"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.ToolTipText = "N° Chèque"
        Me.DataGridViewTextBoxColumn12.Width = 90
        '
        'libbanc
        '
        Me.libbanc.DataPropertyName = "libbanc"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.libbanc.DefaultCellStyle = DataGridViewCellStyle3
        Me.libbanc.HeaderText = "Banque"
        Me.libbanc.Name = "libbanc"
        Me.libbanc.ReadOnly = True
        Me.libbanc.ToolTipText = "Banque"
        Me.libbanc.Width = 117
        '
        'statut
        '
        Me.statut.DataPropertyName = "statut"
        Me.statut.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.statut.HeaderText = "Statut"
        Me.statut.Name = "statut"
        Me.statut.ToolTipText = "Statut"
        Me.statut.Width = 105
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "beneficiaire"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn15.HeaderText = "Bénéficiaire"
        Me.DataGridViewTextBoxColumn15.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ToolTipText = "Bénéficiaire"
        Me.DataGridViewTextBoxColumn15.Width = 180
        '
        'scomment
        '
        Me.scomment.DataPropertyName = "scomment"
        Me.scomment.HeaderText = "Commentaire"
        Me.scomment.Name = "scomment"
        Me.scomment.ToolTipText = "Commentaire"
        Me.scomment.Width = 130
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "mntcheck"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.Format = "N3"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn16.HeaderText = "Montant"
        Me.DataGridViewTextBoxColumn16.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ToolTipText = "Montant"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "datecheck"
        Me.DataGridViewTextBoxColumn17.HeaderText = "Date Émission"
        Me.DataGridViewTextBoxColumn17.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn17.ToolTipText = "Date Émission"
        Me.DataGridViewTextBoxColumn17.Width = 115
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "echdate"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewTextBoxColumn18.HeaderText = "Date Échéance"
        Me.DataGridViewTextBoxColumn18.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn18.ToolTipText = "Date Échéance"
        Me.DataGridViewTextBoxColumn18.Width = 115
        '
        'LinkActivate
        '
        Me.LinkActivate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LinkActivate.AutoSize = True
        Me.LinkActivate.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LinkActivate.Location = New System.Drawing.Point(227, 93)
        Me.LinkActivate.Name = "LinkActivate"
        Me.LinkActivate.Size = New System.Drawing.Size(215, 17)
        Me.LinkActivate.TabIndex = 2
        Me.LinkActivate.TabStop = True
        Me.LinkActivate.Text = "Version d'essai, Activer l'application"
        Me.LinkActivate.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdCheckBook, Me.CmdQuickCheck, Me.ToolStripSeparator2, Me.CmdReport, Me.ToolStripSeparator3, Me.CmdSettings, Me.CmdOptions, Me.CMDTools, Me.ToolStripSeparator4, Me.CmdExit})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(1014, 55)
        Me.ToolStrip2.TabIndex = 830
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'CmdCheckBook
        '
        Me.CmdCheckBook.Image = My.Resources.Resources.checkbook48
        Me.CmdCheckBook.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdCheckBook.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdCheckBook.Name = "CmdCheckBook"
        Me.CmdCheckBook.Size = New System.Drawing.Size(112, 52)
        Me.CmdCheckBook.Text = "&Chéquiers"
        '
        'CmdQuickCheck
        '
        Me.CmdQuickCheck.Image = My.Resources.Resources.check48
        Me.CmdQuickCheck.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdQuickCheck.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdQuickCheck.Name = "CmdQuickCheck"
        Me.CmdQuickCheck.Size = New System.Drawing.Size(139, 52)
        Me.CmdQuickCheck.Text = "&Chèque Rapide"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 55)
        '
        'CmdReport
        '
        Me.CmdReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem, Me.ÉtatDesChèquesNonRapprochésToolStripMenuItem, Me.ÉtatDesChèquesÉchéancierToolStripMenuItem})
        Me.CmdReport.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CmdReport.Image = My.Resources.Resources.reports48
        Me.CmdReport.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdReport.Name = "CmdReport"
        Me.CmdReport.Size = New System.Drawing.Size(115, 52)
        Me.CmdReport.Text = "Rapports"
        '
        'ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem
        '
        Me.ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem.Image = My.Resources.Resources.print32
        Me.ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem.Name = "ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem"
        Me.ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem.Size = New System.Drawing.Size(318, 38)
        Me.ÉtatDesChèquesParChéquiersEtParStatutToolStripMenuItem.Text = "&État des chèques par chéquiers et par statut"
        '
        'ÉtatDesChèquesNonRapprochésToolStripMenuItem
        '
        Me.ÉtatDesChèquesNonRapprochésToolStripMenuItem.Image = My.Resources.Resources.print32
        Me.ÉtatDesChèquesNonRapprochésToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ÉtatDesChèquesNonRapprochésToolStripMenuItem.Name = "ÉtatDesChèquesNonRapprochésToolStripMenuItem"
        Me.ÉtatDesChèquesNonRapprochésToolStripMenuItem.Size = New System.Drawing.Size(318, 38)
        Me.ÉtatDesChèquesNonRapprochésToolStripMenuItem.Text = "&État des chèques non rapprochés"
        '
        'ÉtatDesChèquesÉchéancierToolStripMenuItem
        '
        Me.ÉtatDesChèquesÉchéancierToolStripMenuItem.Image = My.Resources.Resources.print32
        Me.ÉtatDesChèquesÉchéancierToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ÉtatDesChèquesÉchéancierToolStripMenuItem.Name = "ÉtatDesChèquesÉchéancierToolStripMenuItem"
        Me.ÉtatDesChèquesÉchéancierToolStripMenuItem.Size = New System.Drawing.Size(318, 38)
        Me.ÉtatDesChèquesÉchéancierToolStripMenuItem.Text = "&État des chèques échéancier"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 55)
        '
        'CmdSettings
        '
        Me.CmdSettings.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SociétéToolStripMenuItem, Me.ToolStripMenuItem2, Me.UsersToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripMenuItem3, Me.ToolStripSeparator7, Me.ToolStripMenuItem4, Me.ToolStripSeparator1, Me.AdministrationToolStripMenuItem})
        Me.CmdSettings.Image = My.Resources.Resources.settings48
        Me.CmdSettings.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdSettings.Name = "CmdSettings"
        Me.CmdSettings.Size = New System.Drawing.Size(127, 52)
        Me.CmdSettings.Text = "Paramètres"
        '
        'SociétéToolStripMenuItem
        '
        Me.SociétéToolStripMenuItem.Image = My.Resources.Resources.company32
        Me.SociétéToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SociétéToolStripMenuItem.Name = "SociétéToolStripMenuItem"
        Me.SociétéToolStripMenuItem.Size = New System.Drawing.Size(208, 38)
        Me.SociétéToolStripMenuItem.Text = "&Société"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.bank32
        Me.ToolStripMenuItem2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(208, 38)
        Me.ToolStripMenuItem2.Text = "&Banques"
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.Image = My.Resources.Resources.users32
        Me.UsersToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        Me.UsersToolStripMenuItem.Size = New System.Drawing.Size(208, 38)
        Me.UsersToolStripMenuItem.Text = "&Gestion d'utilisateurs"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = My.Resources.Resources.changepass32
        Me.ToolStripMenuItem8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(208, 38)
        Me.ToolStripMenuItem8.Text = "&Changer mot de passe"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.switch32
        Me.ToolStripMenuItem3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(208, 38)
        Me.ToolStripMenuItem3.Text = "&Changer la société"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(205, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = My.Resources.Resources.search32
        Me.ToolStripMenuItem4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.ToolStripMenuItem4.ShowShortcutKeys = False
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(208, 38)
        Me.ToolStripMenuItem4.Text = "&Recherche avancée (F3)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(205, 6)
        '
        'AdministrationToolStripMenuItem
        '
        Me.AdministrationToolStripMenuItem.Image = My.Resources.Resources.admin32
        Me.AdministrationToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AdministrationToolStripMenuItem.Name = "AdministrationToolStripMenuItem"
        Me.AdministrationToolStripMenuItem.Size = New System.Drawing.Size(208, 38)
        Me.AdministrationToolStripMenuItem.Text = "&Administration"
        '
        'CmdOptions
        '
        Me.CmdOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem41, Me.ToolStripSeparator18, Me.ToolStripMenuItem50, Me.ToolStripMenuItem51, Me.ToolStripMenuItem5, Me.ÀProposToolStripMenuItem})
        Me.CmdOptions.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CmdOptions.Image = My.Resources.Resources.options48
        Me.CmdOptions.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdOptions.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdOptions.Name = "CmdOptions"
        Me.CmdOptions.Size = New System.Drawing.Size(110, 52)
        Me.CmdOptions.Text = "Options"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem42, Me.ToolStripMenuItem43})
        Me.ToolStripMenuItem41.Image = My.Resources.Resources.print32
        Me.ToolStripMenuItem41.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(157, 38)
        Me.ToolStripMenuItem41.Text = "&Imprimantes"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Image = My.Resources.Resources.addprinter32
        Me.ToolStripMenuItem42.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItem42.Text = "&Ajouter imprimante"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Image = My.Resources.Resources.printersettings32
        Me.ToolStripMenuItem43.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(194, 38)
        Me.ToolStripMenuItem43.Text = "&Paramètres"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(154, 6)
        '
        'ToolStripMenuItem50
        '
        Me.ToolStripMenuItem50.Image = CType(resources.GetObject("ToolStripMenuItem50.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem50.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(157, 38)
        Me.ToolStripMenuItem50.Text = "&Mise à Jour"
        '
        'ToolStripMenuItem51
        '
        Me.ToolStripMenuItem51.Image = My.Resources.Resources.onedrive32
        Me.ToolStripMenuItem51.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(157, 38)
        Me.ToolStripMenuItem51.Text = "&OneDrive"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(154, 6)
        '
        'ÀProposToolStripMenuItem
        '
        Me.ÀProposToolStripMenuItem.Image = My.Resources.Resources.about32
        Me.ÀProposToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ÀProposToolStripMenuItem.Name = "ÀProposToolStripMenuItem"
        Me.ÀProposToolStripMenuItem.Size = New System.Drawing.Size(157, 38)
        Me.ÀProposToolStripMenuItem.Text = "À propos"
        '
        'CMDTools
        '
        Me.CMDTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MicrosoftOfficeToolStripMenuItem, Me.ToolStripMenuItem19, Me.ToolStripMenuItem1, Me.BlocnoteToolStripMenuItem, Me.InviteDeCommandeToolStripMenuItem, Me.ToolStripMenuItem18, Me.CPUInformationToolStripMenuItem})
        Me.CMDTools.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CMDTools.Image = My.Resources.Resources.outils48
        Me.CMDTools.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CMDTools.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CMDTools.Name = "CMDTools"
        Me.CMDTools.Size = New System.Drawing.Size(99, 52)
        Me.CMDTools.Text = "Outils"
        '
        'MicrosoftOfficeToolStripMenuItem
        '
        Me.MicrosoftOfficeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MicrosoftOfficeWordToolStripMenuItem, Me.MicrosoftOfficeExcelToolStripMenuItem, Me.MicrosoftOfficeAccessToolStripMenuItem, Me.MicrosoftOfficePowerPointToolStripMenuItem, Me.MicrosoftOfficeOutLookToolStripMenuItem})
        Me.MicrosoftOfficeToolStripMenuItem.Image = My.Resources.Resources.office32
        Me.MicrosoftOfficeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MicrosoftOfficeToolStripMenuItem.Name = "MicrosoftOfficeToolStripMenuItem"
        Me.MicrosoftOfficeToolStripMenuItem.Size = New System.Drawing.Size(202, 38)
        Me.MicrosoftOfficeToolStripMenuItem.Text = "&Office"
        '
        'MicrosoftOfficeWordToolStripMenuItem
        '
        Me.MicrosoftOfficeWordToolStripMenuItem.Image = My.Resources.Resources.word32
        Me.MicrosoftOfficeWordToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MicrosoftOfficeWordToolStripMenuItem.Name = "MicrosoftOfficeWordToolStripMenuItem"
        Me.MicrosoftOfficeWordToolStripMenuItem.Size = New System.Drawing.Size(151, 38)
        Me.MicrosoftOfficeWordToolStripMenuItem.Text = "&Word"
        '
        'MicrosoftOfficeExcelToolStripMenuItem
        '
        Me.MicrosoftOfficeExcelToolStripMenuItem.Image = My.Resources.Resources.excel32
        Me.MicrosoftOfficeExcelToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MicrosoftOfficeExcelToolStripMenuItem.Name = "MicrosoftOfficeExcelToolStripMenuItem"
        Me.MicrosoftOfficeExcelToolStripMenuItem.Size = New System.Drawing.Size(151, 38)
        Me.MicrosoftOfficeExcelToolStripMenuItem.Text = "&Excel"
        '
        'MicrosoftOfficeAccessToolStripMenuItem
        '
        Me.MicrosoftOfficeAccessToolStripMenuItem.Image = My.Resources.Resources.access32
        Me.MicrosoftOfficeAccessToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MicrosoftOfficeAccessToolStripMenuItem.Name = "MicrosoftOfficeAccessToolStripMenuItem"
        Me.MicrosoftOfficeAccessToolStripMenuItem.Size = New System.Drawing.Size(151, 38)
        Me.MicrosoftOfficeAccessToolStripMenuItem.Text = "&Access"
        '
        'MicrosoftOfficePowerPointToolStripMenuItem
        '
        Me.MicrosoftOfficePowerPointToolStripMenuItem.Image = My.Resources.Resources.powerpoint32
        Me.MicrosoftOfficePowerPointToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MicrosoftOfficePowerPointToolStripMenuItem.Name = "MicrosoftOfficePowerPointToolStripMenuItem"
        Me.MicrosoftOfficePowerPointToolStripMenuItem.Size = New System.Drawing.Size(151, 38)
        Me.MicrosoftOfficePowerPointToolStripMenuItem.Text = "&PowerPoint"
        '
        'MicrosoftOfficeOutLookToolStripMenuItem
        '
        Me.MicrosoftOfficeOutLookToolStripMenuItem.Image = My.Resources.Resources.outlook32
        Me.MicrosoftOfficeOutLookToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.MicrosoftOfficeOutLookToolStripMenuItem.Name = "MicrosoftOfficeOutLookToolStripMenuItem"
        Me.MicrosoftOfficeOutLookToolStripMenuItem.Size = New System.Drawing.Size(151, 38)
        Me.MicrosoftOfficeOutLookToolStripMenuItem.Text = "&OutLook"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Image = My.Resources.Resources.calc32
        Me.ToolStripMenuItem19.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(202, 38)
        Me.ToolStripMenuItem19.Text = "&Calculatrice"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.calendar32
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(202, 38)
        Me.ToolStripMenuItem1.Text = "&Calendrier"
        Me.ToolStripMenuItem1.Visible = False
        '
        'BlocnoteToolStripMenuItem
        '
        Me.BlocnoteToolStripMenuItem.Image = My.Resources.Resources.notepad32
        Me.BlocnoteToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocnoteToolStripMenuItem.Name = "BlocnoteToolStripMenuItem"
        Me.BlocnoteToolStripMenuItem.Size = New System.Drawing.Size(202, 38)
        Me.BlocnoteToolStripMenuItem.Text = "&Bloc-Notes"
        '
        'InviteDeCommandeToolStripMenuItem
        '
        Me.InviteDeCommandeToolStripMenuItem.Image = My.Resources.Resources.cmd32
        Me.InviteDeCommandeToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.InviteDeCommandeToolStripMenuItem.Name = "InviteDeCommandeToolStripMenuItem"
        Me.InviteDeCommandeToolStripMenuItem.Size = New System.Drawing.Size(202, 38)
        Me.InviteDeCommandeToolStripMenuItem.Text = "&Invite De Commande"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Image = My.Resources.Resources.internet32
        Me.ToolStripMenuItem18.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(202, 38)
        Me.ToolStripMenuItem18.Text = "&Internet"
        '
        'CPUInformationToolStripMenuItem
        '
        Me.CPUInformationToolStripMenuItem.Image = My.Resources.Resources.infospc32
        Me.CPUInformationToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CPUInformationToolStripMenuItem.Name = "CPUInformationToolStripMenuItem"
        Me.CPUInformationToolStripMenuItem.Size = New System.Drawing.Size(202, 38)
        Me.CPUInformationToolStripMenuItem.Text = "&CPU Information"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 55)
        '
        'CmdExit
        '
        Me.CmdExit.Image = My.Resources.Resources.exit48
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(96, 52)
        Me.CmdExit.Text = "Quitter"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.LblUsername, Me.ToolStripStatusLabel4, Me.LblRole, Me.TxtTitle, Me.TxtCopyright})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 654)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(1014, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 831
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel3.Image = My.Resources.Resources.users32
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(128, 17)
        Me.ToolStripStatusLabel3.Text = "&Nom d'utilisateur : "
        '
        'LblUsername
        '
        Me.LblUsername.BackColor = System.Drawing.Color.Transparent
        Me.LblUsername.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUsername.ForeColor = System.Drawing.Color.Red
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.Size = New System.Drawing.Size(42, 17)
        Me.LblUsername.Text = "admin"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(44, 17)
        Me.ToolStripStatusLabel4.Text = "&Type : "
        '
        'LblRole
        '
        Me.LblRole.BackColor = System.Drawing.Color.Transparent
        Me.LblRole.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRole.ForeColor = System.Drawing.Color.Red
        Me.LblRole.Name = "LblRole"
        Me.LblRole.Size = New System.Drawing.Size(93, 17)
        Me.LblRole.Text = "Administrateur"
        '
        'TxtTitle
        '
        Me.TxtTitle.BackColor = System.Drawing.Color.Transparent
        Me.TxtTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(630, 17)
        Me.TxtTitle.Spring = True
        Me.TxtTitle.Text = "Title et Version"
        Me.TxtTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCopyright
        '
        Me.TxtCopyright.BackColor = System.Drawing.Color.Transparent
        Me.TxtCopyright.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCopyright.ForeColor = System.Drawing.Color.Red
        Me.TxtCopyright.Name = "TxtCopyright"
        Me.TxtCopyright.Size = New System.Drawing.Size(62, 17)
        Me.TxtCopyright.Text = "Copyright"
        Me.TxtCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlTitle
        '
        Me.PnlTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PnlTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PnlTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlTitle.Controls.Add(Me.PicPanelTitle)
        Me.PnlTitle.Controls.Add(Me.LinkActivate)
        Me.PnlTitle.Controls.Add(Me.PicBetaActivation)
        Me.PnlTitle.Location = New System.Drawing.Point(6, 61)
        Me.PnlTitle.Name = "PnlTitle"
        Me.PnlTitle.Size = New System.Drawing.Size(650, 122)
        Me.PnlTitle.TabIndex = 0
        '
        'PicPanelTitle
        '
        Me.PicPanelTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.PicPanelTitle.Image = My.Resources.Resources.PritenoCheckbookTracking
        Me.PicPanelTitle.Location = New System.Drawing.Point(0, 0)
        Me.PicPanelTitle.Name = "PicPanelTitle"
        Me.PicPanelTitle.Size = New System.Drawing.Size(648, 83)
        Me.PicPanelTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPanelTitle.TabIndex = 9
        Me.PicPanelTitle.TabStop = False
        '
        'PicBetaActivation
        '
        Me.PicBetaActivation.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBetaActivation.Image = My.Resources.Resources.Activation32
        Me.PicBetaActivation.Location = New System.Drawing.Point(189, 85)
        Me.PicBetaActivation.Name = "PicBetaActivation"
        Me.PicBetaActivation.Size = New System.Drawing.Size(32, 32)
        Me.PicBetaActivation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBetaActivation.TabIndex = 8
        Me.PicBetaActivation.TabStop = False
        Me.PicBetaActivation.Visible = False
        '
        'LblDateTime
        '
        Me.LblDateTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblDateTime.BackColor = System.Drawing.Color.White
        Me.LblDateTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDateTime.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDateTime.Location = New System.Drawing.Point(343, 581)
        Me.LblDateTime.Name = "LblDateTime"
        Me.LblDateTime.Size = New System.Drawing.Size(460, 67)
        Me.LblDateTime.TabIndex = 0
        Me.LblDateTime.Text = "Date and Time"
        Me.LblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'LblCompany
        '
        Me.LblCompany.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblCompany.BackColor = System.Drawing.Color.White
        Me.LblCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Lib_Soc", True))
        Me.LblCompany.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblSocieteBindingSource, "cod_soc", True))
        Me.LblCompany.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompany.ForeColor = System.Drawing.Color.Blue
        Me.LblCompany.Location = New System.Drawing.Point(6, 581)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.Size = New System.Drawing.Size(331, 67)
        Me.LblCompany.TabIndex = 835
        Me.LblCompany.Text = "Company"
        Me.LblCompany.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TblSocieteBindingSource
        '
        Me.TblSocieteBindingSource.DataMember = "TblSociete"
        Me.TblSocieteBindingSource.DataSource = Me.CheckbookTrackingDataSet
        '
        'LblTotal
        '
        Me.LblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblTotal.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTotal.ForeColor = System.Drawing.Color.Black
        Me.LblTotal.Location = New System.Drawing.Point(809, 616)
        Me.LblTotal.Name = "LblTotal"
        Me.LblTotal.Size = New System.Drawing.Size(199, 32)
        Me.LblTotal.TabIndex = 836
        Me.LblTotal.Text = "Total : 0,000"
        Me.LblTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblNbrChecks
        '
        Me.LblNbrChecks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblNbrChecks.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblNbrChecks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblNbrChecks.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNbrChecks.ForeColor = System.Drawing.Color.Black
        Me.LblNbrChecks.Location = New System.Drawing.Point(809, 581)
        Me.LblNbrChecks.Name = "LblNbrChecks"
        Me.LblNbrChecks.Size = New System.Drawing.Size(199, 32)
        Me.LblNbrChecks.TabIndex = 837
        Me.LblNbrChecks.Text = "Nombre des chèques : 0"
        Me.LblNbrChecks.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer2
        '
        '
        'PicBeta
        '
        Me.PicBeta.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicBeta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBeta.Location = New System.Drawing.Point(662, 61)
        Me.PicBeta.Name = "PicBeta"
        Me.PicBeta.Size = New System.Drawing.Size(346, 122)
        Me.PicBeta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBeta.TabIndex = 834
        Me.PicBeta.TabStop = False
        '
        'TblCheckTableAdapter
        '
        Me.TblCheckTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TblBancTableAdapter = Nothing
        Me.TableAdapterManager.TblCheckbookTableAdapter = Nothing
        Me.TableAdapterManager.TblCheckTableAdapter = Me.TblCheckTableAdapter
        Me.TableAdapterManager.TblLogoTableAdapter = Nothing
        Me.TableAdapterManager.TblSocieteTableAdapter = Nothing
        Me.TableAdapterManager.TblStatutTableAdapter = Nothing
        Me.TableAdapterManager.TblUserTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'VCHECKBOOKLIBBindingSource
        '
        Me.VCHECKBOOKLIBBindingSource.DataMember = "V_CHECKBOOK_LIB"
        Me.VCHECKBOOKLIBBindingSource.DataSource = Me.CheckbookTrackingDataSet
        '
        'V_CHECKBOOK_LIBTableAdapter
        '
        Me.V_CHECKBOOK_LIBTableAdapter.ClearBeforeFill = True
        '
        'TblSocieteTableAdapter
        '
        Me.TblSocieteTableAdapter.ClearBeforeFill = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "idcheckbook"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn1.HeaderText = "Code Chéquier"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.ToolTipText = "Code Chéquier"
        Me.DataGridViewTextBoxColumn1.Visible = False
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "idbanc"
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn2.HeaderText = "idbanc"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.ToolTipText = "N° Chèque"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "libbanc"
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn3.HeaderText = "libbanc"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.ToolTipText = "Banque"
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "numcheck"
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn4.HeaderText = "numcheck"
        Me.DataGridViewTextBoxColumn4.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.ToolTipText = "Bénéficiaire"
        Me.DataGridViewTextBoxColumn4.Width = 250
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "datecheck"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "F3"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn5.HeaderText = "datecheck"
        Me.DataGridViewTextBoxColumn5.MaxInputLength = 100
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.ToolTipText = "Montant"
        Me.DataGridViewTextBoxColumn5.Width = 130
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "idcheckbook"
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn6.HeaderText = "idcheckbook"
        Me.DataGridViewTextBoxColumn6.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.ToolTipText = "Date Échéance"
        Me.DataGridViewTextBoxColumn6.Width = 120
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "libcheckbook"
        Me.DataGridViewTextBoxColumn7.HeaderText = "libcheckbook"
        Me.DataGridViewTextBoxColumn7.MaxInputLength = 10
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn7.ToolTipText = "Date Échéance"
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'GridDateControl1
        '
        Me.GridDateControl1.DataPropertyName = "datecheck"
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GridDateControl1.DefaultCellStyle = DataGridViewCellStyle13
        Me.GridDateControl1.HeaderText = "Date Émission"
        Me.GridDateControl1.Name = "GridDateControl1"
        Me.GridDateControl1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GridDateControl1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GridDateControl1.ToolTipText = "Date Émission"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "statut"
        Me.DataGridViewTextBoxColumn8.HeaderText = "statut"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "beneficiaire"
        Me.DataGridViewTextBoxColumn9.HeaderText = "beneficiaire"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "echdate"
        Me.DataGridViewTextBoxColumn10.HeaderText = "echdate"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'FrmCheckbookTracking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1014, 676)
        Me.Controls.Add(Me.LblNbrChecks)
        Me.Controls.Add(Me.LblTotal)
        Me.Controls.Add(Me.LblCompany)
        Me.Controls.Add(Me.LblDateTime)
        Me.Controls.Add(Me.PicBeta)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PnlTitle)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(1030, 714)
        Me.Name = "FrmCheckbookTracking"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PicChecks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCheckBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblCheckBindingNavigator.ResumeLayout(False)
        Me.TblCheckBindingNavigator.PerformLayout()
        CType(Me.TblCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCheckDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PnlTitle.ResumeLayout(False)
        Me.PnlTitle.PerformLayout()
        CType(Me.PicPanelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBetaActivation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBeta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCHECKBOOKLIBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
