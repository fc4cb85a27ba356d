<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSUB_キー入力画面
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FSUB_キー入力画面))
        Me.BTN_キーを登録する = New System.Windows.Forms.Button()
        Me.GBOX_KEY = New System.Windows.Forms.GroupBox()
        Me.TXT_アクセスキー = New System.Windows.Forms.TextBox()
        Me.PB = New System.Windows.Forms.PictureBox()
        Me.TXT_色設定のひな型 = New System.Windows.Forms.TextBox()
        Me.BTN_お試しモード = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GBOX_KEY.SuspendLayout()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTN_キーを登録する
        '
        Me.BTN_キーを登録する.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BTN_キーを登録する.Location = New System.Drawing.Point(406, 484)
        Me.BTN_キーを登録する.Name = "BTN_キーを登録する"
        Me.BTN_キーを登録する.Size = New System.Drawing.Size(252, 53)
        Me.BTN_キーを登録する.TabIndex = 0
        Me.BTN_キーを登録する.Text = "アクセスキーを登録する"
        Me.ToolTip.SetToolTip(Me.BTN_キーを登録する, "※アクセスキーのチェック、承認")
        Me.BTN_キーを登録する.UseVisualStyleBackColor = True
        '
        'GBOX_KEY
        '
        Me.GBOX_KEY.Controls.Add(Me.TXT_アクセスキー)
        Me.GBOX_KEY.Location = New System.Drawing.Point(112, 371)
        Me.GBOX_KEY.Name = "GBOX_KEY"
        Me.GBOX_KEY.Size = New System.Drawing.Size(465, 77)
        Me.GBOX_KEY.TabIndex = 1
        Me.GBOX_KEY.TabStop = False
        '
        'TXT_アクセスキー
        '
        Me.TXT_アクセスキー.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_アクセスキー.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXT_アクセスキー.ForeColor = System.Drawing.Color.Black
        Me.TXT_アクセスキー.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TXT_アクセスキー.Location = New System.Drawing.Point(25, 28)
        Me.TXT_アクセスキー.MaxLength = 30
        Me.TXT_アクセスキー.Name = "TXT_アクセスキー"
        Me.TXT_アクセスキー.Size = New System.Drawing.Size(400, 34)
        Me.TXT_アクセスキー.TabIndex = 0
        Me.TXT_アクセスキー.Text = "1234abcdABCD"
        Me.TXT_アクセスキー.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PB
        '
        Me.PB.Image = My.Resources.Resources.添付データ
        Me.PB.Location = New System.Drawing.Point(23, 373)
        Me.PB.Name = "PB"
        Me.PB.Size = New System.Drawing.Size(33, 26)
        Me.PB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PB.TabIndex = 2
        Me.PB.TabStop = False
        Me.PB.Visible = False
        '
        'TXT_色設定のひな型
        '
        Me.TXT_色設定のひな型.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TXT_色設定のひな型.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TXT_色設定のひな型.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXT_色設定のひな型.ForeColor = System.Drawing.SystemColors.Window
        Me.TXT_色設定のひな型.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TXT_色設定のひな型.Location = New System.Drawing.Point(62, 373)
        Me.TXT_色設定のひな型.MaxLength = 4
        Me.TXT_色設定のひな型.Name = "TXT_色設定のひな型"
        Me.TXT_色設定のひな型.Size = New System.Drawing.Size(19, 26)
        Me.TXT_色設定のひな型.TabIndex = 3
        Me.TXT_色設定のひな型.Text = "1234"
        Me.TXT_色設定のひな型.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXT_色設定のひな型.Visible = False
        '
        'BTN_お試しモード
        '
        Me.BTN_お試しモード.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BTN_お試しモード.Location = New System.Drawing.Point(77, 484)
        Me.BTN_お試しモード.Name = "BTN_お試しモード"
        Me.BTN_お試しモード.Size = New System.Drawing.Size(252, 53)
        Me.BTN_お試しモード.TabIndex = 4
        Me.BTN_お試しモード.TabStop = False
        Me.BTN_お試しモード.Text = "お試しモードで利用する(無料)"
        Me.ToolTip.SetToolTip(Me.BTN_お試しモード, "※お試し版モードでソフトをご利用頂けます。")
        Me.BTN_お試しモード.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 200
        Me.ToolTip.ToolTipTitle = "説明"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(7, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(265, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "【アクセスキーをお持ちでない方へ】"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(7, 173)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(235, 23)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "【アクセスキーをお持ちの方へ】"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.MistyRose
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(2)
        Me.Label1.Size = New System.Drawing.Size(708, 105)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "◆「お試しモードで利用する」ボタンをクリックすることでソフトを無料で使用する事ができます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ※制限事項：文字のサイズ変更が無効になります。 (その他の" & _
    "機能については特に制限はありません）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★アクセスキーの入手方法はメイン画面の「使い方」ボ" & _
    "タンで表示されるウェブページを参照願います。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.MistyRose
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 196)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(2)
        Me.Label2.Size = New System.Drawing.Size(708, 147)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'FSUB_キー入力画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 556)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BTN_お試しモード)
        Me.Controls.Add(Me.TXT_色設定のひな型)
        Me.Controls.Add(Me.PB)
        Me.Controls.Add(Me.GBOX_KEY)
        Me.Controls.Add(Me.BTN_キーを登録する)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(757, 595)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(757, 595)
        Me.Name = "FSUB_キー入力画面"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "アクセスキーの入力"
        Me.GBOX_KEY.ResumeLayout(False)
        Me.GBOX_KEY.PerformLayout()
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTN_キーを登録する As System.Windows.Forms.Button
    Friend WithEvents GBOX_KEY As System.Windows.Forms.GroupBox
    Friend WithEvents TXT_アクセスキー As System.Windows.Forms.TextBox
    Friend WithEvents PB As System.Windows.Forms.PictureBox
    Friend WithEvents TXT_色設定のひな型 As System.Windows.Forms.TextBox
    Friend WithEvents BTN_お試しモード As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
