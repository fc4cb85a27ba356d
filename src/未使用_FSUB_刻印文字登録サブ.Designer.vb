<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 未使用_FSUB_刻印文字登録サブ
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_刻印文字 = New System.Windows.Forms.TextBox()
        Me.BTN_登録 = New System.Windows.Forms.Button()
        Me.BTN_中止 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(360, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "登録する文字を入力してください"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TXT_刻印文字
        '
        Me.TXT_刻印文字.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXT_刻印文字.Location = New System.Drawing.Point(12, 32)
        Me.TXT_刻印文字.Name = "TXT_刻印文字"
        Me.TXT_刻印文字.Size = New System.Drawing.Size(360, 23)
        Me.TXT_刻印文字.TabIndex = 1
        '
        'BTN_登録
        '
        Me.BTN_登録.Location = New System.Drawing.Point(12, 70)
        Me.BTN_登録.Name = "BTN_登録"
        Me.BTN_登録.Size = New System.Drawing.Size(92, 32)
        Me.BTN_登録.TabIndex = 2
        Me.BTN_登録.Text = "登録"
        Me.BTN_登録.UseVisualStyleBackColor = True
        '
        'BTN_中止
        '
        Me.BTN_中止.Location = New System.Drawing.Point(280, 70)
        Me.BTN_中止.Name = "BTN_中止"
        Me.BTN_中止.Size = New System.Drawing.Size(92, 32)
        Me.BTN_中止.TabIndex = 3
        Me.BTN_中止.Text = "中止"
        Me.BTN_中止.UseVisualStyleBackColor = True
        '
        '未使用_FSUB_刻印文字登録サブ
        '
        Me.AcceptButton = Me.BTN_登録
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BTN_中止
        Me.ClientSize = New System.Drawing.Size(384, 114)
        Me.Controls.Add(Me.BTN_中止)
        Me.Controls.Add(Me.BTN_登録)
        Me.Controls.Add(Me.TXT_刻印文字)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "未使用_FSUB_刻印文字登録サブ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "新規登録"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TXT_刻印文字 As System.Windows.Forms.TextBox
    Friend WithEvents BTN_登録 As System.Windows.Forms.Button
    Friend WithEvents BTN_中止 As System.Windows.Forms.Button
End Class
