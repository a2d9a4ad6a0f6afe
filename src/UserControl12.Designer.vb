<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserControl12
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
        Me.txnama = New System.Windows.Forms.Label()
        Me.txvoucher = New System.Windows.Forms.TextBox()
        Me.btnNominal = New System.Windows.Forms.Button()
        Me.txberlaku = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txnama
        '
        Me.txnama.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txnama.Location = New System.Drawing.Point(10, 8)
        Me.txnama.Name = "txnama"
        Me.txnama.Size = New System.Drawing.Size(250, 20)
        Me.txnama.TabIndex = 0
        '
        'txvoucher
        '
        Me.txvoucher.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txvoucher.Location = New System.Drawing.Point(10, 32)
        Me.txvoucher.Name = "txvoucher"
        Me.txvoucher.ReadOnly = True
        Me.txvoucher.Size = New System.Drawing.Size(250, 13)
        Me.txvoucher.TabIndex = 1
        '
        'btnNominal
        '
        Me.btnNominal.BackColor = System.Drawing.Color.DarkGreen
        Me.btnNominal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNominal.ForeColor = System.Drawing.Color.White
        Me.btnNominal.Location = New System.Drawing.Point(270, 8)
        Me.btnNominal.Name = "btnNominal"
        Me.btnNominal.Size = New System.Drawing.Size(100, 30)
        Me.btnNominal.TabIndex = 2
        Me.btnNominal.UseVisualStyleBackColor = False
        '
        'txberlaku
        '
        Me.txberlaku.Location = New System.Drawing.Point(10, 52)
        Me.txberlaku.Name = "txberlaku"
        Me.txberlaku.Size = New System.Drawing.Size(360, 15)
        Me.txberlaku.TabIndex = 3
        '
        'UserControl12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.txberlaku)
        Me.Controls.Add(Me.btnNominal)
        Me.Controls.Add(Me.txvoucher)
        Me.Controls.Add(Me.txnama)
        Me.Name = "UserControl12"
        Me.Size = New System.Drawing.Size(380, 72)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents txnama As Label
    Public WithEvents txvoucher As TextBox
    Public WithEvents btnNominal As Button
    Public WithEvents txberlaku As Label
End Class
