<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmActivation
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
        Me.LblProductKey = New System.Windows.Forms.Label()
        Me.TxtProductKey = New System.Windows.Forms.TextBox()
        Me.BtnActivate = New System.Windows.Forms.Button()
        Me.BtnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblProductKey
        '
        Me.LblProductKey.AutoSize = True
        Me.LblProductKey.Location = New System.Drawing.Point(12, 15)
        Me.LblProductKey.Name = "LblProductKey"
        Me.LblProductKey.Size = New System.Drawing.Size(150, 13)
        Me.LblProductKey.TabIndex = 0
        Me.LblProductKey.Text = "SVP insérer la clé de produit :"
        '
        'TxtProductKey
        '
        Me.TxtProductKey.Location = New System.Drawing.Point(15, 35)
        Me.TxtProductKey.Name = "TxtProductKey"
        Me.TxtProductKey.Size = New System.Drawing.Size(286, 20)
        Me.TxtProductKey.TabIndex = 1
        '
        'BtnActivate
        '
        Me.BtnActivate.Location = New System.Drawing.Point(145, 68)
        Me.BtnActivate.Name = "BtnActivate"
        Me.BtnActivate.Size = New System.Drawing.Size(75, 25)
        Me.BtnActivate.TabIndex = 2
        Me.BtnActivate.Text = "&Activer"
        Me.BtnActivate.UseVisualStyleBackColor = True
        '
        'BtnCancel
        '
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.Location = New System.Drawing.Point(226, 68)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 25)
        Me.BtnCancel.TabIndex = 3
        Me.BtnCancel.Text = "A&nnuler"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'FrmActivation
        '
        Me.AcceptButton = Me.BtnActivate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(316, 105)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnActivate)
        Me.Controls.Add(Me.TxtProductKey)
        Me.Controls.Add(Me.LblProductKey)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmActivation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Activation"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblProductKey As System.Windows.Forms.Label
    Friend WithEvents TxtProductKey As System.Windows.Forms.TextBox
    Friend WithEvents BtnActivate As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
End Class
