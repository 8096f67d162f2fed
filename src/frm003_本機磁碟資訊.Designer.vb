<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm003_本機磁碟資訊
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm003_本機磁碟資訊))
        Me.btnGetDriveInfo = New System.Windows.Forms.Button
        Me.txtResult = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.MessageLabel = New System.Windows.Forms.Label
        Me.picTitlePictue = New System.Windows.Forms.PictureBox
        Me.Panel22.SuspendLayout()
        CType(Me.picTitlePictue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnGetDriveInfo
        '
        Me.btnGetDriveInfo.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnGetDriveInfo.Location = New System.Drawing.Point(188, 53)
        Me.btnGetDriveInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.btnGetDriveInfo.Name = "btnGetDriveInfo"
        Me.btnGetDriveInfo.Size = New System.Drawing.Size(89, 30)
        Me.btnGetDriveInfo.TabIndex = 4
        Me.btnGetDriveInfo.Text = "開始分析"
        '
        'txtResult
        '
        Me.txtResult.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtResult.Location = New System.Drawing.Point(12, 87)
        Me.txtResult.Margin = New System.Windows.Forms.Padding(2)
        Me.txtResult.Multiline = True
        Me.txtResult.Name = "txtResult"
        Me.txtResult.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtResult.Size = New System.Drawing.Size(362, 357)
        Me.txtResult.TabIndex = 3
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(281, 53)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 30)
        Me.Button1.TabIndex = 5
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
        Me.Panel22.Size = New System.Drawing.Size(431, 33)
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
        Me.MessageLabel.Size = New System.Drawing.Size(266, 33)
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
        'frm003_本機磁碟資訊
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(431, 450)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnGetDriveInfo)
        Me.Controls.Add(Me.txtResult)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm003_本機磁碟資訊"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "磁碟資訊"
        Me.Panel22.ResumeLayout(False)
        CType(Me.picTitlePictue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGetDriveInfo As System.Windows.Forms.Button
    Friend WithEvents txtResult As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents picTitlePictue As System.Windows.Forms.PictureBox
End Class
