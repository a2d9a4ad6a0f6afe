<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl9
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
        Me.Button5 = New System.Windows.Forms.Button()
        Me.btnStatus = New System.Windows.Forms.Button()
        Me.txMetodetopup = New System.Windows.Forms.Label()
        Me.txNominaltopup = New System.Windows.Forms.Label()
        Me.txIdtopup = New System.Windows.Forms.TextBox()
        Me.picTiket = New System.Windows.Forms.PictureBox()
        CType(Me.picTiket, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Location = New System.Drawing.Point(10, 56)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 16)
        Me.Panel1.TabIndex = 31
        '
        'Button5
        '
        Me.Button5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Image = My.Resources.Resources.icons8_trash_48
        Me.Button5.Location = New System.Drawing.Point(400, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(56, 59)
        Me.Button5.TabIndex = 30
        Me.Button5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button5.UseVisualStyleBackColor = True
        '
        'btnStatus
        '
        Me.btnStatus.BackColor = System.Drawing.Color.DarkGreen
        Me.btnStatus.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnStatus.FlatAppearance.BorderSize = 0
        Me.btnStatus.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStatus.ForeColor = System.Drawing.Color.White
        Me.btnStatus.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnStatus.Location = New System.Drawing.Point(275, 8)
        Me.btnStatus.Name = "btnStatus"
        Me.btnStatus.Size = New System.Drawing.Size(123, 41)
        Me.btnStatus.TabIndex = 29
        Me.btnStatus.Text = "EXPIRED"
        Me.btnStatus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnStatus.UseVisualStyleBackColor = False
        '
        'txMetodetopup
        '
        Me.txMetodetopup.AutoSize = True
        Me.txMetodetopup.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txMetodetopup.Location = New System.Drawing.Point(17, 7)
        Me.txMetodetopup.Name = "txMetodetopup"
        Me.txMetodetopup.Size = New System.Drawing.Size(131, 15)
        Me.txMetodetopup.TabIndex = 28
        Me.txMetodetopup.Text = "ALFAMART SELLEZO"
        '
        'txNominaltopup
        '
        Me.txNominaltopup.AutoSize = True
        Me.txNominaltopup.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNominaltopup.Location = New System.Drawing.Point(17, 27)
        Me.txNominaltopup.Name = "txNominaltopup"
        Me.txNominaltopup.Size = New System.Drawing.Size(128, 24)
        Me.txNominaltopup.TabIndex = 33
        Me.txNominaltopup.Text = "Rp 1.000.500"
        '
        'txIdtopup
        '
        Me.txIdtopup.Location = New System.Drawing.Point(327, 36)
        Me.txIdtopup.Name = "txIdtopup"
        Me.txIdtopup.Size = New System.Drawing.Size(8, 20)
        Me.txIdtopup.TabIndex = 34
        Me.txIdtopup.Visible = False
        '
        'picTiket
        '
        Me.picTiket.BackgroundImage = My.Resources.Resources.Group_302
        Me.picTiket.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picTiket.Location = New System.Drawing.Point(166, 4)
        Me.picTiket.Name = "picTiket"
        Me.picTiket.Size = New System.Drawing.Size(88, 49)
        Me.picTiket.TabIndex = 35
        Me.picTiket.TabStop = False
        '
        'UserControl9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.BackgroundImage = My.Resources.Resources.Rectangle_3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.picTiket)
        Me.Controls.Add(Me.txIdtopup)
        Me.Controls.Add(Me.txNominaltopup)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btnStatus)
        Me.Controls.Add(Me.txMetodetopup)
        Me.DoubleBuffered = True
        Me.Name = "UserControl9"
        Me.Size = New System.Drawing.Size(456, 59)
        CType(Me.picTiket, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents btnStatus As Button
    Public WithEvents txMetodetopup As Label
    Public WithEvents txNominaltopup As Label
    Public WithEvents Panel1 As Panel
    Public WithEvents Button5 As Button
    Public WithEvents txIdtopup As TextBox
    Friend WithEvents picTiket As PictureBox
End Class
