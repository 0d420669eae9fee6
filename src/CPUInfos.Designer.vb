<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CPUInfos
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
        Me.LstCPU = New System.Windows.Forms.ListView()
        Me.ColPropriete = New System.Windows.Forms.ColumnHeader()
        Me.ColValeur = New System.Windows.Forms.ColumnHeader()
        Me.SuspendLayout()
        '
        'LstCPU
        '
        Me.LstCPU.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColPropriete, Me.ColValeur})
        Me.LstCPU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LstCPU.FullRowSelect = True
        Me.LstCPU.GridLines = True
        Me.LstCPU.Location = New System.Drawing.Point(0, 0)
        Me.LstCPU.Name = "LstCPU"
        Me.LstCPU.Size = New System.Drawing.Size(434, 161)
        Me.LstCPU.TabIndex = 0
        Me.LstCPU.UseCompatibleStateImageBehavior = False
        Me.LstCPU.View = System.Windows.Forms.View.Details
        '
        'ColPropriete
        '
        Me.ColPropriete.Text = "Propriété"
        Me.ColPropriete.Width = 140
        '
        'ColValeur
        '
        Me.ColValeur.Text = "Valeur"
        Me.ColValeur.Width = 270
        '
        'CPUInfos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 161)
        Me.Controls.Add(Me.LstCPU)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CPUInfos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Informations processeur"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LstCPU As System.Windows.Forms.ListView
    Friend WithEvents ColPropriete As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColValeur As System.Windows.Forms.ColumnHeader
End Class
