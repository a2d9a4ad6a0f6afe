<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControl5
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.txNamaproduk = New System.Windows.Forms.Label()
        Me.txHargaproduk = New System.Windows.Forms.TextBox()
        Me.txPoinproduk = New System.Windows.Forms.TextBox()
        Me.btnStatusproduk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txNamaproduk
        '
        Me.txNamaproduk.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txNamaproduk.Location = New System.Drawing.Point(10, 6)
        Me.txNamaproduk.Name = "txNamaproduk"
        Me.txNamaproduk.Size = New System.Drawing.Size(170, 32)
        Me.txNamaproduk.TabIndex = 0
        '
        'txHargaproduk
        '
        Me.txHargaproduk.BackColor = System.Drawing.Color.White
        Me.txHargaproduk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txHargaproduk.Location = New System.Drawing.Point(10, 42)
        Me.txHargaproduk.Name = "txHargaproduk"
        Me.txHargaproduk.ReadOnly = True
        Me.txHargaproduk.Size = New System.Drawing.Size(100, 13)
        Me.txHargaproduk.TabIndex = 1
        '
        'txPoinproduk
        '
        Me.txPoinproduk.BackColor = System.Drawing.Color.White
        Me.txPoinproduk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txPoinproduk.Location = New System.Drawing.Point(115, 42)
        Me.txPoinproduk.Name = "txPoinproduk"
        Me.txPoinproduk.ReadOnly = True
        Me.txPoinproduk.Size = New System.Drawing.Size(65, 13)
        Me.txPoinproduk.TabIndex = 2
        '
        'btnStatusproduk
        '
        Me.btnStatusproduk.BackColor = System.Drawing.Color.DarkGreen
        Me.btnStatusproduk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStatusproduk.ForeColor = System.Drawing.Color.White
        Me.btnStatusproduk.Location = New System.Drawing.Point(185, 6)
        Me.btnStatusproduk.Name = "btnStatusproduk"
        Me.btnStatusproduk.Size = New System.Drawing.Size(60, 23)
        Me.btnStatusproduk.TabIndex = 3
        Me.btnStatusproduk.Text = "OPEN"
        Me.btnStatusproduk.UseVisualStyleBackColor = False
        '
        'UserControl5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.btnStatusproduk)
        Me.Controls.Add(Me.txPoinproduk)
        Me.Controls.Add(Me.txHargaproduk)
        Me.Controls.Add(Me.txNamaproduk)
        Me.Name = "UserControl5"
        Me.Size = New System.Drawing.Size(250, 62)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents txNamaproduk As Label
    Public WithEvents txHargaproduk As TextBox
    Public WithEvents txPoinproduk As TextBox
    Public WithEvents btnStatusproduk As Button
End Class
