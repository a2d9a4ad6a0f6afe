<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl2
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnTranswhite = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.kode = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "PULSA REGGULER"
        '
        'btnTranswhite
        '
        Me.btnTranswhite.BackColor = System.Drawing.Color.DarkGreen
        Me.btnTranswhite.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnTranswhite.FlatAppearance.BorderSize = 0
        Me.btnTranswhite.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTranswhite.ForeColor = System.Drawing.Color.White
        Me.btnTranswhite.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTranswhite.Location = New System.Drawing.Point(187, 12)
        Me.btnTranswhite.Name = "btnTranswhite"
        Me.btnTranswhite.Size = New System.Drawing.Size(107, 23)
        Me.btnTranswhite.TabIndex = 3
        Me.btnTranswhite.Text = "OPEN"
        Me.btnTranswhite.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnTranswhite.UseVisualStyleBackColor = False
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
        Me.Button5.Location = New System.Drawing.Point(300, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(85, 45)
        Me.Button5.TabIndex = 25
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(14, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(356, 10)
        Me.Panel1.TabIndex = 26
        '
        'kode
        '
        Me.kode.Location = New System.Drawing.Point(300, 35)
        Me.kode.Name = "kode"
        Me.kode.Size = New System.Drawing.Size(100, 20)
        Me.kode.TabIndex = 27
        Me.kode.Visible = False
        '
        'UserControl2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = My.Resources.Resources.Rectangle_3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.kode)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btnTranswhite)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.Name = "UserControl2"
        Me.Size = New System.Drawing.Size(385, 45)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Button5 As Button
    Friend WithEvents Panel1 As Panel
    Public WithEvents Label1 As Label
    Public WithEvents btnTranswhite As Button
    Friend WithEvents kode As TextBox
    Public WithEvents textbox As Button
End Class
