<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F10_MAIN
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
        Me.BTN_画像を開く = New System.Windows.Forms.Button()
        Me.LAB_刻印文字 = New System.Windows.Forms.Label()
        Me.TXT_刻印文字 = New System.Windows.Forms.TextBox()
        Me.BTN_参照 = New System.Windows.Forms.Button()
        Me.BTN_フォント選択 = New System.Windows.Forms.Button()
        Me.LAB_文字サイズ = New System.Windows.Forms.Label()
        Me.NUM_文字サイズ = New System.Windows.Forms.NumericUpDown()
        Me.BTN_プレビュー = New System.Windows.Forms.Button()
        Me.BTN_保存 = New System.Windows.Forms.Button()
        Me.PIC_画像 = New System.Windows.Forms.PictureBox()
        Me.DS_DATASET = New NAME_PJ10_画像に文字入れくん.DS_DATASET()
        CType(Me.NUM_文字サイズ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC_画像, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_DATASET, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTN_画像を開く
        '
        Me.BTN_画像を開く.Location = New System.Drawing.Point(8, 8)
        Me.BTN_画像を開く.Name = "BTN_画像を開く"
        Me.BTN_画像を開く.Size = New System.Drawing.Size(100, 30)
        Me.BTN_画像を開く.TabIndex = 0
        Me.BTN_画像を開く.Text = "画像を開く"
        Me.BTN_画像を開く.UseVisualStyleBackColor = True
        '
        'LAB_刻印文字
        '
        Me.LAB_刻印文字.Location = New System.Drawing.Point(116, 8)
        Me.LAB_刻印文字.Name = "LAB_刻印文字"
        Me.LAB_刻印文字.Size = New System.Drawing.Size(40, 30)
        Me.LAB_刻印文字.TabIndex = 1
        Me.LAB_刻印文字.Text = "文字"
        Me.LAB_刻印文字.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TXT_刻印文字
        '
        Me.TXT_刻印文字.Location = New System.Drawing.Point(160, 13)
        Me.TXT_刻印文字.Name = "TXT_刻印文字"
        Me.TXT_刻印文字.Size = New System.Drawing.Size(260, 19)
        Me.TXT_刻印文字.TabIndex = 2
        '
        'BTN_参照
        '
        Me.BTN_参照.Location = New System.Drawing.Point(424, 8)
        Me.BTN_参照.Name = "BTN_参照"
        Me.BTN_参照.Size = New System.Drawing.Size(60, 30)
        Me.BTN_参照.TabIndex = 3
        Me.BTN_参照.Text = "参照"
        Me.BTN_参照.UseVisualStyleBackColor = True
        '
        'BTN_フォント選択
        '
        Me.BTN_フォント選択.Location = New System.Drawing.Point(492, 8)
        Me.BTN_フォント選択.Name = "BTN_フォント選択"
        Me.BTN_フォント選択.Size = New System.Drawing.Size(80, 30)
        Me.BTN_フォント選択.TabIndex = 4
        Me.BTN_フォント選択.Text = "フォント"
        Me.BTN_フォント選択.UseVisualStyleBackColor = True
        '
        'LAB_文字サイズ
        '
        Me.LAB_文字サイズ.Location = New System.Drawing.Point(576, 8)
        Me.LAB_文字サイズ.Name = "LAB_文字サイズ"
        Me.LAB_文字サイズ.Size = New System.Drawing.Size(48, 30)
        Me.LAB_文字サイズ.TabIndex = 5
        Me.LAB_文字サイズ.Text = "サイズ"
        Me.LAB_文字サイズ.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NUM_文字サイズ
        '
        Me.NUM_文字サイズ.Location = New System.Drawing.Point(628, 13)
        Me.NUM_文字サイズ.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUM_文字サイズ.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NUM_文字サイズ.Name = "NUM_文字サイズ"
        Me.NUM_文字サイズ.Size = New System.Drawing.Size(70, 19)
        Me.NUM_文字サイズ.TabIndex = 6
        Me.NUM_文字サイズ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NUM_文字サイズ.Value = New Decimal(New Integer() {48, 0, 0, 0})
        '
        'BTN_プレビュー
        '
        Me.BTN_プレビュー.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_プレビュー.Enabled = False
        Me.BTN_プレビュー.Location = New System.Drawing.Point(784, 8)
        Me.BTN_プレビュー.Name = "BTN_プレビュー"
        Me.BTN_プレビュー.Size = New System.Drawing.Size(100, 30)
        Me.BTN_プレビュー.TabIndex = 7
        Me.BTN_プレビュー.Text = "プレビュー"
        Me.BTN_プレビュー.UseVisualStyleBackColor = True
        '
        'BTN_保存
        '
        Me.BTN_保存.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_保存.Enabled = False
        Me.BTN_保存.Location = New System.Drawing.Point(892, 8)
        Me.BTN_保存.Name = "BTN_保存"
        Me.BTN_保存.Size = New System.Drawing.Size(100, 30)
        Me.BTN_保存.TabIndex = 8
        Me.BTN_保存.Text = "保存"
        Me.BTN_保存.UseVisualStyleBackColor = True
        '
        'PIC_画像
        '
        Me.PIC_画像.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PIC_画像.BackColor = System.Drawing.Color.Black
        Me.PIC_画像.Cursor = System.Windows.Forms.Cursors.Cross
        Me.PIC_画像.Location = New System.Drawing.Point(8, 46)
        Me.PIC_画像.Name = "PIC_画像"
        Me.PIC_画像.Size = New System.Drawing.Size(984, 626)
        Me.PIC_画像.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PIC_画像.TabIndex = 9
        Me.PIC_画像.TabStop = False
        '
        'DS_DATASET
        '
        Me.DS_DATASET.DataSetName = "DS_DATASET"
        Me.DS_DATASET.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'F10_MAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 680)
        Me.Controls.Add(Me.PIC_画像)
        Me.Controls.Add(Me.BTN_保存)
        Me.Controls.Add(Me.BTN_プレビュー)
        Me.Controls.Add(Me.NUM_文字サイズ)
        Me.Controls.Add(Me.LAB_文字サイズ)
        Me.Controls.Add(Me.BTN_フォント選択)
        Me.Controls.Add(Me.BTN_参照)
        Me.Controls.Add(Me.TXT_刻印文字)
        Me.Controls.Add(Me.LAB_刻印文字)
        Me.Controls.Add(Me.BTN_画像を開く)
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "F10_MAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "画像に文字入れくん"
        CType(Me.NUM_文字サイズ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC_画像, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_DATASET, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTN_画像を開く As System.Windows.Forms.Button
    Friend WithEvents LAB_刻印文字 As System.Windows.Forms.Label
    Friend WithEvents TXT_刻印文字 As System.Windows.Forms.TextBox
    Friend WithEvents BTN_参照 As System.Windows.Forms.Button
    Friend WithEvents BTN_フォント選択 As System.Windows.Forms.Button
    Friend WithEvents LAB_文字サイズ As System.Windows.Forms.Label
    Friend WithEvents NUM_文字サイズ As System.Windows.Forms.NumericUpDown
    Friend WithEvents BTN_プレビュー As System.Windows.Forms.Button
    Friend WithEvents BTN_保存 As System.Windows.Forms.Button
    Friend WithEvents PIC_画像 As System.Windows.Forms.PictureBox
    Friend WithEvents DS_DATASET As NAME_PJ10_画像に文字入れくん.DS_DATASET
End Class
