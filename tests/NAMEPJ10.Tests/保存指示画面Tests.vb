''' <summary>
''' Drives the save dialog on its own, with a plain PictureBox holding a copy of a generated image,
''' and checks what lands on disk: prefixed or suffixed names, a target folder, resizing, format by
''' extension, refusals and remembered settings. The helper 保存 applies a test's settings and presses
''' OK. It answers a confirmation Yes and a completion OK, closes the dialog if it is still open,
''' and returns every message box text in order.
''' </summary>
Public Class 保存指示画面Tests

    ''' <summary>
    ''' 保存指示画面を開いて設定し「保存する」を押す(確認には Yes で答え、残った画面は閉じる)
    ''' </summary>
    Private Shared Function 保存(元 As String, 設定 As Action(Of FSUB_保存指示画面)) As List(Of String)
        ' Assigned on the UI thread; UIで実行 joins that thread before returning, so the value is set
        ' by the time it is returned here.
        Dim 結果 As List(Of String) = Nothing
        画面操作.UIで実行(
            Sub()
                Using PIC As New PictureBox, 画面 As New FSUB_保存指示画面
                    PIC.Image = New Bitmap(元)
                    画面.PRP_元の画像パス = 元
                    画面.PRP_ピクチャーＢＯＸ = PIC
                    ' Each step fires once; the final close step only matters when the dialog is
                    ' still showing after the other steps, as after a refusal.
                    Using 操作 As New 画面操作(
                        画面操作.操作(Of FSUB_保存指示画面)(Sub(s)
                                                         設定(s)
                                                         s.BTN_OK.PerformClick()
                                                     End Sub),
                        画面操作.答える(DialogResult.Yes),
                        画面操作.答える(DialogResult.OK),
                        画面操作.操作(Of FSUB_保存指示画面)(Sub(s) s.Close()))
                        画面.ShowDialog()
                        結果 = 操作.メッセージ
                    End Using
                End Using
            End Sub)
        Return 結果
    End Function

    <Theory>
    <InlineData(0, "NEW-a.png")>
    <InlineData(1, "aNEW-.png")>
    Public Sub ファイル名の前後に付与文字を付けて同じフォルダに保存する(前後 As Integer, 保存名 As String)
        Dim 作業 As String = 画面操作.作業フォルダ()
        Dim 元 As String = 画面操作.画像ファイル(作業, "a.png", 60, 40)
        保存(元, Sub(s)
                   s.RBTN_保存方法２.Checked = True
                   s.CMB_前後指定.SelectedIndex = 前後
                   s.TXT_付与文字.Text = "NEW-"
               End Sub)
        ' Sorting by name length puts a.png first, since both saved names are longer.
        Assert.Equal({"a.png", 保存名}, Directory.GetFiles(作業).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n.Length))
        Directory.Delete(作業, True)
    End Sub

    <Fact>
    Public Sub 格納先のフォルダに同じ名前で保存する()
        Dim 作業 As String = 画面操作.作業フォルダ()
        Dim 先 As String = Directory.CreateDirectory(Path.Combine(作業, "out")).FullName
        Dim 元 As String = 画面操作.画像ファイル(作業, "a.png", 60, 40)
        保存(元, Sub(s)
                   s.RBTN_保存方法３.Checked = True
                   s.LAB_フォルダ名.Text = 先
               End Sub)
        Assert.True(File.Exists(Path.Combine(先, "a.png")))
        ' Only a.png and the out folder exist, so nothing was written beside the source.
        Assert.Equal(2, Directory.GetFileSystemEntries(作業).Length)
        Directory.Delete(作業, True)
    End Sub

    <Theory>
    <InlineData(1, 100, 50)>
    <InlineData(2, 200, 100)>
    Public Sub サイズまたは倍率を指定して縮小する(指定 As Integer, 幅 As Integer, 高さ As Integer)
        ' 400x200 を、長い辺を 100 に／50% に
        Dim 作業 As String = 画面操作.作業フォルダ()
        Dim 元 As String = 画面操作.画像ファイル(作業, "a.png", 400, 200)
        保存(元, Sub(s)
                   s.NUM_サイズ.Value = 100
                   s.NUM_倍率.Value = 50
                   ' Both values are set before the option, so only the chosen option decides;
                   ' with default settings the result overwrites the source file.
                   If 指定 = 1 Then s.RBTN_サイズを指定.Checked = True Else s.RBTN_倍率を指定.Checked = True
               End Sub)
        Using 保存後 As New Bitmap(元)
            Assert.Equal(New Size(幅, 高さ), 保存後.Size)
        End Using
        Directory.Delete(作業, True)
    End Sub

    <Theory>
    <InlineData("a.jpg", "FFD8FF")>
    <InlineData("a.png", "89504E")>
    <InlineData("a.bmp", "424D")>
    Public Sub 拡張子の形式で書き出す(名前 As String, 先頭 As String)
        Dim 作業 As String = 画面操作.作業フォルダ()
        Dim 元 As String = 画面操作.画像ファイル(作業, 名前, 60, 40)
        ' The generator always writes PNG data, even for a.jpg or a.bmp, so matching bytes show
        ' that the dialog wrote the format of the extension. Default settings overwrite the source
        ' after a confirmation that names its path.
        Assert.Equal({"ファイル名=" + 元 + " で保存します。 実行しますか？", "保存終了"}, 保存(元, Sub(s)
                                                                                         End Sub))
        Dim 中身 As Byte() = File.ReadAllBytes(元)
        ' The first three bytes as hex must start with the expected string, so a shorter expected
        ' value checks fewer bytes.
        Assert.StartsWith(先頭, BitConverter.ToString(中身, 0, 3).Replace("-", ""))
        Directory.Delete(作業, True)
    End Sub

    <Theory>
    <InlineData(2, "ファイル名への付与文字が指定されていません")>
    <InlineData(3, "保存フォルダ名が指定されていません")>
    Public Sub 付与文字がないときと無いフォルダのときは書かずに知らせる(方法 As Integer, 本文 As String)
        Dim 作業 As String = 画面操作.作業フォルダ()
        Dim 元 As String = 画面操作.画像ファイル(作業, "a.png", 60, 40)
        Dim 書く前 As Date = File.GetLastWriteTimeUtc(元)
        Assert.Equal({本文}, 保存(元, Sub(s)
                                        ' The suffix is a single space and the folder does not
                                        ' exist, so whichever method is chosen must be refused
                                        ' with only its own message.
                                        s.RBTN_保存方法２.Checked = (方法 = 2)
                                        s.RBTN_保存方法３.Checked = (方法 = 3)
                                        s.TXT_付与文字.Text = " "
                                        s.LAB_フォルダ名.Text = Path.Combine(作業, "無い")
                                    End Sub))
        ' No file was added, and the source keeps its write time.
        Assert.Equal({元}, Directory.GetFileSystemEntries(作業))
        Assert.Equal(書く前, File.GetLastWriteTimeUtc(元))
        Directory.Delete(作業, True)
    End Sub

    <Fact>
    Public Sub 選んだ条件は閉じると設定に残り次に開くと表示される()
        画面操作.UIで実行(
            Sub()
                Using 画面 As New FSUB_保存指示画面
                    Using 操作 As New 画面操作(画面操作.操作(Of FSUB_保存指示画面)(Sub(s)
                                                                              s.RBTN_保存方法２.Checked = True
                                                                              s.CMB_前後指定.SelectedIndex = 1
                                                                              s.TXT_付与文字.Text = "AB "
                                                                              s.LAB_フォルダ名.Text = "/tmp"
                                                                              s.RBTN_倍率を指定.Checked = True
                                                                              s.NUM_サイズ.Value = 500
                                                                              s.NUM_倍率.Value = 40
                                                                              s.BTN_中止.PerformClick()
                                                                          End Sub))
                        画面.ShowDialog()
                    End Using
                End Using
                Dim 設定 = 画面操作.設定
                ' The stored values are the second save method as 1, the suffix position index 1
                ' and the ratio option as 2; the suffix is kept trimmed and the ratio is kept as
                ' text.
                Assert.Equal({1, 1, 2, 500}, {設定.変数_保存方法チェック番号, 設定.変数_保存名の前後インデックス, 設定.変数_保存サイズ指定番号, 設定.変数_保存サイズ})
                Assert.Equal({"AB", "/tmp", "40"}, {設定.変数_保存名前後文字, 設定.変数_保存フォルダ名, 設定.変数_保存倍率})
                Using 画面 As New FSUB_保存指示画面
                    画面.Show()
                    ' A fresh dialog reads the same settings back into its controls.
                    Assert.True(画面.RBTN_保存方法２.Checked AndAlso 画面.RBTN_倍率を指定.Checked)
                    Assert.Equal({"後ろに", "AB", "/tmp"}, {画面.CMB_前後指定.Text, 画面.TXT_付与文字.Text, 画面.LAB_フォルダ名.Text})
                    Assert.Equal({500D, 40D}, {画面.NUM_サイズ.Value, 画面.NUM_倍率.Value})
                End Using
            End Sub)
    End Sub

End Class
