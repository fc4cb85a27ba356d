''' <summary>
''' Keeps an untouched copy of the opened image and, whenever the caption, size, font or click
''' position changes, draws the caption in red on a fresh copy and shows that, so only the latest
''' placement appears. Load shows the key dialog unless the stored colours mark registration, and
''' allows size changes only when registered. Opening an image enables preview and save, which
''' receive the displayed picture box. The picker dialogs return their choices through a property or
''' an event, and the chosen font name is kept in the settings.
''' </summary>
Public Class F10_MAIN
    ' メイン画面(画像を開き、文字を入れ、プレビュー・保存する)

    ''' <summary>
    ''' 文字を入れる前の画像
    ''' </summary>
    Private BMP_元画像 As Bitmap

    ''' <summary>
    ''' 開いた画像のフルパス
    ''' </summary>
    Private STR_画像パス As String = ""

    ''' <summary>
    ''' 文字のフォント名
    ''' </summary>
    Private STR_フォント名 As String = ""

    ''' <summary>
    ''' 文字の位置(画像のピクセル座標)
    ''' </summary>
    Private PNT_文字位置 As Point = Point.Empty

    ''' <summary>
    ''' フォームのロード時処理(アクセスキーの確認)
    ''' </summary>
    Private Sub F10_MAIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Registration is checked again after the dialog closes, so a key accepted in it takes
        ' effect at once.
        If Not 登録済み() Then
            Dim FSUB_キー入力 As New FSUB_キー入力画面
            FSUB_キー入力.ShowDialog(Me)
            FSUB_キー入力.Dispose()
        End If
        ' 未登録(お試しモード)では文字のサイズ変更が無効
        Me.NUM_文字サイズ.Enabled = 登録済み()

        STR_フォント名 = My.Settings.変数_フォント名
        If STR_フォント名.Length = 0 Then STR_フォント名 = Me.Font.FontFamily.Name
    End Sub

    ''' <summary>
    ''' アクセスキー登録時に設定される値かどうか
    ''' </summary>
    Private Function 登録済み() As Boolean
        ' Only the exact pair Red and Yellow counts; any other pair, such as Transparent after a
        ' rejected key, means trial mode.
        Return My.Settings.変数_色 = Color.Red AndAlso My.Settings.変数_色２ = Color.Yellow
    End Function

    ''' <summary>
    ''' 画像を開く
    ''' </summary>
    Private Sub BTN_画像を開く_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_画像を開く.Click
        Dim FILE_OP As New OpenFileDialog
        FILE_OP.Filter = "画像ファイル|*.jpg;*.jpeg;*.png;*.bmp"
        If FILE_OP.ShowDialog(Me) = DialogResult.OK Then
            Call 画像の読込(FILE_OP.FileName)
        End If
        FILE_OP.Dispose()
    End Sub

    ''' <summary>
    ''' 画像の読込(ファイルを掴んだままにしないよう複写して持つ)
    ''' </summary>
    Friend Sub 画像の読込(ByVal W_ファイル名 As String)
        ' Image.FromFile keeps the file open until disposed; copying into a new Bitmap and
        ' disposing the original lets the same path be overwritten later when saving.
        Using IMG_読込 As Image = Image.FromFile(W_ファイル名)
            BMP_元画像 = New Bitmap(IMG_読込)
        End Using
        STR_画像パス = W_ファイル名
        Me.BTN_プレビュー.Enabled = True
        Me.BTN_保存.Enabled = True
        ' On first load the caption sits at the image's top-left, because the position starts at
        ' Point.Empty.
        Call 文字の描画()
    End Sub

    ''' <summary>
    ''' 元の画像の複写に文字を描いて表示する
    ''' </summary>
    Private Sub 文字の描画()
        If BMP_元画像 Is Nothing Then Exit Sub
        ' Drawing on a copy leaves BMP_元画像 clean, so moving the caption leaves nothing at the old
        ' position.
        Dim BMP_描画 As New Bitmap(BMP_元画像)
        ' The em size is given in image pixels, not points.
        Using G As Graphics = Graphics.FromImage(BMP_描画), F As New Font(STR_フォント名, CSng(Me.NUM_文字サイズ.Value), FontStyle.Regular, GraphicsUnit.Pixel)
            G.DrawString(Me.TXT_刻印文字.Text, F, Brushes.Red, PNT_文字位置)
        End Using
        ' The previous bitmap is disposed only after its replacement is shown, so the picture box
        ' never holds a disposed image.
        Dim IMG_前 As Image = Me.PIC_画像.Image
        Me.PIC_画像.Image = BMP_描画
        If IMG_前 IsNot Nothing Then IMG_前.Dispose()
    End Sub

    ''' <summary>
    ''' クリックした位置(表示はズーム)を画像の座標にして文字を置く
    ''' </summary>
    Private Sub PIC_画像_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PIC_画像.MouseClick
        If BMP_元画像 Is Nothing Then Exit Sub
        ' Inverse of a centred, uniformly scaled display. For example, a 400x300 image in a
        ' 200x200 box gives scale 0.5, left margin 0 and top margin 25, so a click at (100,100)
        ' maps to (200,150).
        Dim W_倍率 As Double = Math.Min(Me.PIC_画像.ClientSize.Width / BMP_元画像.Width, Me.PIC_画像.ClientSize.Height / BMP_元画像.Height)
        Dim W_余白X As Double = (Me.PIC_画像.ClientSize.Width - BMP_元画像.Width * W_倍率) / 2
        Dim W_余白Y As Double = (Me.PIC_画像.ClientSize.Height - BMP_元画像.Height * W_倍率) / 2
        PNT_文字位置 = New Point(CInt((e.X - W_余白X) / W_倍率), CInt((e.Y - W_余白Y) / W_倍率))
        Call 文字の描画()
    End Sub

    Private Sub TXT_刻印文字_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_刻印文字.TextChanged
        Call 文字の描画()
    End Sub

    Private Sub NUM_文字サイズ_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUM_文字サイズ.ValueChanged
        Call 文字の描画()
    End Sub

    ''' <summary>
    ''' 登録済みの文字から選ぶ
    ''' </summary>
    Private Sub BTN_参照_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_参照.Click
        ' The picker edits the form's own table, so rows added or deleted there remain after it
        ' closes; an empty result leaves the caption unchanged.
        Dim FSUB_刻印文字 As New 未使用_FSUB_刻印文字選択
        FSUB_刻印文字.PRP_TBL_刻印文字 = Me.DS_DATASET.DT_刻印文字
        FSUB_刻印文字.ShowDialog(Me)
        If FSUB_刻印文字.PRP_選択情報 <> "" Then
            Me.TXT_刻印文字.Text = FSUB_刻印文字.PRP_選択情報
        End If
        FSUB_刻印文字.Dispose()
    End Sub

    ''' <summary>
    ''' フォントの選択
    ''' </summary>
    Private Sub BTN_フォント選択_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_フォント選択.Click
        Dim FSUB_フォント As New 未使用_FSUB_フォント選択
        FSUB_フォント.PRP_刻印文字 = Me.TXT_刻印文字.Text
        FSUB_フォント.PRP_現在のフォント名 = STR_フォント名
        AddHandler FSUB_フォント.EVENT_フォントの変更, AddressOf フォントの変更
        FSUB_フォント.ShowDialog(Me)
        FSUB_フォント.Dispose()
    End Sub

    Private Sub フォントの変更(ByVal フォント名 As String)
        STR_フォント名 = フォント名
        My.Settings.変数_フォント名 = フォント名
        Call 文字の描画()
    End Sub

    Private Sub BTN_プレビュー_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_プレビュー.Click
        Dim FSUB_プレビュー As New FSUB_プレビュー画面
        ' Preview and save receive the picture box, so they work on the captioned image as shown,
        ' not on the original.
        FSUB_プレビュー.PRP_ピクチャーＢＯＸ = Me.PIC_画像
        FSUB_プレビュー.ShowDialog(Me)
        FSUB_プレビュー.Dispose()
    End Sub

    Private Sub BTN_保存_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_保存.Click
        Dim FSUB_保存 As New FSUB_保存指示画面
        FSUB_保存.PRP_ピクチャーＢＯＸ = Me.PIC_画像
        FSUB_保存.PRP_元の画像パス = STR_画像パス
        FSUB_保存.ShowDialog(Me)
        FSUB_保存.Dispose()
    End Sub

End Class
