<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm005_系統資料夾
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

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm005_系統資料夾))
        Me.btnShowSpecialDirectory = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.SpecialDirectoryName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SpecialDirectoryPath = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.picTitlePictue = New System.Windows.Forms.PictureBox
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel22.SuspendLayout()
        CType(Me.picTitlePictue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnShowSpecialDirectory
        '
        Me.btnShowSpecialDirectory.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnShowSpecialDirectory.Location = New System.Drawing.Point(492, 40)
        Me.btnShowSpecialDirectory.Margin = New System.Windows.Forms.Padding(2)
        Me.btnShowSpecialDirectory.Name = "btnShowSpecialDirectory"
        Me.btnShowSpecialDirectory.Size = New System.Drawing.Size(77, 27)
        Me.btnShowSpecialDirectory.TabIndex = 0
        Me.btnShowSpecialDirectory.Text = "分析"
        Me.btnShowSpecialDirectory.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SpecialDirectoryName, Me.SpecialDirectoryPath})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView1.Location = New System.Drawing.Point(0, 86)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 27
        Me.DataGridView1.Size = New System.Drawing.Size(661, 265)
        Me.DataGridView1.TabIndex = 2
        '
        'SpecialDirectoryName
        '
        Me.SpecialDirectoryName.HeaderText = "特殊資料夾名稱"
        Me.SpecialDirectoryName.Name = "SpecialDirectoryName"
        Me.SpecialDirectoryName.ToolTipText = "此欄位顯示出電腦上特殊資料夾的名稱"
        Me.SpecialDirectoryName.Width = 150
        '
        'SpecialDirectoryPath
        '
        Me.SpecialDirectoryPath.HeaderText = "特殊資料夾實際路徑"
        Me.SpecialDirectoryPath.Name = "SpecialDirectoryPath"
        Me.SpecialDirectoryPath.ToolTipText = "此欄位顯示出電腦上特殊資料夾的實際路徑"
        Me.SpecialDirectoryPath.Width = 300
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(573, 40)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(77, 27)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "關閉(&C)"
        Me.Button1.UseVisualStyleBackColor = True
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
        Me.Panel22.Size = New System.Drawing.Size(661, 33)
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
        Me.MessageLabel.Size = New System.Drawing.Size(496, 33)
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
        'frm005_系統資料夾
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 351)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnShowSpecialDirectory)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm005_系統資料夾"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "系統資料夾"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel22.ResumeLayout(False)
        CType(Me.picTitlePictue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnShowSpecialDirectory As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents SpecialDirectoryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpecialDirectoryPath As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents picTitlePictue As System.Windows.Forms.PictureBox
End Class
