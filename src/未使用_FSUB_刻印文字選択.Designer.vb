<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 未使用_FSUB_刻印文字選択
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(未使用_FSUB_刻印文字選択))
        Me.DG_一覧 = New System.Windows.Forms.DataGridView()
        Me.刻印文字DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DT刻印文字BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DS_DATASET = New NAME_PJ10_画像に文字入れくん.DS_DATASET()
        Me.BTN_閉じる = New System.Windows.Forms.Button()
        Me.BTN_削除 = New System.Windows.Forms.Button()
        Me.BTN_追加 = New System.Windows.Forms.Button()
        Me.LAB_文字サイズ = New System.Windows.Forms.Label()
        Me.ToolTip_ツールチップ = New System.Windows.Forms.ToolTip(Me.components)
        Me.BTN_選択 = New System.Windows.Forms.Button()
        CType(Me.DG_一覧, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DT刻印文字BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_DATASET, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DG_一覧
        '
        Me.DG_一覧.AllowUserToAddRows = False
        Me.DG_一覧.AllowUserToDeleteRows = False
        Me.DG_一覧.AllowUserToResizeColumns = False
        Me.DG_一覧.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.MistyRose
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_一覧.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DG_一覧.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DG_一覧.AutoGenerateColumns = False
        Me.DG_一覧.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_一覧.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DG_一覧.ColumnHeadersHeight = 24
        Me.DG_一覧.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DG_一覧.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.刻印文字DataGridViewTextBoxColumn})
        Me.DG_一覧.DataSource = Me.DT刻印文字BindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_一覧.DefaultCellStyle = DataGridViewCellStyle2
        Me.DG_一覧.Location = New System.Drawing.Point(12, 12)
        Me.DG_一覧.MinimumSize = New System.Drawing.Size(190, 169)
        Me.DG_一覧.MultiSelect = False
        Me.DG_一覧.Name = "DG_一覧"
        Me.DG_一覧.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DG_一覧.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DG_一覧.RowHeadersVisible = False
        Me.DG_一覧.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.DG_一覧.RowTemplate.Height = 28
        Me.DG_一覧.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DG_一覧.Size = New System.Drawing.Size(414, 462)
        Me.DG_一覧.TabIndex = 0
        Me.DG_一覧.TabStop = False
        '
        '刻印文字DataGridViewTextBoxColumn
        '
        Me.刻印文字DataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.刻印文字DataGridViewTextBoxColumn.DataPropertyName = "刻印文字"
        Me.刻印文字DataGridViewTextBoxColumn.HeaderText = "刻印文字"
        Me.刻印文字DataGridViewTextBoxColumn.Name = "刻印文字DataGridViewTextBoxColumn"
        Me.刻印文字DataGridViewTextBoxColumn.ReadOnly = True
        Me.刻印文字DataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DT刻印文字BindingSource
        '
        Me.DT刻印文字BindingSource.DataMember = "DT_刻印文字"
        Me.DT刻印文字BindingSource.DataSource = Me.DS_DATASET
        '
        'DS_DATASET
        '
        Me.DS_DATASET.DataSetName = "DS_DATASET"
        Me.DS_DATASET.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BTN_閉じる
        '
        Me.BTN_閉じる.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_閉じる.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BTN_閉じる.Location = New System.Drawing.Point(331, 491)
        Me.BTN_閉じる.Name = "BTN_閉じる"
        Me.BTN_閉じる.Size = New System.Drawing.Size(95, 44)
        Me.BTN_閉じる.TabIndex = 2
        Me.BTN_閉じる.TabStop = False
        Me.BTN_閉じる.Text = "中止"
        Me.BTN_閉じる.UseVisualStyleBackColor = True
        '
        'BTN_削除
        '
        Me.BTN_削除.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_削除.Enabled = False
        Me.BTN_削除.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BTN_削除.Location = New System.Drawing.Point(237, 508)
        Me.BTN_削除.Name = "BTN_削除"
        Me.BTN_削除.Size = New System.Drawing.Size(65, 27)
        Me.BTN_削除.TabIndex = 3
        Me.BTN_削除.TabStop = False
        Me.BTN_削除.Text = "削除"
        Me.ToolTip_ツールチップ.SetToolTip(Me.BTN_削除, "◆選択中の明細情報を削除します。")
        Me.BTN_削除.UseVisualStyleBackColor = True
        '
        'BTN_追加
        '
        Me.BTN_追加.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_追加.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BTN_追加.Location = New System.Drawing.Point(16, 497)
        Me.BTN_追加.Name = "BTN_追加"
        Me.BTN_追加.Size = New System.Drawing.Size(92, 38)
        Me.BTN_追加.TabIndex = 4
        Me.BTN_追加.TabStop = False
        Me.BTN_追加.Text = "新規登録"
        Me.ToolTip_ツールチップ.SetToolTip(Me.BTN_追加, "◆新規に登録を行います。")
        Me.BTN_追加.UseVisualStyleBackColor = True
        '
        'LAB_文字サイズ
        '
        Me.LAB_文字サイズ.ForeColor = System.Drawing.Color.Black
        Me.LAB_文字サイズ.Location = New System.Drawing.Point(12, 479)
        Me.LAB_文字サイズ.Name = "LAB_文字サイズ"
        Me.LAB_文字サイズ.Size = New System.Drawing.Size(303, 15)
        Me.LAB_文字サイズ.TabIndex = 13
        Me.LAB_文字サイズ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolTip_ツールチップ
        '
        Me.ToolTip_ツールチップ.AutoPopDelay = 10000
        Me.ToolTip_ツールチップ.InitialDelay = 200
        Me.ToolTip_ツールチップ.ReshowDelay = 100
        Me.ToolTip_ツールチップ.ToolTipTitle = "ヒント！"
        '
        'BTN_選択
        '
        Me.BTN_選択.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_選択.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BTN_選択.Location = New System.Drawing.Point(119, 497)
        Me.BTN_選択.Name = "BTN_選択"
        Me.BTN_選択.Size = New System.Drawing.Size(92, 38)
        Me.BTN_選択.TabIndex = 14
        Me.BTN_選択.TabStop = False
        Me.BTN_選択.Text = "選択"
        Me.ToolTip_ツールチップ.SetToolTip(Me.BTN_選択, "◆新規に登録を行います。")
        Me.BTN_選択.UseVisualStyleBackColor = True
        '
        '未使用_FSUB_刻印文字選択
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(438, 543)
        Me.Controls.Add(Me.BTN_選択)
        Me.Controls.Add(Me.LAB_文字サイズ)
        Me.Controls.Add(Me.BTN_追加)
        Me.Controls.Add(Me.BTN_削除)
        Me.Controls.Add(Me.DG_一覧)
        Me.Controls.Add(Me.BTN_閉じる)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(454, 582)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(454, 582)
        Me.Name = "FSUB_刻印文字選択"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "参照"
        CType(Me.DG_一覧, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DT刻印文字BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_DATASET, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BTN_閉じる As System.Windows.Forms.Button
    Friend WithEvents DG_一覧 As System.Windows.Forms.DataGridView
    Friend WithEvents 患者ＩＤDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents カナ氏名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 漢字氏名DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 生年月日DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 性別コードDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 電話番号１DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 電話番号２DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 完了状況DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents 依頼人名称DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BTN_削除 As System.Windows.Forms.Button
    Friend WithEvents BTN_追加 As System.Windows.Forms.Button
    Friend WithEvents DT刻印文字BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DS_DATASET As NAME_PJ10_画像に文字入れくん.DS_DATASET
    Friend WithEvents LAB_文字サイズ As System.Windows.Forms.Label
    Friend WithEvents 刻印文字DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip_ツールチップ As System.Windows.Forms.ToolTip
    Friend WithEvents BTN_選択 As System.Windows.Forms.Button
End Class
