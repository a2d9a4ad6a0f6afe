<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl17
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
        Me.Txkode = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnStatusproduk = New System.Windows.Forms.Button()
        Me.TxNamaproduk = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Txkode
        '
        Me.Txkode.Location = New System.Drawing.Point(335, 3)
        Me.Txkode.Name = "Txkode"
        Me.Txkode.Size = New System.Drawing.Size(100, 20)
        Me.Txkode.TabIndex = 32
        Me.Txkode.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(8, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(515, 21)
        Me.Panel1.TabIndex = 31
        '
        'btnStatusproduk
        '
        Me.btnStatusproduk.BackColor = System.Drawing.Color.DarkGreen
        Me.btnStatusproduk.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnStatusproduk.FlatAppearance.BorderSize = 0
        Me.btnStatusproduk.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStatusproduk.ForeColor = System.Drawing.Color.White
        Me.btnStatusproduk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStatusproduk.Location = New System.Drawing.Point(313, 11)
        Me.btnStatusproduk.Name = "btnStatusproduk"
        Me.btnStatusproduk.Size = New System.Drawing.Size(107, 23)
        Me.btnStatusproduk.TabIndex = 29
        Me.btnStatusproduk.Text = "OPEN"
        Me.btnStatusproduk.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnStatusproduk.UseVisualStyleBackColor = False
        '
        'TxNamaproduk
        '
        Me.TxNamaproduk.AutoSize = True
        Me.TxNamaproduk.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxNamaproduk.Location = New System.Drawing.Point(16, 16)
        Me.TxNamaproduk.Name = "TxNamaproduk"
        Me.TxNamaproduk.Size = New System.Drawing.Size(110, 15)
        Me.TxNamaproduk.TabIndex = 28
        Me.TxNamaproduk.Text = "PULSA REGGULER"
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = My.Resources.Resources.icons8_arrow_right_64
        Me.Button5.Location = New System.Drawing.Point(441, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(85, 45)
        Me.Button5.TabIndex = 30
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = True
        '
        'UserControl17
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Txkode)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btnStatusproduk)
        Me.Controls.Add(Me.TxNamaproduk)
        Me.Name = "UserControl17"
        Me.Size = New System.Drawing.Size(526, 45)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Txkode As TextBox
    Friend WithEvents Panel1 As Panel
    Private WithEvents Button5 As Button
    Public WithEvents btnStatusproduk As Button
    Public WithEvents TxNamaproduk As Label
End Class
