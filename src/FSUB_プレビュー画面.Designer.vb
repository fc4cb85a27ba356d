<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FSUB_プレビュー画面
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FSUB_プレビュー画面))
        Me.BTN_中止 = New System.Windows.Forms.Button
        Me.PIC_画像 = New System.Windows.Forms.PictureBox
        CType(Me.PIC_画像, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BTN_中止
        '
        Me.BTN_中止.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_中止.Location = New System.Drawing.Point(904, 529)
        Me.BTN_中止.Name = "BTN_中止"
        Me.BTN_中止.Size = New System.Drawing.Size(72, 27)
        Me.BTN_中止.TabIndex = 5
        Me.BTN_中止.TabStop = False
        Me.BTN_中止.Text = "閉じる"
        Me.BTN_中止.UseVisualStyleBackColor = True
        '
        'PIC_画像
        '
        Me.PIC_画像.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PIC_画像.BackColor = System.Drawing.Color.Black
        Me.PIC_画像.Location = New System.Drawing.Point(5, 5)
        Me.PIC_画像.Name = "PIC_画像"
        Me.PIC_画像.Padding = New System.Windows.Forms.Padding(2)
        Me.PIC_画像.Size = New System.Drawing.Size(971, 517)
        Me.PIC_画像.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PIC_画像.TabIndex = 6
        Me.PIC_画像.TabStop = False
        '
        'FSUB_プレビュー画面
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.PIC_画像)
        Me.Controls.Add(Me.BTN_中止)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1000, 600)
        Me.Name = "FSUB_プレビュー画面"
        Me.Padding = New System.Windows.Forms.Padding(2)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "画像プレビュー"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PIC_画像, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BTN_中止 As System.Windows.Forms.Button
    Friend WithEvents PIC_画像 As System.Windows.Forms.PictureBox
End Class
