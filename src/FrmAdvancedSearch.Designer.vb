<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAdvancedSearch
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
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAdvancedSearch))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtMnt2 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.TxtMnt1 = New System.Windows.Forms.TextBox
        Me.CmbBenif = New System.Windows.Forms.ComboBox
        Me.LibBenifBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckbookTrackingDataSet = New CheckbookTracking.CheckbookTrackingDataSet
        Me.TxtNumCheck = New System.Windows.Forms.TextBox
        Me.Lib_BenifTableAdapter = New CheckbookTracking.CheckbookTrackingDataSetTableAdapters.Lib_BenifTableAdapter
        Me.BtnExit = New System.Windows.Forms.Button
        Me.BtnOK = New System.Windows.Forms.Button
        Label1 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LibBenifBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(31, 49)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(62, 13)
        Label2.TabIndex = 726
        Label2.Text = "&Bénéficiaire"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(31, 76)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(52, 13)
        Label3.TabIndex = 728
        Label3.Text = "&Montant :"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtMnt2)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.TxtMnt1)
        Me.GroupBox1.Controls.Add(Label3)
        Me.GroupBox1.Controls.Add(Label2)
        Me.GroupBox1.Controls.Add(Me.CmbBenif)
        Me.GroupBox1.Controls.Add(Me.TxtNumCheck)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(460, 107)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'TxtMnt2
        '
        Me.TxtMnt2.BackColor = System.Drawing.SystemColors.Control
        Me.TxtMnt2.Location = New System.Drawing.Point(291, 73)
        Me.TxtMnt2.Name = "TxtMnt2"
        Me.TxtMnt2.Size = New System.Drawing.Size(135, 20)
        Me.TxtMnt2.TabIndex = 730
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.between32
        Me.PictureBox1.Location = New System.Drawing.Point(266, 73)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 729
        Me.PictureBox1.TabStop = False
        '
        'TxtMnt1
        '
        Me.TxtMnt1.BackColor = System.Drawing.SystemColors.Control
        Me.TxtMnt1.Location = New System.Drawing.Point(126, 73)
        Me.TxtMnt1.Name = "TxtMnt1"
        Me.TxtMnt1.Size = New System.Drawing.Size(135, 20)
        Me.TxtMnt1.TabIndex = 727
        '
        'CmbBenif
        '
        Me.CmbBenif.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbBenif.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbBenif.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmbBenif.DataSource = Me.LibBenifBindingSource
        Me.CmbBenif.DisplayMember = "beneficiaire"
        Me.CmbBenif.FormattingEnabled = True
        Me.CmbBenif.Location = New System.Drawing.Point(126, 46)
        Me.CmbBenif.Name = "CmbBenif"
        Me.CmbBenif.Size = New System.Drawing.Size(300, 21)
        Me.CmbBenif.TabIndex = 725
        Me.CmbBenif.ValueMember = "beneficiaire"
        '
        'LibBenifBindingSource
        '
        Me.LibBenifBindingSource.DataMember = "Lib_Benif"
        Me.LibBenifBindingSource.DataSource = Me.CheckbookTrackingDataSet
        '
        'CheckbookTrackingDataSet
        '
        Me.CheckbookTrackingDataSet.DataSetName = "CheckbookTrackingDataSet"
        Me.CheckbookTrackingDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TxtNumCheck
        '
        Me.TxtNumCheck.BackColor = System.Drawing.SystemColors.Control
        Me.TxtNumCheck.Location = New System.Drawing.Point(126, 20)
        Me.TxtNumCheck.Name = "TxtNumCheck"
        Me.TxtNumCheck.Size = New System.Drawing.Size(300, 20)
        Me.TxtNumCheck.TabIndex = 0
        '
        'Lib_BenifTableAdapter
        '
        Me.Lib_BenifTableAdapter.ClearBeforeFill = True
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = My.Resources.Resources.exit32
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(367, 123)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(105, 40)
        Me.BtnExit.TabIndex = 10
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnOK
        '
        Me.BtnOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOK.Image = My.Resources.Resources.ok32
        Me.BtnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnOK.Location = New System.Drawing.Point(256, 123)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(105, 40)
        Me.BtnOK.TabIndex = 11
        Me.BtnOK.Text = "&OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'FrmAdvancedSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(486, 167)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAdvancedSearch"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Recherche avancée"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LibBenifBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckbookTrackingDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtNumCheck As System.Windows.Forms.TextBox
    Friend WithEvents CmbBenif As System.Windows.Forms.ComboBox
    Friend WithEvents CheckbookTrackingDataSet As CheckbookTracking.CheckbookTrackingDataSet
    Friend WithEvents LibBenifBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Lib_BenifTableAdapter As CheckbookTracking.CheckbookTrackingDataSetTableAdapters.Lib_BenifTableAdapter
    Friend WithEvents TxtMnt1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TxtMnt2 As System.Windows.Forms.TextBox
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnOK As System.Windows.Forms.Button
End Class
