<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class calculatrices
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
        Me.TxtDisplay = New System.Windows.Forms.TextBox()
        Me.GrpBase = New System.Windows.Forms.GroupBox()
        Me.RdoBin = New System.Windows.Forms.RadioButton()
        Me.RdoOct = New System.Windows.Forms.RadioButton()
        Me.RdoDec = New System.Windows.Forms.RadioButton()
        Me.RdoHex = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GrpBase.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtDisplay
        '
        Me.TxtDisplay.BackColor = System.Drawing.Color.White
        Me.TxtDisplay.Dock = System.Windows.Forms.DockStyle.Top
        Me.TxtDisplay.Font = New System.Drawing.Font("Segoe UI", 14.25!)
        Me.TxtDisplay.Location = New System.Drawing.Point(6, 6)
        Me.TxtDisplay.Name = "TxtDisplay"
        Me.TxtDisplay.ReadOnly = True
        Me.TxtDisplay.Size = New System.Drawing.Size(292, 33)
        Me.TxtDisplay.TabIndex = 0
        Me.TxtDisplay.TabStop = False
        Me.TxtDisplay.Text = "0"
        Me.TxtDisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GrpBase
        '
        Me.GrpBase.Controls.Add(Me.RdoHex)
        Me.GrpBase.Controls.Add(Me.RdoDec)
        Me.GrpBase.Controls.Add(Me.RdoOct)
        Me.GrpBase.Controls.Add(Me.RdoBin)
        Me.GrpBase.Dock = System.Windows.Forms.DockStyle.Top
        Me.GrpBase.Location = New System.Drawing.Point(6, 39)
        Me.GrpBase.Name = "GrpBase"
        Me.GrpBase.Size = New System.Drawing.Size(292, 42)
        Me.GrpBase.TabIndex = 1
        Me.GrpBase.TabStop = False
        Me.GrpBase.Text = "Base"
        '
        'RdoBin
        '
        Me.RdoBin.AutoSize = True
        Me.RdoBin.Location = New System.Drawing.Point(12, 16)
        Me.RdoBin.Name = "RdoBin"
        Me.RdoBin.Size = New System.Drawing.Size(60, 17)
        Me.RdoBin.TabIndex = 0
        Me.RdoBin.Tag = "2"
        Me.RdoBin.Text = "Bin"
        Me.RdoBin.UseVisualStyleBackColor = True
        '
        'RdoOct
        '
        Me.RdoOct.AutoSize = True
        Me.RdoOct.Location = New System.Drawing.Point(82, 16)
        Me.RdoOct.Name = "RdoOct"
        Me.RdoOct.Size = New System.Drawing.Size(60, 17)
        Me.RdoOct.TabIndex = 1
        Me.RdoOct.Tag = "8"
        Me.RdoOct.Text = "Oct"
        Me.RdoOct.UseVisualStyleBackColor = True
        '
        'RdoDec
        '
        Me.RdoDec.AutoSize = True
        Me.RdoDec.Location = New System.Drawing.Point(152, 16)
        Me.RdoDec.Name = "RdoDec"
        Me.RdoDec.Size = New System.Drawing.Size(60, 17)
        Me.RdoDec.TabIndex = 2
        Me.RdoDec.Tag = "10"
        Me.RdoDec.Text = "Déc"
        Me.RdoDec.UseVisualStyleBackColor = True
        '
        'RdoHex
        '
        Me.RdoHex.AutoSize = True
        Me.RdoHex.Location = New System.Drawing.Point(222, 16)
        Me.RdoHex.Name = "RdoHex"
        Me.RdoHex.Size = New System.Drawing.Size(60, 17)
        Me.RdoHex.TabIndex = 3
        Me.RdoHex.Tag = "16"
        Me.RdoHex.Text = "Hex"
        Me.RdoHex.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 81)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(292, 234)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'calculatrices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 321)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.GrpBase)
        Me.Controls.Add(Me.TxtDisplay)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "calculatrices"
        Me.Padding = New System.Windows.Forms.Padding(6)
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calculatrice"
        Me.GrpBase.ResumeLayout(False)
        Me.GrpBase.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtDisplay As System.Windows.Forms.TextBox
    Friend WithEvents GrpBase As System.Windows.Forms.GroupBox
    Friend WithEvents RdoBin As System.Windows.Forms.RadioButton
    Friend WithEvents RdoOct As System.Windows.Forms.RadioButton
    Friend WithEvents RdoDec As System.Windows.Forms.RadioButton
    Friend WithEvents RdoHex As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
