<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQuickCheck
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
        Dim IdcheckbookLabel As System.Windows.Forms.Label
        Dim LibbancLabel As System.Windows.Forms.Label
        Dim StatutLabel As System.Windows.Forms.Label
        Dim MntcheckLabel As System.Windows.Forms.Label
        Dim DatecheckLabel As System.Windows.Forms.Label
        Dim EchdateLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim BeneficiaireLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmQuickCheck))
        Me.TblCheckBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckbookTrackingDataSet = New CheckbookTracking.CheckbookTrackingDataSet
        Me.TblCheckBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.CmdExit = New System.Windows.Forms.ToolStripButton
        Me.IdcheckbookLabel1 = New System.Windows.Forms.Label
        Me.LibbancLabel1 = New System.Windows.Forms.Label
        Me.StatutComboBox = New System.Windows.Forms.ComboBox
        Me.MntcheckTextBox = New System.Windows.Forms.TextBox
        Me.DatecheckDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.EchdateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.TxtNumCheck = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TxtComment = New System.Windows.Forms.TextBox
        Me.BeneficiaireTextBox = New System.Windows.Forms.TextBox
        Me.TblCheckTableAdapter = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TblCheckTableAdapter
        Me.TableAdapterManager = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TableAdapterManager
        IdcheckbookLabel = New System.Windows.Forms.Label
        LibbancLabel = New System.Windows.Forms.Label
        StatutLabel = New System.Windows.Forms.Label
        MntcheckLabel = New System.Windows.Forms.Label
        DatecheckLabel = New System.Windows.Forms.Label
        EchdateLabel = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        BeneficiaireLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.TblCheckBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblCheckBindingNavigator.SuspendLayout()
        CType(Me.TblCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdcheckbookLabel
        '
        IdcheckbookLabel.AutoSize = True
        IdcheckbookLabel.Location = New System.Drawing.Point(31, 50)
        IdcheckbookLabel.Name = "IdcheckbookLabel"
        IdcheckbookLabel.Size = New System.Drawing.Size(83, 13)
        IdcheckbookLabel.TabIndex = 1
        IdcheckbookLabel.Text = "&Code Chéquier :"
        '
        'LibbancLabel
        '
        LibbancLabel.AutoSize = True
        LibbancLabel.Location = New System.Drawing.Point(31, 78)
        LibbancLabel.Name = "LibbancLabel"
        LibbancLabel.Size = New System.Drawing.Size(50, 13)
        LibbancLabel.TabIndex = 3
        LibbancLabel.Text = "&Banque :"
        '
        'StatutLabel
        '
        StatutLabel.AutoSize = True
        StatutLabel.Location = New System.Drawing.Point(31, 23)
        StatutLabel.Name = "StatutLabel"
        StatutLabel.Size = New System.Drawing.Size(41, 13)
        StatutLabel.TabIndex = 5
        StatutLabel.Text = "&Statut :"
        '
        'MntcheckLabel
        '
        MntcheckLabel.AutoSize = True
        MntcheckLabel.Location = New System.Drawing.Point(31, 114)
        MntcheckLabel.Name = "MntcheckLabel"
        MntcheckLabel.Size = New System.Drawing.Size(52, 13)
        MntcheckLabel.TabIndex = 7
        MntcheckLabel.Text = "&Montant :"
        '
        'DatecheckLabel
        '
        DatecheckLabel.AutoSize = True
        DatecheckLabel.Location = New System.Drawing.Point(31, 147)
        DatecheckLabel.Name = "DatecheckLabel"
        DatecheckLabel.Size = New System.Drawing.Size(80, 13)
        DatecheckLabel.TabIndex = 9
        DatecheckLabel.Text = "&Date Émission :"
        '
        'EchdateLabel
        '
        EchdateLabel.AutoSize = True
        EchdateLabel.Location = New System.Drawing.Point(31, 177)
        EchdateLabel.Name = "EchdateLabel"
        EchdateLabel.Size = New System.Drawing.Size(88, 13)
        EchdateLabel.TabIndex = 11
        EchdateLabel.Text = "&Date Échéance :"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(31, 23)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(65, 13)
        Label1.TabIndex = 13
        Label1.Text = "&N° Chèque :"
        '
        'BeneficiaireLabel
        '
        BeneficiaireLabel.AutoSize = True
        BeneficiaireLabel.Location = New System.Drawing.Point(31, 53)
        BeneficiaireLabel.Name = "BeneficiaireLabel"
        BeneficiaireLabel.Size = New System.Drawing.Size(68, 13)
        BeneficiaireLabel.TabIndex = 12
        BeneficiaireLabel.Text = "&Bénéficiaire :"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(31, 83)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(74, 13)
        Label2.TabIndex = 14
        Label2.Text = "&Commentaire :"
        '
        'TblCheckBindingNavigator
        '
        Me.TblCheckBindingNavigator.AddNewItem = Nothing
        Me.TblCheckBindingNavigator.BindingSource = Me.TblCheckBindingSource
        Me.TblCheckBindingNavigator.CountItem = Nothing
        Me.TblCheckBindingNavigator.DeleteItem = Nothing
        Me.TblCheckBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblCheckBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TblCheckBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.CmdExit})
        Me.TblCheckBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblCheckBindingNavigator.MoveFirstItem = Nothing
        Me.TblCheckBindingNavigator.MoveLastItem = Nothing
        Me.TblCheckBindingNavigator.MoveNextItem = Nothing
        Me.TblCheckBindingNavigator.MovePreviousItem = Nothing
        Me.TblCheckBindingNavigator.Name = "TblCheckBindingNavigator"
        Me.TblCheckBindingNavigator.PositionItem = Nothing
        Me.TblCheckBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TblCheckBindingNavigator.Size = New System.Drawing.Size(436, 39)
        Me.TblCheckBindingNavigator.TabIndex = 0
        Me.TblCheckBindingNavigator.Text = "BindingNavigator1"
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
        'TblCheckBindingNavigatorSaveItem
        '
        Me.TblCheckBindingNavigatorSaveItem.Image = My.Resources.Resources.save32
        Me.TblCheckBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TblCheckBindingNavigatorSaveItem.Name = "TblCheckBindingNavigatorSaveItem"
        Me.TblCheckBindingNavigatorSaveItem.Size = New System.Drawing.Size(149, 36)
        Me.TblCheckBindingNavigatorSaveItem.Text = "Enregistrer (Ctrl + S)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'CmdExit
        '
        Me.CmdExit.Image = My.Resources.Resources.exit32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(80, 36)
        Me.CmdExit.Text = "Quitter"
        '
        'IdcheckbookLabel1
        '
        Me.IdcheckbookLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.IdcheckbookLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IdcheckbookLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCheckBindingSource, "idcheckbook", True))
        Me.IdcheckbookLabel1.Location = New System.Drawing.Point(126, 49)
        Me.IdcheckbookLabel1.Name = "IdcheckbookLabel1"
        Me.IdcheckbookLabel1.Size = New System.Drawing.Size(250, 20)
        Me.IdcheckbookLabel1.TabIndex = 1
        '
        'LibbancLabel1
        '
        Me.LibbancLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LibbancLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LibbancLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCheckBindingSource, "libbanc", True))
        Me.LibbancLabel1.Location = New System.Drawing.Point(126, 77)
        Me.LibbancLabel1.Name = "LibbancLabel1"
        Me.LibbancLabel1.Size = New System.Drawing.Size(250, 20)
        Me.LibbancLabel1.TabIndex = 2
        '
        'StatutComboBox
        '
        Me.StatutComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCheckBindingSource, "statut", True))
        Me.StatutComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StatutComboBox.FormattingEnabled = True
        Me.StatutComboBox.ItemHeight = 13
        Me.StatutComboBox.Items.AddRange(New Object() {"Vierge", "Encaissé", "Instance", "Annulé", "Impayé", "Caution", "Préavis"})
        Me.StatutComboBox.Location = New System.Drawing.Point(126, 20)
        Me.StatutComboBox.Name = "StatutComboBox"
        Me.StatutComboBox.Size = New System.Drawing.Size(250, 21)
        Me.StatutComboBox.TabIndex = 3
        '
        'MntcheckTextBox
        '
        Me.MntcheckTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCheckBindingSource, "mntcheck", True))
        Me.MntcheckTextBox.Location = New System.Drawing.Point(126, 111)
        Me.MntcheckTextBox.Name = "MntcheckTextBox"
        Me.MntcheckTextBox.Size = New System.Drawing.Size(250, 20)
        Me.MntcheckTextBox.TabIndex = 5
        '
        'DatecheckDateTimePicker
        '
        Me.DatecheckDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblCheckBindingSource, "datecheck", True))
        Me.DatecheckDateTimePicker.Location = New System.Drawing.Point(126, 141)
        Me.DatecheckDateTimePicker.Name = "DatecheckDateTimePicker"
        Me.DatecheckDateTimePicker.Size = New System.Drawing.Size(250, 20)
        Me.DatecheckDateTimePicker.TabIndex = 6
        '
        'EchdateDateTimePicker
        '
        Me.EchdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TblCheckBindingSource, "echdate", True))
        Me.EchdateDateTimePicker.Location = New System.Drawing.Point(126, 171)
        Me.EchdateDateTimePicker.Name = "EchdateDateTimePicker"
        Me.EchdateDateTimePicker.Size = New System.Drawing.Size(250, 20)
        Me.EchdateDateTimePicker.TabIndex = 7
        '
        'TxtNumCheck
        '
        Me.TxtNumCheck.BackColor = System.Drawing.SystemColors.Info
        Me.TxtNumCheck.Location = New System.Drawing.Point(126, 20)
        Me.TxtNumCheck.Name = "TxtNumCheck"
        Me.TxtNumCheck.Size = New System.Drawing.Size(250, 20)
        Me.TxtNumCheck.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtNumCheck)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(IdcheckbookLabel)
        Me.GroupBox1.Controls.Add(Me.IdcheckbookLabel1)
        Me.GroupBox1.Controls.Add(Me.LibbancLabel1)
        Me.GroupBox1.Controls.Add(LibbancLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(410, 111)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Label2)
        Me.GroupBox2.Controls.Add(Me.TxtComment)
        Me.GroupBox2.Controls.Add(BeneficiaireLabel)
        Me.GroupBox2.Controls.Add(EchdateLabel)
        Me.GroupBox2.Controls.Add(Me.EchdateDateTimePicker)
        Me.GroupBox2.Controls.Add(Me.BeneficiaireTextBox)
        Me.GroupBox2.Controls.Add(DatecheckLabel)
        Me.GroupBox2.Controls.Add(Me.DatecheckDateTimePicker)
        Me.GroupBox2.Controls.Add(MntcheckLabel)
        Me.GroupBox2.Controls.Add(Me.MntcheckTextBox)
        Me.GroupBox2.Controls.Add(StatutLabel)
        Me.GroupBox2.Controls.Add(Me.StatutComboBox)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 167)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(410, 206)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'TxtComment
        '
        Me.TxtComment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCheckBindingSource, "scomment", True))
        Me.TxtComment.Location = New System.Drawing.Point(126, 80)
        Me.TxtComment.MaxLength = 255
        Me.TxtComment.Name = "TxtComment"
        Me.TxtComment.Size = New System.Drawing.Size(250, 20)
        Me.TxtComment.TabIndex = 13
        '
        'BeneficiaireTextBox
        '
        Me.BeneficiaireTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblCheckBindingSource, "beneficiaire", True))
        Me.BeneficiaireTextBox.Location = New System.Drawing.Point(126, 50)
        Me.BeneficiaireTextBox.Name = "BeneficiaireTextBox"
        Me.BeneficiaireTextBox.Size = New System.Drawing.Size(250, 20)
        Me.BeneficiaireTextBox.TabIndex = 4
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
        'FrmQuickCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 385)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TblCheckBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmQuickCheck"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Chèque Rapide"
        CType(Me.TblCheckBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblCheckBindingNavigator.ResumeLayout(False)
        Me.TblCheckBindingNavigator.PerformLayout()
        CType(Me.TblCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckbookTrackingDataSet As CheckbookTracking.CheckbookTrackingDataSet
    Friend WithEvents TblCheckBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblCheckTableAdapter As CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TblCheckTableAdapter
    Friend WithEvents TableAdapterManager As CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblCheckBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents TblCheckBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdcheckbookLabel1 As System.Windows.Forms.Label
    Friend WithEvents LibbancLabel1 As System.Windows.Forms.Label
    Friend WithEvents StatutComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents MntcheckTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DatecheckDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EchdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtNumCheck As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents BeneficiaireTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxtComment As System.Windows.Forms.TextBox
End Class
