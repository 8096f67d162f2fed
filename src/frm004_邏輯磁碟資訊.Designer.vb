<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm004_邏輯磁碟資訊
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm004_邏輯磁碟資訊))
        Me.btnGetDriveInfo = New System.Windows.Forms.Button
        Me.drivesDataGridView = New System.Windows.Forms.DataGridView
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.picTitlePictue = New System.Windows.Forms.PictureBox
        CType(Me.drivesDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.picTitlePictue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnGetDriveInfo
        '
        Me.btnGetDriveInfo.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGetDriveInfo.Location = New System.Drawing.Point(452, 49)
        Me.btnGetDriveInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnGetDriveInfo.Name = "btnGetDriveInfo"
        Me.btnGetDriveInfo.Size = New System.Drawing.Size(88, 30)
        Me.btnGetDriveInfo.TabIndex = 5
        Me.btnGetDriveInfo.Text = "分析"
        '
        'drivesDataGridView
        '
        Me.drivesDataGridView.AllowUserToAddRows = False
        Me.drivesDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.drivesDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.drivesDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.drivesDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.drivesDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.drivesDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.drivesDataGridView.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.drivesDataGridView.Location = New System.Drawing.Point(0, 97)
        Me.drivesDataGridView.Margin = New System.Windows.Forms.Padding(2)
        Me.drivesDataGridView.Name = "drivesDataGridView"
        Me.drivesDataGridView.ReadOnly = True
        Me.drivesDataGridView.RowTemplate.Height = 27
        Me.drivesDataGridView.Size = New System.Drawing.Size(643, 286)
        Me.drivesDataGridView.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(544, 49)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 30)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "關閉(&C)"
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.Panel22.Controls.Add(Me.MessageLabel)
        Me.Panel22.Controls.Add(Me.picTitlePictue)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel22.Location = New System.Drawing.Point(0, 0)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(643, 33)
        Me.Panel22.TabIndex = 61
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.FromArgb(CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.MessageLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MessageLabel.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Bold)
        Me.MessageLabel.ForeColor = System.Drawing.Color.Maroon
        Me.MessageLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.MessageLabel.Location = New System.Drawing.Point(165, 0)
        Me.MessageLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(478, 33)
        Me.MessageLabel.TabIndex = 1
        Me.MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picTitlePictue
        '
        Me.picTitlePictue.Dock = System.Windows.Forms.DockStyle.Left
        Me.picTitlePictue.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picTitlePictue.Location = New System.Drawing.Point(0, 0)
        Me.picTitlePictue.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.picTitlePictue.Name = "picTitlePictue"
        Me.picTitlePictue.Size = New System.Drawing.Size(165, 33)
        Me.picTitlePictue.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTitlePictue.TabIndex = 0
        Me.picTitlePictue.TabStop = False
        '
        'frm004_邏輯磁碟資訊
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 383)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.drivesDataGridView)
        Me.Controls.Add(Me.btnGetDriveInfo)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm004_邏輯磁碟資訊"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "顯示邏輯磁碟資訊" & ChrW(&HF8F8) & " "
        CType(Me.drivesDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        CType(Me.picTitlePictue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnGetDriveInfo As System.Windows.Forms.Button
    Friend WithEvents drivesDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents picTitlePictue As System.Windows.Forms.PictureBox
End Class
