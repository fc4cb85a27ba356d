''' <summary>
''' A dialog that lets the user pick how to name a copy of the image in a picture box, where to put
''' it and how to resize it, and then writes that copy to disk. Load restores the last choices from
''' My.Settings, and FormClosed writes them back, so they are kept whether the dialog ends by
''' cancel, by OK or by the window's close box. The radio-button CheckedChanged handlers enable only
''' the controls that belong to the checked option. OK builds the target path with FSUB_ファイル名の設定,
''' asks for confirmation, scales the image, saves it in a format chosen from the original extension
''' and closes. The caller sets PRP_元の画像パス and PRP_ピクチャーＢＯＸ before showing the dialog.
''' </summary>
Public Class FSUB_保存指示画面
    ' 保存指示画面

    ''' <summary>
    ''' クラスインスタンスを生成
    ''' </summary>
    Dim CLASS_共通 As New CLASS_共通モジュール

    ''' <summary>
    ''' 元の画像のフルパス取得
    ''' </summary>
    Public Property PRP_元の画像パス As String

    ''' <summary>
    ''' ピクチャボックス
    ''' </summary>
    Public Property PRP_ピクチャーＢＯＸ As PictureBox


    ''' <summary>
    ''' フォームのロード時処理(保存情報の復元)
    ''' </summary>
    Private Sub FSUB_保存指示画面_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any stored number other than 0 or 1 falls to the third option, so one button is always
        ' checked. Checking a button here raises CheckedChanged, which runs the enable logic for
        ' that option.
        Select Case My.Settings.変数_保存方法チェック番号
            Case 0
                Me.RBTN_保存方法１.Checked = True
            Case 1
                Me.RBTN_保存方法２.Checked = True
            Case Else
                Me.RBTN_保存方法３.Checked = True
        End Select
        ' Setting a SelectedIndex outside the combo's item range (other than -1) throws
        ' ArgumentOutOfRangeException.
        Me.CMB_前後指定.SelectedIndex = My.Settings.変数_保存名の前後インデックス
        Me.TXT_付与文字.Text = My.Settings.変数_保存名前後文字
        Me.LAB_フォルダ名.Text = My.Settings.変数_保存フォルダ名
        Select Case My.Settings.変数_保存サイズ指定番号
            Case 0
                Me.RBTN_変更なし.Checked = True
            Case 1
                Me.RBTN_サイズを指定.Checked = True
            Case Else
                Me.RBTN_倍率を指定.Checked = True
        End Select
        ' NumericUpDown.Value throws ArgumentOutOfRangeException if the stored value lies outside
        ' the control's Minimum and Maximum.
        Me.NUM_サイズ.Value = My.Settings.変数_保存サイズ
        ' The ratio is stored as a string, so CDec converts it back; FormClosed writes it as a
        ' whole-number string.
        Me.NUM_倍率.Value = CDec(My.Settings.変数_保存倍率)
    End Sub

    ''' <summary>
    ''' ファイル名のつけ方チェック時の処理
    ''' </summary>
    Private Sub RBTN_保存方法_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTN_保存方法３.CheckedChanged, RBTN_保存方法２.CheckedChanged, RBTN_保存方法１.CheckedChanged
        Call ファイル名の操作可能判定()
    End Sub

    ''' <summary>
    ''' 保存時のサイズ指定の変更
    ''' </summary>
    Private Sub RBTN_サイズ変更_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBTN_サイズを指定.CheckedChanged, RBTN_変更なし.CheckedChanged, RBTN_倍率を指定.CheckedChanged
        Call サイズの変更可能判定()
    End Sub

    ''' <summary>
    ''' 保存フォルダ名の選択
    ''' </summary>
    Private Sub BTN_フォルダ選択_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_フォルダ選択.Click
        ' The browser opens in the original image's folder.
        Dim FOLDER_OP As New FolderBrowserDialog
        FOLDER_OP.Description = "格納先のフォルダを指定してください。"
        'フォルダの値を指定
        FOLDER_OP.SelectedPath = System.IO.Path.GetDirectoryName(PRP_元の画像パス)
        '[新しいフォルダーの作成]ボタンを表示
        FOLDER_OP.ShowNewFolderButton = True
        ' Passing Me makes the dialog modal over this form.
        Dim DST_結果 As DialogResult = FOLDER_OP.ShowDialog(Me)
        'OKボタンがクリックされたとき、選択されたフォルダ名を表示する
        If DST_結果 = DialogResult.OK Then
            Me.LAB_フォルダ名.Text = FOLDER_OP.SelectedPath
        End If
        '後片付け
        FOLDER_OP.Dispose()
    End Sub

    ''' <summary>
    ''' 中止
    ''' </summary>
    Private Sub BTN_中止_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_中止.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' フォームクローズ(保存情報の設定)
    ''' </summary>
    Private Sub FSUB_保存指示画面_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Mirrors the mapping in Load (0, 1, otherwise 2). This handler runs on every close,
        ' including cancel, so the choices are saved even when no file is written.
        If Me.RBTN_保存方法１.Checked Then
            My.Settings.変数_保存方法チェック番号 = 0
        Else
            If Me.RBTN_保存方法２.Checked Then
                My.Settings.変数_保存方法チェック番号 = 1
            Else
                My.Settings.変数_保存方法チェック番号 = 2
            End If
        End If
        My.Settings.変数_保存名の前後インデックス = Me.CMB_前後指定.SelectedIndex
        My.Settings.変数_保存名前後文字 = Me.TXT_付与文字.Text.TrimEnd
        My.Settings.変数_保存フォルダ名 = Me.LAB_フォルダ名.Text.TrimEnd
        If Me.RBTN_変更なし.Checked Then
            My.Settings.変数_保存サイズ指定番号 = 0
        Else
            If Me.RBTN_サイズを指定.Checked Then
                My.Settings.変数_保存サイズ指定番号 = 1
            Else
                My.Settings.変数_保存サイズ指定番号 = 2
            End If
        End If
        My.Settings.変数_保存サイズ = CInt(Me.NUM_サイズ.Value)
        ' CInt rounds half to even, so a ratio of 150.5 is stored as "150" and 151.5 as "152".
        My.Settings.変数_保存倍率 = CStr(CInt(Me.NUM_倍率.Value))
    End Sub

    ''' <summary>
    ''' 保存したいファイル名の設定
    ''' </summary>
    Private Function FSUB_ファイル名の設定() As String
        ' An empty result tells BTN_OK_Click to stop; each validation failure shows its own
        ' message before returning.
        Dim W_ファイル名 As String = ""
        If Me.RBTN_保存方法１.Checked Then
            ' The first option returns the original path, so the save overwrites the source file.
            W_ファイル名 = Me.PRP_元の画像パス
        End If
        If Me.RBTN_保存方法２.Checked Then
            ' The trimmed text is written back into the box so the user sees exactly what will be
            ' used.
            Me.TXT_付与文字.Text = Me.TXT_付与文字.Text.Trim
            If Me.TXT_付与文字.Text.Length = 0 Then
                MessageBox.Show(Me, "ファイル名への付与文字が指定されていません", "確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.TXT_付与文字.Focus()
                Me.TXT_付与文字.SelectAll()
                Return W_ファイル名
            End If
            ' Index 0 puts the text in front, so "x_" with "photo.jpg" gives "x_photo.jpg". Any
            ' other index puts it before the extension, giving "photophoto_x.jpg" style names such
            ' as "photo_x.jpg".
            If Me.CMB_前後指定.SelectedIndex = 0 Then
                W_ファイル名 = W_ファイル名 + Me.TXT_付与文字.Text + System.IO.Path.GetFileName(Me.PRP_元の画像パス)
            Else
                W_ファイル名 = W_ファイル名 + System.IO.Path.GetFileNameWithoutExtension(Me.PRP_元の画像パス) + Me.TXT_付与文字.Text + System.IO.Path.GetExtension(Me.PRP_元の画像パス)
            End If
            ' The whole built name is checked, so an invalid character anywhere in it stops the
            ' save.
            Dim result As Integer = W_ファイル名.IndexOfAny(IO.Path.GetInvalidFileNameChars())
            If result >= 0 Then
                MessageBox.Show(Me, "付与文字のが指定に誤りがあります", "確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.TXT_付与文字.Focus()
                Me.TXT_付与文字.SelectAll()
                Return ""
            End If
            ' The renamed copy goes in the same folder as the original.
            Return System.IO.Path.Combine(System.IO.Path.GetDirectoryName(Me.PRP_元の画像パス), W_ファイル名)
        End If
        If Me.RBTN_保存方法３.Checked Then
            Me.LAB_フォルダ名.Text = Me.LAB_フォルダ名.Text.Trim
            ' An empty or blanked label also fails Directory.Exists, so this covers both "not
            ' chosen" and "no longer exists".
            If Not System.IO.Directory.Exists(Me.LAB_フォルダ名.Text) Then
                MessageBox.Show(Me, "保存フォルダ名が指定されていません", "確認", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.BTN_フォルダ選択.Focus()
                Return W_ファイル名
            End If
            ' The original file name is kept inside the chosen folder.
            W_ファイル名 = System.IO.Path.Combine(Me.LAB_フォルダ名.Text, System.IO.Path.GetFileName(Me.PRP_元の画像パス))
        End If
        Return W_ファイル名
    End Function

    ''' <summary>
    ''' ファイル名の設定では保存方法によって利用できるコントロール判定の実施
    ''' </summary>
    Private Sub ファイル名の操作可能判定()
        ' All options are reset first so that only the checked one ends up red. The handler fires
        ' for both the unchecked and the newly checked button, and each run gives the same result.
        Me.RBTN_保存方法１.ForeColor = Color.Black
        Me.RBTN_保存方法２.ForeColor = Color.Black
        Me.RBTN_保存方法３.ForeColor = Color.Black

        If Me.RBTN_保存方法１.Checked Then
            Me.RBTN_保存方法１.ForeColor = Color.Red
            Me.CMB_前後指定.Enabled = False
            Me.TXT_付与文字.Enabled = False
            Me.BTN_フォルダ選択.Enabled = False
        End If
        If Me.RBTN_保存方法２.Checked Then
            Me.RBTN_保存方法２.ForeColor = Color.Red
            Me.CMB_前後指定.Enabled = True
            ' Focus moves to the newly enabled control so the user can type at once.
            Me.CMB_前後指定.Focus()
            Me.TXT_付与文字.Enabled = True
            Me.BTN_フォルダ選択.Enabled = False
        End If
        If Me.RBTN_保存方法３.Checked Then
            Me.RBTN_保存方法３.ForeColor = Color.Red
            Me.CMB_前後指定.Enabled = False
            Me.TXT_付与文字.Enabled = False
            Me.BTN_フォルダ選択.Enabled = True
            Me.BTN_フォルダ選択.Focus()
        End If
    End Sub

    ''' <summary>
    ''' サイズの変更で利用するコントロールの判定
    '''</summary>
    Private Sub サイズの変更可能判定()
        Me.RBTN_変更なし.ForeColor = Color.Black
        Me.RBTN_サイズを指定.ForeColor = Color.Black
        Me.RBTN_倍率を指定.ForeColor = Color.Black
        ' Both inputs are disabled first and re-enabled only for the checked option, so "no
        ' change" leaves both off.
        Me.NUM_サイズ.Enabled = False
        Me.NUM_倍率.Enabled = False
        If Me.RBTN_変更なし.Checked Then Me.RBTN_変更なし.ForeColor = Color.Red
        If Me.RBTN_サイズを指定.Checked Then
            Me.RBTN_サイズを指定.ForeColor = Color.Red
            Me.NUM_サイズ.Enabled = True
            Me.NUM_サイズ.Focus()
        End If
        If Me.RBTN_倍率を指定.Checked Then
            Me.RBTN_倍率を指定.ForeColor = Color.Red
            Me.NUM_倍率.Enabled = True
            Me.NUM_倍率.Focus()
        End If
    End Sub

    ''' <summary>
    ''' イメージの保存処理
    ''' </summary>
    Private Sub BTN_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_OK.Click
        Dim SAVE_NAME As String = FSUB_ファイル名の設定()
        ' The empty string means validation already failed and was reported.
        If SAVE_NAME.Length = 0 Then Exit Sub
        Dim MES_TXT As String = "ファイル名=" + SAVE_NAME + " " + "で保存します。" + " " + "実行しますか？"
        Dim W_答え As DialogResult = MessageBox.Show(Me, MES_TXT, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        If W_答え = Windows.Forms.DialogResult.No Then Exit Sub
        Try
            Dim WIDTH_X As Integer = Me.PRP_ピクチャーＢＯＸ.Image.Width
            Dim HEIGHT_Y As Integer = Me.PRP_ピクチャーＢＯＸ.Image.Height
            Dim W_倍率 As Decimal
            If Me.RBTN_サイズを指定.Checked Then
                ' Scaling from the longer side makes that side equal NUM_サイズ: 4000x3000 with 800
                ' gives 0.2 and 800x600. A square image uses the height, which is the same.
                If WIDTH_X > HEIGHT_Y Then
                    W_倍率 = Me.NUM_サイズ.Value / CDec(WIDTH_X)
                Else
                    W_倍率 = Me.NUM_サイズ.Value / CDec(HEIGHT_Y)
                End If
                WIDTH_X = CInt(WIDTH_X * W_倍率)
                HEIGHT_Y = CInt(HEIGHT_Y * W_倍率)
            End If
            If Me.RBTN_倍率を指定.Checked Then
                ' The value is a percentage: 50 gives 0.5, so 4000x3000 becomes 2000x1500. A
                ' computed dimension of 0 makes the Bitmap constructor throw ArgumentException,
                ' which the Catch reports.
                W_倍率 = Me.NUM_倍率.Value / 100
                WIDTH_X = CInt(WIDTH_X * W_倍率)
                HEIGHT_Y = CInt(HEIGHT_Y * W_倍率)
            End If
            ' This Bitmap constructor draws a scaled copy at the given size. Using disposes it
            ' once it has been saved.
            Using F_ビットマップサイズ変更 As Bitmap = New Bitmap(Me.PRP_ピクチャーＢＯＸ.Image, WIDTH_X, HEIGHT_Y)
                Dim EXT As String = IO.Path.GetExtension(Me.PRP_元の画像パス)
                ' The format follows the original file's extension, not the save name. An
                ' unrecognized extension is still written as JPEG data.
                Select Case EXT.ToUpper
                    Case ".JPG", ".JPEG"
                        Call CLASS_共通.共通関数_ＪＰＧファイル作成(F_ビットマップサイズ変更, SAVE_NAME)
                    Case ".BMP"
                        F_ビットマップサイズ変更.Save(SAVE_NAME, System.Drawing.Imaging.ImageFormat.Bmp)
                    Case ".PNG"
                        F_ビットマップサイズ変更.Save(SAVE_NAME, System.Drawing.Imaging.ImageFormat.Png)
                    Case Else
                        F_ビットマップサイズ変更.Save(SAVE_NAME, System.Drawing.Imaging.ImageFormat.Jpeg)
                End Select
            End Using
            MessageBox.Show(Me, "保存終了", "確認", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' The error is shown, but the form still closes below.
            MessageBox.Show(Me, "保存エラー:" + ex.Message)
        End Try
        ' Closing after both success and error raises FormClosed, which stores the current
        ' choices.
        Me.Close()
    End Sub
End Class
