<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveCheckBook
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaveCheckBook))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CmbCloture = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PicMandatoryField7 = New System.Windows.Forms.PictureBox
        Me.CmbNbrChecks = New System.Windows.Forms.ComboBox
        Me.PicMandatoryField6 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.PicMandatoryField3 = New System.Windows.Forms.PictureBox
        Me.DTP1 = New System.Windows.Forms.DateTimePicker
        Me.TxtLastCheck = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtCodeCheckBook = New System.Windows.Forms.Label
        Me.PicPrimaryKey1 = New System.Windows.Forms.PictureBox
        Me.LblType = New System.Windows.Forms.Label
        Me.PicMandatoryField1 = New System.Windows.Forms.PictureBox
        Me.TxtCheckBook = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox
        Me.PicMandatoryField5 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.CmbBank = New System.Windows.Forms.ComboBox
        Me.TblBancBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckbookTrackingDataSet = New CheckbookTracking.CheckbookTrackingDataSet
        Me.TxtFirstCheck = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lbl = New System.Windows.Forms.Label
        Me.PicMandatoryField4 = New System.Windows.Forms.PictureBox
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TblBancTableAdapter = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TblBancTableAdapter
        Me.GroupBox1.SuspendLayout()
        CType(Me.PicMandatoryField7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CmbCloture)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField7)
        Me.GroupBox1.Controls.Add(Me.CmbNbrChecks)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField3)
        Me.GroupBox1.Controls.Add(Me.DTP1)
        Me.GroupBox1.Controls.Add(Me.TxtLastCheck)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtCodeCheckBook)
        Me.GroupBox1.Controls.Add(Me.PicPrimaryKey1)
        Me.GroupBox1.Controls.Add(Me.LblType)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField1)
        Me.GroupBox1.Controls.Add(Me.TxtCheckBook)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField2)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.CmbBank)
        Me.GroupBox1.Controls.Add(Me.TxtFirstCheck)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Lbl)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField4)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 238)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'CmbCloture
        '
        Me.CmbCloture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCloture.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbCloture.FormattingEnabled = True
        Me.CmbCloture.Items.AddRange(New Object() {"Oui", "Non"})
        Me.CmbCloture.Location = New System.Drawing.Point(117, 208)
        Me.CmbCloture.Name = "CmbCloture"
        Me.CmbCloture.Size = New System.Drawing.Size(249, 22)
        Me.CmbCloture.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 14)
        Me.Label3.TabIndex = 723
        Me.Label3.Text = "&Clôture"
        '
        'PicMandatoryField7
        '
        Me.PicMandatoryField7.Image = CType(resources.GetObject("PicMandatoryField7.Image"), System.Drawing.Image)
        Me.PicMandatoryField7.Location = New System.Drawing.Point(372, 211)
        Me.PicMandatoryField7.Name = "PicMandatoryField7"
        Me.PicMandatoryField7.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField7.TabIndex = 724
        Me.PicMandatoryField7.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField7, "Champ obligatoire")
        '
        'CmbNbrChecks
        '
        Me.CmbNbrChecks.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbNbrChecks.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbNbrChecks.FormattingEnabled = True
        Me.CmbNbrChecks.Items.AddRange(New Object() {"25", "50", "100"})
        Me.CmbNbrChecks.Location = New System.Drawing.Point(117, 124)
        Me.CmbNbrChecks.Name = "CmbNbrChecks"
        Me.CmbNbrChecks.Size = New System.Drawing.Size(249, 22)
        Me.CmbNbrChecks.TabIndex = 722
        '
        'PicMandatoryField6
        '
        Me.PicMandatoryField6.Image = CType(resources.GetObject("PicMandatoryField6.Image"), System.Drawing.Image)
        Me.PicMandatoryField6.Location = New System.Drawing.Point(372, 183)
        Me.PicMandatoryField6.Name = "PicMandatoryField6"
        Me.PicMandatoryField6.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField6.TabIndex = 721
        Me.PicMandatoryField6.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField6, "Champ obligatoire")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(9, 102)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 14)
        Me.Label6.TabIndex = 720
        Me.Label6.Text = "&Date"
        '
        'PicMandatoryField3
        '
        Me.PicMandatoryField3.Image = CType(resources.GetObject("PicMandatoryField3.Image"), System.Drawing.Image)
        Me.PicMandatoryField3.Location = New System.Drawing.Point(372, 99)
        Me.PicMandatoryField3.Name = "PicMandatoryField3"
        Me.PicMandatoryField3.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField3.TabIndex = 719
        Me.PicMandatoryField3.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField3, "Champ obligatoire")
        '
        'DTP1
        '
        Me.DTP1.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DTP1.Location = New System.Drawing.Point(117, 96)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.Size = New System.Drawing.Size(250, 22)
        Me.DTP1.TabIndex = 4
        '
        'TxtLastCheck
        '
        Me.TxtLastCheck.BackColor = System.Drawing.Color.White
        Me.TxtLastCheck.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtLastCheck.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtLastCheck.ForeColor = System.Drawing.Color.Black
        Me.TxtLastCheck.Location = New System.Drawing.Point(117, 179)
        Me.TxtLastCheck.Name = "TxtLastCheck"
        Me.TxtLastCheck.Size = New System.Drawing.Size(250, 23)
        Me.TxtLastCheck.TabIndex = 7
        Me.TxtLastCheck.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 183)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 14)
        Me.Label5.TabIndex = 717
        Me.Label5.Text = "&Dernier Chèque"
        '
        'TxtCodeCheckBook
        '
        Me.TxtCodeCheckBook.BackColor = System.Drawing.Color.White
        Me.TxtCodeCheckBook.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCodeCheckBook.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtCodeCheckBook.ForeColor = System.Drawing.Color.Black
        Me.TxtCodeCheckBook.Location = New System.Drawing.Point(117, 13)
        Me.TxtCodeCheckBook.Name = "TxtCodeCheckBook"
        Me.TxtCodeCheckBook.Size = New System.Drawing.Size(250, 23)
        Me.TxtCodeCheckBook.TabIndex = 1
        Me.TxtCodeCheckBook.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PicPrimaryKey1
        '
        Me.PicPrimaryKey1.Image = CType(resources.GetObject("PicPrimaryKey1.Image"), System.Drawing.Image)
        Me.PicPrimaryKey1.Location = New System.Drawing.Point(95, 17)
        Me.PicPrimaryKey1.Name = "PicPrimaryKey1"
        Me.PicPrimaryKey1.Size = New System.Drawing.Size(16, 16)
        Me.PicPrimaryKey1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPrimaryKey1.TabIndex = 715
        Me.PicPrimaryKey1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicPrimaryKey1, "Clé primaire")
        '
        'LblType
        '
        Me.LblType.AutoSize = True
        Me.LblType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblType.ForeColor = System.Drawing.Color.Black
        Me.LblType.Location = New System.Drawing.Point(9, 17)
        Me.LblType.Name = "LblType"
        Me.LblType.Size = New System.Drawing.Size(34, 14)
        Me.LblType.TabIndex = 714
        Me.LblType.Text = "&Code"
        '
        'PicMandatoryField1
        '
        Me.PicMandatoryField1.Image = CType(resources.GetObject("PicMandatoryField1.Image"), System.Drawing.Image)
        Me.PicMandatoryField1.Location = New System.Drawing.Point(372, 43)
        Me.PicMandatoryField1.Name = "PicMandatoryField1"
        Me.PicMandatoryField1.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField1.TabIndex = 712
        Me.PicMandatoryField1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField1, "Champ obligatoire")
        '
        'TxtCheckBook
        '
        Me.TxtCheckBook.BackColor = System.Drawing.Color.White
        Me.TxtCheckBook.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCheckBook.ForeColor = System.Drawing.Color.Black
        Me.TxtCheckBook.Location = New System.Drawing.Point(117, 41)
        Me.TxtCheckBook.MaxLength = 100
        Me.TxtCheckBook.Name = "TxtCheckBook"
        Me.TxtCheckBook.Size = New System.Drawing.Size(250, 22)
        Me.TxtCheckBook.TabIndex = 2
        Me.TxtCheckBook.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 14)
        Me.Label2.TabIndex = 711
        Me.Label2.Text = "&Libellé"
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(372, 72)
        Me.PicMandatoryField2.Name = "PicMandatoryField2"
        Me.PicMandatoryField2.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField2.TabIndex = 709
        Me.PicMandatoryField2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField2, "Champ obligatoire")
        '
        'PicMandatoryField5
        '
        Me.PicMandatoryField5.Image = CType(resources.GetObject("PicMandatoryField5.Image"), System.Drawing.Image)
        Me.PicMandatoryField5.Location = New System.Drawing.Point(372, 154)
        Me.PicMandatoryField5.Name = "PicMandatoryField5"
        Me.PicMandatoryField5.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField5.TabIndex = 708
        Me.PicMandatoryField5.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField5, "Champ obligatoire")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 14)
        Me.Label4.TabIndex = 707
        Me.Label4.Text = "&Banque"
        '
        'CmbBank
        '
        Me.CmbBank.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblBancBindingSource, "idbanc", True))
        Me.CmbBank.DataSource = Me.TblBancBindingSource
        Me.CmbBank.DisplayMember = "libbanc"
        Me.CmbBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBank.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbBank.FormattingEnabled = True
        Me.CmbBank.Location = New System.Drawing.Point(117, 69)
        Me.CmbBank.MaxDropDownItems = 30
        Me.CmbBank.Name = "CmbBank"
        Me.CmbBank.Size = New System.Drawing.Size(250, 22)
        Me.CmbBank.TabIndex = 3
        Me.CmbBank.ValueMember = "libbanc"
        '
        'TblBancBindingSource
        '
        Me.TblBancBindingSource.DataMember = "TblBanc"
        Me.TblBancBindingSource.DataSource = Me.CheckbookTrackingDataSet
        '
        'CheckbookTrackingDataSet
        '
        Me.CheckbookTrackingDataSet.DataSetName = "CheckbookTrackingDataSet"
        Me.CheckbookTrackingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TxtFirstCheck
        '
        Me.TxtFirstCheck.BackColor = System.Drawing.Color.White
        Me.TxtFirstCheck.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFirstCheck.ForeColor = System.Drawing.Color.Black
        Me.TxtFirstCheck.Location = New System.Drawing.Point(117, 152)
        Me.TxtFirstCheck.MaxLength = 20
        Me.TxtFirstCheck.Name = "TxtFirstCheck"
        Me.TxtFirstCheck.Size = New System.Drawing.Size(250, 22)
        Me.TxtFirstCheck.TabIndex = 6
        Me.TxtFirstCheck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 155)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 14)
        Me.Label1.TabIndex = 700
        Me.Label1.Text = "&Premier Chèque"
        '
        'Lbl
        '
        Me.Lbl.AutoSize = True
        Me.Lbl.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl.ForeColor = System.Drawing.Color.Black
        Me.Lbl.Location = New System.Drawing.Point(9, 127)
        Me.Lbl.Name = "Lbl"
        Me.Lbl.Size = New System.Drawing.Size(76, 14)
        Me.Lbl.TabIndex = 23
        Me.Lbl.Text = "&Nbr Chèques"
        '
        'PicMandatoryField4
        '
        Me.PicMandatoryField4.Image = CType(resources.GetObject("PicMandatoryField4.Image"), System.Drawing.Image)
        Me.PicMandatoryField4.Location = New System.Drawing.Point(372, 127)
        Me.PicMandatoryField4.Name = "PicMandatoryField4"
        Me.PicMandatoryField4.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField4.TabIndex = 672
        Me.PicMandatoryField4.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField4, "Champ obligatoire")
        '
        'CmdCancel
        '
        Me.CmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdCancel.AnimationSpeed = 5
        Me.CmdCancel.BackColor = System.Drawing.Color.Transparent
        Me.CmdCancel.BackgroundOpacity = 100
        Me.CmdCancel.BackgroundOpacity_MouseDown = 250
        Me.CmdCancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCancel.BorderOpacity = 170
        Me.CmdCancel.BorderWidth = 3
        Me.CmdCancel.ControlText = "Annuler"
        Me.CmdCancel.CornerRadius = 20
        Me.CmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdCancel.DrawBlackTextBackground = True
        Me.CmdCancel.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCancel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCancel.ForeColor = System.Drawing.Color.Black
        Me.CmdCancel.Icon = CType(resources.GetObject("CmdCancel.Icon"), System.Drawing.Bitmap)
        Me.CmdCancel.Location = New System.Drawing.Point(215, 252)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 10
        '
        'CmdSave
        '
        Me.CmdSave.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdSave.AnimationSpeed = 5
        Me.CmdSave.BackColor = System.Drawing.Color.Transparent
        Me.CmdSave.BackgroundOpacity = 100
        Me.CmdSave.BackgroundOpacity_MouseDown = 250
        Me.CmdSave.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.BorderOpacity = 170
        Me.CmdSave.BorderWidth = 2
        Me.CmdSave.ControlText = "Enregistrer"
        Me.CmdSave.CornerRadius = 20
        Me.CmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdSave.DrawBlackTextBackground = True
        Me.CmdSave.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.ForeColor = System.Drawing.Color.Black
        Me.CmdSave.Icon = CType(resources.GetObject("CmdSave.Icon"), System.Drawing.Bitmap)
        Me.CmdSave.Location = New System.Drawing.Point(111, 252)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 9
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'TblBancTableAdapter
        '
        Me.TblBancTableAdapter.ClearBeforeFill = True
        '
        'FrmSaveCheckBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 355)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveCheckBook"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicMandatoryField7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblBancBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        ' Sous Mono, le tri ne peut être posé qu'une fois la source initialisée (EndInit).
        Me.TblBancBindingSource.Sort = "libbanc"
        CType(Me.PicMandatoryField4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PicMandatoryField5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CmbBank As System.Windows.Forms.ComboBox
    Friend WithEvents TxtFirstCheck As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Lbl As System.Windows.Forms.Label
    Friend WithEvents PicMandatoryField4 As System.Windows.Forms.PictureBox
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents PicMandatoryField1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtCheckBook As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtCodeCheckBook As System.Windows.Forms.Label
    Friend WithEvents PicPrimaryKey1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents TxtLastCheck As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PicMandatoryField3 As System.Windows.Forms.PictureBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckbookTrackingDataSet As CheckbookTracking.CheckbookTrackingDataSet
    Friend WithEvents TblBancBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBancTableAdapter As CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TblBancTableAdapter
    Friend WithEvents PicMandatoryField6 As System.Windows.Forms.PictureBox
    Friend WithEvents CmbNbrChecks As System.Windows.Forms.ComboBox
    Friend WithEvents CmbCloture As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PicMandatoryField7 As System.Windows.Forms.PictureBox
End Class
