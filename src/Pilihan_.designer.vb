<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pilihan_
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.Button30 = New System.Windows.Forms.Button()
        Me.btnPlus = New System.Windows.Forms.Button()
        Me.btnMinus = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Transparent
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Button30.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button30.Font = New System.Drawing.Font("Times New Roman", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.White
        Me.Button30.Location = New System.Drawing.Point(0, 0)
        Me.Button30.Margin = New System.Windows.Forms.Padding(0)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(77, 83)
        Me.Button30.TabIndex = 14
        Me.Button30.Text = "  AKTIVASI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  SMARTFREN"
        Me.Button30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button30.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Button30.UseVisualStyleBackColor = False
        '
        'btnPlus
        '
        Me.btnPlus.BackColor = System.Drawing.Color.Transparent
        Me.btnPlus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPlus.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnPlus.FlatAppearance.BorderSize = 0
        Me.btnPlus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlus.Font = New System.Drawing.Font("Sitka Subheading", 6.75!, System.Drawing.FontStyle.Bold)
        Me.btnPlus.ForeColor = System.Drawing.Color.White
        Me.btnPlus.Image = My.Resources.Resources.icons8_plus_48
        Me.btnPlus.Location = New System.Drawing.Point(62, 0)
        Me.btnPlus.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.Size = New System.Drawing.Size(13, 15)
        Me.btnPlus.TabIndex = 15
        Me.btnPlus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPlus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnPlus.UseVisualStyleBackColor = False
        '
        'btnMinus
        '
        Me.btnMinus.BackColor = System.Drawing.Color.Transparent
        Me.btnMinus.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMinus.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnMinus.FlatAppearance.BorderSize = 0
        Me.btnMinus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMinus.Font = New System.Drawing.Font("Sitka Subheading", 6.75!, System.Drawing.FontStyle.Bold)
        Me.btnMinus.ForeColor = System.Drawing.Color.White
        Me.btnMinus.Image = My.Resources.Resources.icons8_minus_481
        Me.btnMinus.Location = New System.Drawing.Point(60, 0)
        Me.btnMinus.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.Size = New System.Drawing.Size(15, 15)
        Me.btnMinus.TabIndex = 17
        Me.btnMinus.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnMinus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnMinus.UseVisualStyleBackColor = False
        '
        'Pilihan_
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.btnMinus)
        Me.Controls.Add(Me.btnPlus)
        Me.Controls.Add(Me.Button30)
        Me.Name = "Pilihan_"
        Me.Size = New System.Drawing.Size(77, 83)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Button30 As Button
    Public WithEvents btnPlus As Button
    Public WithEvents btnMinus As Button
End Class
