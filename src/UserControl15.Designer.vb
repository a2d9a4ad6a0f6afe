<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl15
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txSaldo = New System.Windows.Forms.TextBox()
        Me.txKodeagen = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.Rectangle_3
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.txSaldo)
        Me.Panel1.Controls.Add(Me.txKodeagen)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(334, 46)
        Me.Panel1.TabIndex = 32
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.icons8_plus_48
        Me.PictureBox1.Location = New System.Drawing.Point(193, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(22, 19)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        '
        'txSaldo
        '
        Me.txSaldo.BackColor = System.Drawing.Color.Snow
        Me.txSaldo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txSaldo.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txSaldo.ForeColor = System.Drawing.Color.Black
        Me.txSaldo.Location = New System.Drawing.Point(221, 14)
        Me.txSaldo.Name = "txSaldo"
        Me.txSaldo.ReadOnly = True
        Me.txSaldo.Size = New System.Drawing.Size(105, 16)
        Me.txSaldo.TabIndex = 28
        Me.txSaldo.Text = "Rp 5300"
        '
        'txKodeagen
        '
        Me.txKodeagen.BackColor = System.Drawing.Color.Snow
        Me.txKodeagen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txKodeagen.Font = New System.Drawing.Font("Trebuchet MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txKodeagen.ForeColor = System.Drawing.Color.Black
        Me.txKodeagen.Location = New System.Drawing.Point(14, 14)
        Me.txKodeagen.Name = "txKodeagen"
        Me.txKodeagen.ReadOnly = True
        Me.txKodeagen.Size = New System.Drawing.Size(145, 16)
        Me.txKodeagen.TabIndex = 27
        Me.txKodeagen.Text = "PULSA REGULER 5000"
        '
        'UserControl15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UserControl15"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.Size = New System.Drawing.Size(340, 52)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents txSaldo As TextBox
    Friend WithEvents txKodeagen As TextBox
End Class
