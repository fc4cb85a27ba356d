Imports System.IO
Imports System.Text
''' <summary>
''' Takes a 12-character access key, checks it, and on success DES-encrypts the key text using the
''' Base64 JPEG of the picture box image as key material, then saves two colour settings and closes.
''' On load, each text box directly inside GBOX_KEY is cleared and wired to shared Enter/Leave
''' colour handlers and an Enter-key handler. The trial-mode button closes the form without any
''' check or save.
''' </summary>
Public Class FSUB_キー入力画面

    '大文字小文字とも用意する
    '提供するアプリによって
    '特化すると危険なので。
    Private ReadOnly STR_HASENS As String = "FRMPSWbgynqu346789"
    '
    Private Sub FSUB_キー入力画面_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Dim ct As Control
        ' Only direct children of GBOX_KEY are visited, so a text box nested in another container
        ' gets no handlers.
        For Each ct In Me.GBOX_KEY.Controls
            If TypeOf ct Is TextBox Then
                ct.Text = ""
                AddHandler ct.Enter, AddressOf セット_入ったらの色
                AddHandler ct.Leave, AddressOf セット_入ったらの色を元に戻す
                AddHandler ct.KeyDown, AddressOf キーを検知
            End If
        Next
        ' Focus starts in the key box so typing goes there first.
        TXT_アクセスキー.Select()
    End Sub

    Private Sub キーを検知(sender As Object, e As KeyEventArgs)
        ' Any other key returns at once and is handled normally by the text box.
        If e.KeyCode = Keys.Enter Then
            ' 何もしない
        Else
            Exit Sub
        End If
        Dim BOX_座標 As Control = sender 'Control
        Dim X名称_座標 As String = BOX_座標.Name
        ' Enter moves focus to the register button only from the key box; Enter in any other wired
        ' box does nothing.
        If X名称_座標 = TXT_アクセスキー.Name Then
            Me.BTN_キーを登録する.Focus()
        End If
    End Sub

    Private Sub セット_入ったらの色(sender As Object, e As EventArgs)
        Dim BOX_座標 As Control = sender 'Control
        BOX_座標.BackColor = Me.TXT_色設定のひな型.BackColor
    End Sub
    '
    Private Sub セット_入ったらの色を元に戻す(sender As Object, e As EventArgs)
        Dim BOX_座標 As Control = sender 'Control
        ' The template box's ForeColor, not its BackColor, becomes the background on leaving, so
        ' the two template colours form the focused/unfocused pair.
        BOX_座標.BackColor = Me.TXT_色設定のひな型.ForeColor
    End Sub

    Private Sub BTN_キーを登録する_Click(sender As Object, e As System.EventArgs) Handles BTN_キーを登録する.Click

        ' A failed check returns focus to the key box, and nothing is encrypted or saved.
        If キー_内容の検査() = False Then
            Me.TXT_アクセスキー.Focus()
            Exit Sub
        End If

        Dim mst As New System.IO.MemoryStream()
        PB.Image.Save(mst, System.Drawing.Imaging.ImageFormat.Jpeg)
        Dim bt() As Byte = New Byte(mst.Length - 1) {}
        mst.Read(bt, 0, CInt(mst.Length))
        mst.Close()
        mst.Dispose()
        ''Base64文字列に変換
        Dim 画像_文字列 As String = System.Convert.ToBase64String(bt, 0, bt.Length)

        '実はキーだった
        Dim 画像_key As String = Me.TXT_アクセスキー.Text

        ' The key text is the plaintext here, and the image string is the key material passed to
        ' SetSizeOfKey.
        Dim 暗号結果 As String = 暗号化(画像_key, 画像_文字列)

        Try

            ' Only the settings save is inside Try; on failure the retry message shows, but the
            ' form still closes below.
            My.Settings.変数_色 = Color.Red
            My.Settings.変数_色２ = Color.Yellow
            My.Settings.Save()

            MessageBox.Show(Me, "認証されました！ ご利用ありがとうございます。", "確認")

        Catch ex As Exception

            MessageBox.Show(Me, "認証でエラーが発生しました！ 再度登録をお願い致します。", "確認")

        End Try

        Me.Close()

    End Sub
    Private Function 暗号化(ByVal 変換文字 As String, ByVal 暗号化キー As String) As String

        '変換文字をByte型配列に変換
        Dim 変換文字s() As Byte = System.Text.Encoding.UTF8.GetBytes(変換文字)

        'DESCryptoServiceProviderオブジェクトの作成
        Dim des As New System.Security.Cryptography.DESCryptoServiceProvider()

        Dim bytes2() As Byte = System.Text.Encoding.UTF8.GetBytes(暗号化キー)

        '共有キーと初期化ベクタを作成
        'キーは、パスワードから作成する
        des.Key = SetSizeOfKey(bytes2, des.Key.Length)
        ' Key and IV come from the same bytes, and DES uses 8 bytes for both, so they end up
        ' identical.
        des.IV = SetSizeOfKey(bytes2, des.IV.Length)

        '暗号化した結果を書き込むためのストリームを作成
        Dim msEnc As New System.IO.MemoryStream()
        '暗号化オブジェクトの作成
        Dim desdencrypt As System.Security.Cryptography.ICryptoTransform = des.CreateEncryptor()
        '書き込み用の暗号化ストリームを作成
        Dim encStream As New System.Security.Cryptography.CryptoStream(msEnc, desdencrypt, System.Security.Cryptography.CryptoStreamMode.Write)

        '暗号化する文字列を書き込む
        encStream.Write(変換文字s, 0, 変換文字s.Length)
        ' FlushFinalBlock writes the padded last block, so ToArray must come after it to get the
        ' full ciphertext.
        encStream.FlushFinalBlock()
        '暗号化したものを取得
        Dim enStr() As Byte = msEnc.ToArray()

        '閉じる
        encStream.Close()
        msEnc.Close()

        'バイト型配列を文字列に（Base64で）して返す
        Return System.Convert.ToBase64String(enStr)

    End Function
    ''' <summary>
    ''' Input that is shorter than or equal to newSize is copied and zero-padded; longer input is
    ''' XOR-folded round the buffer, e.g. 10 bytes into 8 gives b0 xor b8, b1 xor b9, then b2
    ''' through b7.
    ''' </summary>
    Private Function SetSizeOfKey(ByVal bytes As Byte(), ByVal newSize As Integer) As Byte()
        Dim newBytes As Byte() = New Byte(newSize - 1) {}
        Dim srcIndex As Integer = 0

        If bytes.Length <= newSize Then
            For i As Integer = 0 To bytes.Length - 1
                newBytes(i) = bytes(i)
            Next
        Else

            For i As Integer = 0 To bytes.Length - 1
                newBytes(srcIndex) = newBytes(srcIndex) Xor bytes(i)
                srcIndex += 1
                If srcIndex >= newBytes.Length Then
                    srcIndex = 0
                End If
            Next
        End If

        Return newBytes
    End Function

    Private Function キー_内容の検査() As Boolean
        ' The trimmed text is written back, so the length and character checks and the encryption
        ' all see the same value.
        Me.TXT_アクセスキー.Text = Me.TXT_アクセスキー.Text.Trim
        '文字の制限と検査（エラー）
        If Me.TXT_アクセスキー.Text.Length = 12 Then
            ' 何もしない
        Else
            MessageBox.Show(Me, "キーの内容に誤りがあります", "確認")
            Return False
        End If

        Dim j As Integer
        For j = 1 To Me.TXT_アクセスキー.Text.Length
            Dim Moji As String = Mid(Me.TXT_アクセスキー.Text, j, 1)
            ' Each character must occur in STR_HASENS exactly as typed, so a letter in the other
            ' case fails.
            Dim ret_3_d As Integer = STR_HASENS.IndexOf(Moji)
            If ret_3_d >= 0 Then
                ' 何もしない
            Else
                MessageBox.Show(Me, "キーの内容に誤りがあります", "確認")
                Return False
            End If
        Next

        '同じ文字が重複していないか検査
        Dim i As Integer
        For i = 1 To Me.TXT_アクセスキー.Text.Length
            Dim Moji As String = Mid(Me.TXT_アクセスキー.Text, i, 1)
            Dim 置き換え後 As String = Replace(Me.TXT_アクセスキー.Text, Moji, "")
            ' With 12 characters, removing every copy of one leaves 11 only if it occurs once; a
            ' doubled "F" leaves 10 and fails.
            If 置き換え後.Length = 11 Then
                ' 何もしない
            Else
                MessageBox.Show(Me, "キーの内容に誤りがあります", "確認")
                Return False
            End If
        Next

        Return True

    End Function

    Private Sub BTN_お試しモード_Click(sender As Object, e As System.EventArgs) Handles BTN_お試しモード.Click

        Me.Close()

    End Sub

End Class
