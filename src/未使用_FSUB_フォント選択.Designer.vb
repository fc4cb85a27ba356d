<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 未使用_FSUB_フォント選択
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(未使用_FSUB_フォント選択))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.CHKLIST_全て = New System.Windows.Forms.ListBox
        Me.LAB_選択フォント名 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "20100422_124531924.jpg")
        '
        'CHKLIST_全て
        '
        Me.CHKLIST_全て.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CHKLIST_全て.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CHKLIST_全て.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CHKLIST_全て.FormattingEnabled = True
        Me.CHKLIST_全て.ItemHeight = 16
        Me.CHKLIST_全て.Location = New System.Drawing.Point(16, 51)
        Me.CHKLIST_全て.Name = "CHKLIST_全て"
        Me.CHKLIST_全て.Size = New System.Drawing.Size(383, 372)
        Me.CHKLIST_全て.TabIndex = 14
        '
        'LAB_選択フォント名
        '
        Me.LAB_選択フォント名.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LAB_選択フォント名.AutoEllipsis = True
        Me.LAB_選択フォント名.BackColor = System.Drawing.Color.LemonChiffon
        Me.LAB_選択フォント名.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LAB_選択フォント名.ForeColor = System.Drawing.Color.Maroon
        Me.LAB_選択フォント名.Location = New System.Drawing.Point(60, 439)
        Me.LAB_選択フォント名.Name = "LAB_選択フォント名"
        Me.LAB_選択フォント名.Size = New System.Drawing.Size(215, 31)
        Me.LAB_選択フォント名.TabIndex = 15
        Me.LAB_選択フォント名.Text = "選択中"
        Me.LAB_選択フォント名.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 18)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "【フォント一覧】"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(14, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(349, 18)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "ダブルクリック、エンター入力にて"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(16, 439)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 32)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "表示"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FSUB_フォント選択
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 479)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LAB_選択フォント名)
        Me.Controls.Add(Me.CHKLIST_全て)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FSUB_フォント選択"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "フォント選択"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents CHKLIST_全て As System.Windows.Forms.ListBox
    Friend WithEvents LAB_選択フォント名 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
