<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class detailtrx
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(detailtrx))
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.HEADER = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmbStruk = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbOrientation = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.WebView21 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.WebView22 = New Microsoft.Web.WebView2.WinForms.WebView2()
        Me.UserControl161 = New mainForm.UserControl16()
        Me.HEADER.SuspendLayout()
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WebView22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.PrintToFile = True
        Me.PrintDialog1.UseEXDialog = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1159, 22)
        Me.Panel1.TabIndex = 1
        '
        'HEADER
        '
        Me.HEADER.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.HEADER.Controls.Add(Me.Label1)
        Me.HEADER.Controls.Add(Me.CmbStruk)
        Me.HEADER.Controls.Add(Me.Label2)
        Me.HEADER.Controls.Add(Me.cmbOrientation)
        Me.HEADER.Controls.Add(Me.Button3)
        Me.HEADER.Controls.Add(Me.Button2)
        Me.HEADER.Controls.Add(Me.Button1)
        Me.HEADER.Controls.Add(Me.Button27)
        Me.HEADER.Controls.Add(Me.Button28)
        Me.HEADER.Location = New System.Drawing.Point(420, 22)
        Me.HEADER.Name = "HEADER"
        Me.HEADER.Size = New System.Drawing.Size(727, 67)
        Me.HEADER.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(17, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Struk"
        '
        'CmbStruk
        '
        Me.CmbStruk.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbStruk.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbStruk.FormattingEnabled = True
        Me.CmbStruk.Items.AddRange(New Object() {"Penjualan", "Pembayaran"})
        Me.CmbStruk.Location = New System.Drawing.Point(63, 21)
        Me.CmbStruk.Name = "CmbStruk"
        Me.CmbStruk.Size = New System.Drawing.Size(155, 25)
        Me.CmbStruk.TabIndex = 35
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(197, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 16)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Orientation"
        Me.Label2.Visible = False
        '
        'cmbOrientation
        '
        Me.cmbOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbOrientation.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbOrientation.FormattingEnabled = True
        Me.cmbOrientation.Location = New System.Drawing.Point(284, 22)
        Me.cmbOrientation.Name = "cmbOrientation"
        Me.cmbOrientation.Size = New System.Drawing.Size(111, 25)
        Me.cmbOrientation.TabIndex = 33
        Me.cmbOrientation.Visible = False
        '
        'Button3
        '
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = My.Resources.Resources.icons8_pdf_48
        Me.Button3.Location = New System.Drawing.Point(552, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 49)
        Me.Button3.TabIndex = 32
        Me.Button3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = My.Resources.Resources.icons8_image_file_50
        Me.Button2.Location = New System.Drawing.Point(73, 10)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 49)
        Me.Button2.TabIndex = 23
        Me.Button2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Image = My.Resources.Resources.icons8_printer_40
        Me.Button1.Location = New System.Drawing.Point(12, 8)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 49)
        Me.Button1.TabIndex = 22
        Me.Button1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button27
        '
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.White
        Me.Button27.Image = My.Resources.Resources.icons8_close_pane_48
        Me.Button27.Location = New System.Drawing.Point(671, 8)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(45, 49)
        Me.Button27.TabIndex = 21
        Me.Button27.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.Button28.FlatAppearance.BorderSize = 0
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.Font = New System.Drawing.Font("Century Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.White
        Me.Button28.Image = My.Resources.Resources.icons8_arrow_641
        Me.Button28.Location = New System.Drawing.Point(617, 10)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(45, 49)
        Me.Button28.TabIndex = 20
        Me.Button28.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.Button28.UseVisualStyleBackColor = True
        '
        'PageSetupDialog1
        '
        Me.PageSetupDialog1.Document = Me.PrintDocument1
        '
        'WebView21
        '
        Me.WebView21.AllowExternalDrop = True
        Me.WebView21.CreationProperties = Nothing
        Me.WebView21.DefaultBackgroundColor = System.Drawing.Color.White
        Me.WebView21.Location = New System.Drawing.Point(420, 95)
        Me.WebView21.Name = "WebView21"
        Me.WebView21.Size = New System.Drawing.Size(727, 526)
        Me.WebView21.TabIndex = 13
        Me.WebView21.ZoomFactor = 1R
        '
        'WebView22
        '
        Me.WebView22.AllowExternalDrop = True
        Me.WebView22.CreationProperties = Nothing
        Me.WebView22.DefaultBackgroundColor = System.Drawing.Color.White
        Me.WebView22.Location = New System.Drawing.Point(420, 95)
        Me.WebView22.Name = "WebView22"
        Me.WebView22.Size = New System.Drawing.Size(727, 526)
        Me.WebView22.TabIndex = 14
        Me.WebView22.ZoomFactor = 1R
        '
        'UserControl161
        '
        Me.UserControl161.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.UserControl161.Location = New System.Drawing.Point(12, 28)
        Me.UserControl161.Name = "UserControl161"
        Me.UserControl161.Size = New System.Drawing.Size(402, 608)
        Me.UserControl161.TabIndex = 12
        '
        'detailtrx
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1159, 672)
        Me.Controls.Add(Me.WebView22)
        Me.Controls.Add(Me.WebView21)
        Me.Controls.Add(Me.HEADER)
        Me.Controls.Add(Me.UserControl161)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "detailtrx"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "detailtrx"
        Me.HEADER.ResumeLayout(False)
        Me.HEADER.PerformLayout()
        CType(Me.WebView21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WebView22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents PrintPreviewDialog1 As PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As PrintDialog
    Friend WithEvents Panel1 As Panel
    Friend WithEvents HEADER As Panel
    Private WithEvents Button27 As Button
    Private WithEvents Button28 As Button
    Private WithEvents Button1 As Button
    Private WithEvents Button2 As Button
    Friend WithEvents PageSetupDialog1 As PageSetupDialog
    Friend WithEvents UserControl161 As UserControl16
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Private WithEvents Button3 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents PrintDocument2 As Printing.PrintDocument
    Public WithEvents WebView21 As Microsoft.Web.WebView2.WinForms.WebView2
    Public WithEvents WebView22 As Microsoft.Web.WebView2.WinForms.WebView2
    Public WithEvents CmbStruk As ComboBox
    Public WithEvents cmbOrientation As ComboBox
End Class
