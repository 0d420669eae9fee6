<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSwitchCompany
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSwitchCompany))
        Me.CmbCompany = New System.Windows.Forms.ComboBox()
        Me.TblSocieteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckbookTrackingDataSet = New CheckbookTracking.CheckbookTrackingDataSet()
        Me.TblSocieteTableAdapter = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TblSocieteTableAdapter()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnSwitch = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lvCompany = New System.Windows.Forms.ListView()
        Me.cod_cmp = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmp = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CmbCompany
        '
        Me.CmbCompany.BackColor = System.Drawing.Color.White
        Me.CmbCompany.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblSocieteBindingSource, "cod_soc", True))
        Me.CmbCompany.DataSource = Me.TblSocieteBindingSource
        Me.CmbCompany.DisplayMember = "Lib_Soc"
        Me.CmbCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmbCompany.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CmbCompany.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCompany.FormattingEnabled = True
        Me.CmbCompany.Location = New System.Drawing.Point(3, 16)
        Me.CmbCompany.MaxDropDownItems = 30
        Me.CmbCompany.Name = "CmbCompany"
        Me.CmbCompany.Size = New System.Drawing.Size(427, 190)
        Me.CmbCompany.TabIndex = 700
        Me.CmbCompany.ValueMember = "Lib_Soc"
        '
        'TblSocieteBindingSource
        '
        Me.TblSocieteBindingSource.DataMember = "TblSociete"
        Me.TblSocieteBindingSource.DataSource = Me.CheckbookTrackingDataSet
        '
        'CheckbookTrackingDataSet
        '
        Me.CheckbookTrackingDataSet.DataSetName = "CheckbookTrackingDataSet"
        Me.CheckbookTrackingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSocieteTableAdapter
        '
        Me.TblSocieteTableAdapter.ClearBeforeFill = True
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = My.Resources.Resources.exit32
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(233, 15)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(110, 45)
        Me.BtnExit.TabIndex = 9
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnSwitch
        '
        Me.BtnSwitch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnSwitch.Enabled = False
        Me.BtnSwitch.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSwitch.Image = My.Resources.Resources.switch32
        Me.BtnSwitch.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnSwitch.Location = New System.Drawing.Point(86, 15)
        Me.BtnSwitch.Name = "BtnSwitch"
        Me.BtnSwitch.Size = New System.Drawing.Size(140, 45)
        Me.BtnSwitch.TabIndex = 8
        Me.BtnSwitch.Text = "&Changer"
        Me.BtnSwitch.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lvCompany)
        Me.GroupBox2.Controls.Add(Me.BtnSwitch)
        Me.GroupBox2.Controls.Add(Me.BtnExit)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 227)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(433, 69)
        Me.GroupBox2.TabIndex = 837
        Me.GroupBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CmbCompany)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(433, 209)
        Me.GroupBox1.TabIndex = 838
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Société"
        '
        'lvCompany
        '
        Me.lvCompany.BackColor = System.Drawing.Color.White
        Me.lvCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvCompany.CheckBoxes = True
        Me.lvCompany.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.cod_cmp, Me.cmp})
        Me.lvCompany.ForeColor = System.Drawing.Color.Black
        Me.lvCompany.FullRowSelect = True
        Me.lvCompany.GridLines = True
        Me.lvCompany.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvCompany.Location = New System.Drawing.Point(27, 19)
        Me.lvCompany.MultiSelect = False
        Me.lvCompany.Name = "lvCompany"
        Me.lvCompany.Size = New System.Drawing.Size(34, 41)
        Me.lvCompany.SmallImageList = Me.ImageList1
        Me.lvCompany.TabIndex = 12
        Me.lvCompany.Tag = "427; 198"
        Me.lvCompany.UseCompatibleStateImageBehavior = False
        Me.lvCompany.View = System.Windows.Forms.View.Details
        Me.lvCompany.Visible = False
        '
        'cod_cmp
        '
        Me.cod_cmp.Text = "Code"
        Me.cod_cmp.Width = 100
        '
        'cmp
        '
        Me.cmp.Text = "Société"
        Me.cmp.Width = 300
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "company32.png")
        '
        'FrmSwitchCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(457, 313)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSwitchCompany"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Changer la société"
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        ' Sous Mono, le tri ne peut être posé qu'une fois la source initialisée (EndInit).
        Me.TblSocieteBindingSource.Sort = "cod_soc asc"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmbCompany As System.Windows.Forms.ComboBox
    Friend WithEvents CheckbookTrackingDataSet As CheckbookTracking.CheckbookTrackingDataSet
    Friend WithEvents TblSocieteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSocieteTableAdapter As CheckbookTracking.CheckbookTrackingDataSetTableAdapters.TblSocieteTableAdapter
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnSwitch As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lvCompany As System.Windows.Forms.ListView
    Private WithEvents cod_cmp As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmp As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
