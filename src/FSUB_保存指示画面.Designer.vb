<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSUB_保存指示画面
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FSUB_保存指示画面))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_付与文字 = New NAME_UCTL.UCTL_TXTBOX_10()
        Me.CMB_前後指定 = New System.Windows.Forms.ComboBox()
        Me.LAB_フォルダ名 = New System.Windows.Forms.Label()
        Me.BTN_フォルダ選択 = New System.Windows.Forms.Button()
        Me.RBTN_保存方法３ = New System.Windows.Forms.RadioButton()
        Me.RBTN_保存方法２ = New System.Windows.Forms.RadioButton()
        Me.RBTN_保存方法１ = New System.Windows.Forms.RadioButton()
        Me.GBOX_保存方法 = New System.Windows.Forms.GroupBox()
        Me.RBTN_倍率を指定 = New System.Windows.Forms.RadioButton()
        Me.RBTN_サイズを指定 = New System.Windows.Forms.RadioButton()
        Me.RBTN_変更なし = New System.Windows.Forms.RadioButton()
        Me.GBOX_条件 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NUM_倍率 = New System.Windows.Forms.NumericUpDown()
        Me.NUM_サイズ = New System.Windows.Forms.NumericUpDown()
        Me.BTN_OK = New System.Windows.Forms.Button()
        Me.BTN_中止 = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GBOX_保存方法.SuspendLayout()
        Me.GBOX_条件.SuspendLayout()
        CType(Me.NUM_倍率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUM_サイズ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TXT_付与文字)
        Me.GroupBox1.Controls.Add(Me.CMB_前後指定)
        Me.GroupBox1.Controls.Add(Me.LAB_フォルダ名)
        Me.GroupBox1.Controls.Add(Me.BTN_フォルダ選択)
        Me.GroupBox1.Controls.Add(Me.RBTN_保存方法３)
        Me.GroupBox1.Controls.Add(Me.RBTN_保存方法２)
        Me.GroupBox1.Controls.Add(Me.RBTN_保存方法１)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 131)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "(保存ファイル名)"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(298, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 20)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "を付けて保存する"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(184, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "に"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TXT_付与文字
        '
        Me.TXT_付与文字.BackColor = System.Drawing.SystemColors.Window
        Me.TXT_付与文字.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TXT_付与文字.Enabled = False
        Me.TXT_付与文字.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TXT_付与文字.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TXT_付与文字.Location = New System.Drawing.Point(203, 52)
        Me.TXT_付与文字.MaxLength = 6
        Me.TXT_付与文字.Name = "TXT_付与文字"
        Me.TXT_付与文字.PRP_入力時前景色 = System.Drawing.SystemColors.WindowText
        Me.TXT_付与文字.PRP_入力時背景色 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_付与文字.PRP_通常前景色 = System.Drawing.SystemColors.WindowText
        Me.TXT_付与文字.PRP_通常背景色 = System.Drawing.SystemColors.Window
        Me.TXT_付与文字.Size = New System.Drawing.Size(91, 19)
        Me.TXT_付与文字.TabIndex = 6
        Me.TXT_付与文字.Text = "NEW-"
        '
        'CMB_前後指定
        '
        Me.CMB_前後指定.Enabled = False
        Me.CMB_前後指定.FormattingEnabled = True
        Me.CMB_前後指定.Items.AddRange(New Object() {"前に", "後ろに"})
        Me.CMB_前後指定.Location = New System.Drawing.Point(95, 50)
        Me.CMB_前後指定.Name = "CMB_前後指定"
        Me.CMB_前後指定.Size = New System.Drawing.Size(82, 20)
        Me.CMB_前後指定.TabIndex = 5
        '
        'LAB_フォルダ名
        '
        Me.LAB_フォルダ名.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LAB_フォルダ名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LAB_フォルダ名.Location = New System.Drawing.Point(106, 97)
        Me.LAB_フォルダ名.Name = "LAB_フォルダ名"
        Me.LAB_フォルダ名.Size = New System.Drawing.Size(192, 20)
        Me.LAB_フォルダ名.TabIndex = 4
        '
        'BTN_フォルダ選択
        '
        Me.BTN_フォルダ選択.Location = New System.Drawing.Point(30, 95)
        Me.BTN_フォルダ選択.Name = "BTN_フォルダ選択"
        Me.BTN_フォルダ選択.Size = New System.Drawing.Size(75, 23)
        Me.BTN_フォルダ選択.TabIndex = 3
        Me.BTN_フォルダ選択.TabStop = False
        Me.BTN_フォルダ選択.Text = "フォルダ選択"
        Me.BTN_フォルダ選択.UseVisualStyleBackColor = True
        '
        'RBTN_保存方法３
        '
        Me.RBTN_保存方法３.AutoSize = True
        Me.RBTN_保存方法３.Location = New System.Drawing.Point(21, 72)
        Me.RBTN_保存方法３.Name = "RBTN_保存方法３"
        Me.RBTN_保存方法３.Size = New System.Drawing.Size(156, 16)
        Me.RBTN_保存方法３.TabIndex = 2
        Me.RBTN_保存方法３.Text = "格納先のフォルダを指定する"
        Me.RBTN_保存方法３.UseVisualStyleBackColor = True
        '
        'RBTN_保存方法２
        '
        Me.RBTN_保存方法２.AutoSize = True
        Me.RBTN_保存方法２.Location = New System.Drawing.Point(21, 50)
        Me.RBTN_保存方法２.Name = "RBTN_保存方法２"
        Me.RBTN_保存方法２.Size = New System.Drawing.Size(67, 16)
        Me.RBTN_保存方法２.TabIndex = 1
        Me.RBTN_保存方法２.Text = "ファイルの"
        Me.RBTN_保存方法２.UseVisualStyleBackColor = True
        '
        'RBTN_保存方法１
        '
        Me.RBTN_保存方法１.AutoSize = True
        Me.RBTN_保存方法１.Checked = True
        Me.RBTN_保存方法１.Location = New System.Drawing.Point(21, 19)
        Me.RBTN_保存方法１.Name = "RBTN_保存方法１"
        Me.RBTN_保存方法１.Size = New System.Drawing.Size(152, 16)
        Me.RBTN_保存方法１.TabIndex = 0
        Me.RBTN_保存方法１.TabStop = True
        Me.RBTN_保存方法１.Text = "現在のファイルを上書きする"
        Me.RBTN_保存方法１.UseVisualStyleBackColor = True
        '
        'GBOX_保存方法
        '
        Me.GBOX_保存方法.Controls.Add(Me.RBTN_倍率を指定)
        Me.GBOX_保存方法.Controls.Add(Me.RBTN_サイズを指定)
        Me.GBOX_保存方法.Controls.Add(Me.RBTN_変更なし)
        Me.GBOX_保存方法.Location = New System.Drawing.Point(12, 151)
        Me.GBOX_保存方法.Name = "GBOX_保存方法"
        Me.GBOX_保存方法.Size = New System.Drawing.Size(416, 65)
        Me.GBOX_保存方法.TabIndex = 1
        Me.GBOX_保存方法.TabStop = False
        Me.GBOX_保存方法.Text = "(保存時のサイズ)"
        '
        'RBTN_倍率を指定
        '
        Me.RBTN_倍率を指定.AutoSize = True
        Me.RBTN_倍率を指定.Location = New System.Drawing.Point(232, 34)
        Me.RBTN_倍率を指定.Name = "RBTN_倍率を指定"
        Me.RBTN_倍率を指定.Size = New System.Drawing.Size(99, 16)
        Me.RBTN_倍率を指定.TabIndex = 3
        Me.RBTN_倍率を指定.Text = "倍率を指定する"
        Me.RBTN_倍率を指定.UseVisualStyleBackColor = True
        '
        'RBTN_サイズを指定
        '
        Me.RBTN_サイズを指定.AutoSize = True
        Me.RBTN_サイズを指定.Location = New System.Drawing.Point(111, 34)
        Me.RBTN_サイズを指定.Name = "RBTN_サイズを指定"
        Me.RBTN_サイズを指定.Size = New System.Drawing.Size(104, 16)
        Me.RBTN_サイズを指定.TabIndex = 2
        Me.RBTN_サイズを指定.Text = "サイズを指定する"
        Me.RBTN_サイズを指定.UseVisualStyleBackColor = True
        '
        'RBTN_変更なし
        '
        Me.RBTN_変更なし.AutoSize = True
        Me.RBTN_変更なし.Checked = True
        Me.RBTN_変更なし.Location = New System.Drawing.Point(21, 34)
        Me.RBTN_変更なし.Name = "RBTN_変更なし"
        Me.RBTN_変更なし.Size = New System.Drawing.Size(66, 16)
        Me.RBTN_変更なし.TabIndex = 1
        Me.RBTN_変更なし.TabStop = True
        Me.RBTN_変更なし.Text = "変更なし"
        Me.RBTN_変更なし.UseVisualStyleBackColor = True
        '
        'GBOX_条件
        '
        Me.GBOX_条件.Controls.Add(Me.Label5)
        Me.GBOX_条件.Controls.Add(Me.Label4)
        Me.GBOX_条件.Controls.Add(Me.Label3)
        Me.GBOX_条件.Controls.Add(Me.NUM_倍率)
        Me.GBOX_条件.Controls.Add(Me.NUM_サイズ)
        Me.GBOX_条件.Location = New System.Drawing.Point(12, 234)
        Me.GBOX_条件.Name = "GBOX_条件"
        Me.GBOX_条件.Size = New System.Drawing.Size(416, 135)
        Me.GBOX_条件.TabIndex = 2
        Me.GBOX_条件.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.MistyRose
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 84)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 31)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "倍率(%)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.MistyRose
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 31)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "サイズ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(28, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(343, 20)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "縦と横で大きいほうのサイズが指定サイズになるよう調整されます)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NUM_倍率
        '
        Me.NUM_倍率.Enabled = False
        Me.NUM_倍率.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUM_倍率.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NUM_倍率.Location = New System.Drawing.Point(103, 84)
        Me.NUM_倍率.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUM_倍率.Name = "NUM_倍率"
        Me.NUM_倍率.Size = New System.Drawing.Size(99, 31)
        Me.NUM_倍率.TabIndex = 1
        Me.NUM_倍率.TabStop = False
        Me.NUM_倍率.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUM_倍率.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'NUM_サイズ
        '
        Me.NUM_サイズ.Enabled = False
        Me.NUM_サイズ.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NUM_サイズ.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUM_サイズ.Location = New System.Drawing.Point(103, 19)
        Me.NUM_サイズ.Maximum = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.NUM_サイズ.Minimum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.NUM_サイズ.Name = "NUM_サイズ"
        Me.NUM_サイズ.Size = New System.Drawing.Size(99, 31)
        Me.NUM_サイズ.TabIndex = 0
        Me.NUM_サイズ.TabStop = False
        Me.NUM_サイズ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUM_サイズ.Value = New Decimal(New Integer() {1024, 0, 0, 0})
        '
        'BTN_OK
        '
        Me.BTN_OK.Location = New System.Drawing.Point(85, 399)
        Me.BTN_OK.Name = "BTN_OK"
        Me.BTN_OK.Size = New System.Drawing.Size(76, 32)
        Me.BTN_OK.TabIndex = 4
        Me.BTN_OK.TabStop = False
        Me.BTN_OK.Text = "保存する"
        Me.BTN_OK.UseVisualStyleBackColor = True
        '
        'BTN_中止
        '
        Me.BTN_中止.Location = New System.Drawing.Point(322, 399)
        Me.BTN_中止.Name = "BTN_中止"
        Me.BTN_中止.Size = New System.Drawing.Size(76, 32)
        Me.BTN_中止.TabIndex = 5
        Me.BTN_中止.TabStop = False
        Me.BTN_中止.Text = "中止"
        Me.BTN_中止.UseVisualStyleBackColor = True
        '
        'FSUB_保存指示画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 450)
        Me.Controls.Add(Me.BTN_中止)
        Me.Controls.Add(Me.BTN_OK)
        Me.Controls.Add(Me.GBOX_条件)
        Me.Controls.Add(Me.GBOX_保存方法)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FSUB_保存指示画面"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "画像の保存"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GBOX_保存方法.ResumeLayout(False)
        Me.GBOX_保存方法.PerformLayout()
        Me.GBOX_条件.ResumeLayout(False)
        CType(Me.NUM_倍率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUM_サイズ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXT_付与文字 As NAME_UCTL.UCTL_TXTBOX_10
    Friend WithEvents CMB_前後指定 As System.Windows.Forms.ComboBox
    Friend WithEvents LAB_フォルダ名 As System.Windows.Forms.Label
    Friend WithEvents BTN_フォルダ選択 As System.Windows.Forms.Button
    Friend WithEvents RBTN_保存方法３ As System.Windows.Forms.RadioButton
    Friend WithEvents RBTN_保存方法２ As System.Windows.Forms.RadioButton
    Friend WithEvents RBTN_保存方法１ As System.Windows.Forms.RadioButton
    Friend WithEvents GBOX_保存方法 As System.Windows.Forms.GroupBox
    Friend WithEvents RBTN_倍率を指定 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTN_サイズを指定 As System.Windows.Forms.RadioButton
    Friend WithEvents RBTN_変更なし As System.Windows.Forms.RadioButton
    Friend WithEvents GBOX_条件 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NUM_倍率 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUM_サイズ As System.Windows.Forms.NumericUpDown
    Friend WithEvents BTN_OK As System.Windows.Forms.Button
    Friend WithEvents BTN_中止 As System.Windows.Forms.Button
End Class
