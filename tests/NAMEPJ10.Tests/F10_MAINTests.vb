Imports System.Reflection

Public Class F10_MAINTests

    ''' <summary>
    ''' お試しモードで開いたメイン画面に画像と文字を入れる
    ''' </summary>
    Private Shared Function 開く(画像 As String, 文字 As String) As F10_MAIN
        ' The trial-mode answer is active only while Show runs Load. The image is then loaded
        ' through the Friend method, which skips the file dialog, and setting the text triggers a
        ' redraw.
        Dim F As New F10_MAIN
        Using 操作 As New 画面操作(画面操作.お試しモード())
            F.Show()
        End Using
        F.画像の読込(画像)
        F.TXT_刻印文字.Text = 文字
        Return F
    End Function

    ''' <summary>
    ''' 画像の (X, Y) が表示される位置をクリックする(表示はズーム)
    ''' </summary>
    Private Shared Sub クリック(F As F10_MAIN, X As Integer, Y As Integer)
        ' Applies the form's mapping in reverse (point = margin + pixel × scale), then raises the
        ' protected OnMouseClick by reflection so that the form's MouseClick handler runs.
        Dim 画像 As Image = F.PIC_画像.Image
        Dim 枠 As Size = F.PIC_画像.ClientSize
        Dim 倍率 As Double = Math.Min(枠.Width / 画像.Width, 枠.Height / 画像.Height)
        Dim 点 As New Point(CInt((枠.Width - 画像.Width * 倍率) / 2 + X * 倍率), CInt((枠.Height - 画像.Height * 倍率) / 2 + Y * 倍率))
        GetType(Control).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(F.PIC_画像, {New MouseEventArgs(MouseButtons.Left, 1, 点.X, 点.Y, 0)})
    End Sub

    ''' <summary>
    ''' 元の色(SteelBlue)から変わった画素を囲む矩形
    ''' </summary>
    Private Shared Function 変わった範囲(画像 As Image) As Rectangle
        ' Pixels whose summed RGB difference from SteelBlue exceeds 60 count as changed, which
        ' tolerates edge smoothing. Right and Bottom are exclusive, so one changed pixel at (5,7)
        ' gives Rectangle(5,7,1,1), and no changed pixel gives Rectangle.Empty.
        Dim BMP As New Bitmap(画像)
        Dim 元 As Color = Color.SteelBlue
        Dim 左 = Integer.MaxValue, 上 = Integer.MaxValue, 右 = -1, 下 = -1
        For Y = 0 To BMP.Height - 1
            For X = 0 To BMP.Width - 1
                Dim C As Color = BMP.GetPixel(X, Y)
                If Math.Abs(CInt(C.R) - 元.R) + Math.Abs(CInt(C.G) - 元.G) + Math.Abs(CInt(C.B) - 元.B) > 60 Then
                    左 = Math.Min(左, X) : 上 = Math.Min(上, Y) : 右 = Math.Max(右, X) : 下 = Math.Max(下, Y)
                End If
            Next
        Next
        BMP.Dispose()
        If 右 < 0 Then Return Rectangle.Empty
        Return Rectangle.FromLTRB(左, 上, 右 + 1, 下 + 1)
    End Function

    ''' <summary>
    ''' Only A's size is iterated, so B must be at least as large; any differing pixel returns
    ''' False.
    ''' </summary>
    Private Shared Function 同じ画像(A As Image, B As Image) As Boolean
        Dim BA As New Bitmap(A), BB As New Bitmap(B)
        For Y = 0 To BA.Height - 1
            For X = 0 To BA.Width - 1
                If BA.GetPixel(X, Y) <> BB.GetPixel(X, Y) Then Return False
            Next
        Next
        Return True
    End Function

    <Fact>
    Public Sub クリックした位置にだけ文字が描かれ前の位置は元に戻る()
        Dim 作業 As String = 画面操作.作業フォルダ()
        Dim 画像 As String = 画面操作.画像ファイル(作業, "a.png", 400, 300)
        画面操作.UIで実行(
            Sub()
                ' The ranges tolerate font-dependent spacing around the click point (200,150).
                Dim F As F10_MAIN = 開く(画像, "■文字")
                Assert.True(F.BTN_プレビュー.Enabled AndAlso F.BTN_保存.Enabled)
                クリック(F, 200, 150)
                Dim 範囲 As Rectangle = 変わった範囲(F.PIC_画像.Image)
                Assert.InRange(範囲.Left, 195, 215)
                Assert.InRange(範囲.Top, 145, 175)
                Assert.InRange(範囲.Right, 230, 400)
                Assert.InRange(範囲.Bottom, 170, 230)
                ' A point 10 pixels inside the changed area falls within the filled square glyph,
                ' so it must be red.
                Assert.True(画面操作.赤い(CType(F.PIC_画像.Image, Bitmap).GetPixel(範囲.Left + 10, 範囲.Top + 10)))
                ' 別の位置では、前の位置の文字は残らない
                クリック(F, 20, 30)
                範囲 = 変わった範囲(F.PIC_画像.Image)
                ' The new box must lie around (20,30), which also shows that the first caption is
                ' gone, since a leftover at (200,150) would stretch the box.
                Assert.InRange(範囲.Left, 15, 35)
                Assert.InRange(範囲.Bottom, 50, 110)
                F.Close()
            End Sub)
        Directory.Delete(作業, True)
    End Sub

    <Fact>
    Public Sub 選んだフォントが設定に残り描画が変わり次の起動でも使われる()
        Dim 作業 As String = 画面操作.作業フォルダ()
        Dim 画像 As String = 画面操作.画像ファイル(作業, "a.png", 400, 300)
        画面操作.UIで実行(
            Sub()
                Dim F As F10_MAIN = 開く(画像, "Font Test")
                クリック(F, 20, 100)
                Dim 前 As Image = New Bitmap(F.PIC_画像.Image)
                Dim 選んだ As String = ""
                ' 一覧の読込(Load)が終わってから選ぶ
                Using 操作 As New 画面操作(画面操作.操作(Of 未使用_FSUB_フォント選択)(Sub(s)
                                                                                 ' The step waits until the label shows the caption.
                                                                                 ' It picks IPAMincho when listed, otherwise the
                                                                                 ' first name other than the current one, so the
                                                                                 ' drawing must differ.
                                                                                 Dim 名前 = s.CHKLIST_全て.Items.Cast(Of String)()
                                                                                 選んだ = If(名前.Contains("IPAMincho"), "IPAMincho", 名前.First(Function(n) n <> s.PRP_現在のフォント名))
                                                                                 s.CHKLIST_全て.SelectedItem = 選んだ
                                                                                 s.Close()
                                                                             End Sub, Function(s) s.LAB_選択フォント名.Text = s.PRP_刻印文字))
                    F.BTN_フォント選択.PerformClick()
                End Using
                Assert.Equal(選んだ, 画面操作.設定.変数_フォント名)
                Assert.False(同じ画像(前, F.PIC_画像.Image))
                ' 次の起動では保存されたフォントで描く
                Dim F2 As F10_MAIN = 開く(画像, "Font Test")
                クリック(F2, 20, 100)
                ' The setting is written by the main form's event handler and F2 reads it in Load,
                ' so its drawing must match F exactly.
                Assert.True(同じ画像(F.PIC_画像.Image, F2.PIC_画像.Image))
                F2.Close()
                F.Close()
            End Sub)
        Directory.Delete(作業, True)
    End Sub

    <Fact>
    Public Sub 参照で新規登録して選んだ文字が入る()
        Dim 作業 As String = 画面操作.作業フォルダ()
        Dim 画像 As String = 画面操作.画像ファイル(作業, "a.png", 400, 300)
        画面操作.UIで実行(
            Sub()
                Dim F As F10_MAIN = 開く(画像, "")
                Dim 一覧 As String() = Nothing
                ' Steps run in list order: the first picker step presses add, the registration
                ' step enters padded text, and the second picker step, which matches only after
                ' the first is used, captures the list and selects row 0.
                Using 操作 As New 画面操作(
                    画面操作.操作(Of 未使用_FSUB_刻印文字選択)(Sub(s) s.BTN_追加.PerformClick()),
                    画面操作.操作(Of 未使用_FSUB_刻印文字登録サブ)(Sub(s)
                                                                s.TXT_刻印文字.Text = "  ロゴ文字 "
                                                                s.BTN_登録.PerformClick()
                                                            End Sub),
                    画面操作.操作(Of 未使用_FSUB_刻印文字選択)(Sub(s)
                                                             一覧 = s.DG_一覧.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
                                                             s.DG_一覧.CurrentCell = s.DG_一覧.Rows(0).Cells(0)
                                                             s.BTN_選択.PerformClick()
                                                         End Sub))
                    F.BTN_参照.PerformClick()
                End Using
                ' A single row shows that the table started empty and that the stored text was
                ' trimmed.
                Assert.Equal({"ロゴ文字"}, 一覧)
                Assert.Equal("ロゴ文字", F.TXT_刻印文字.Text)
                F.Close()
            End Sub)
        Directory.Delete(作業, True)
    End Sub

    <Fact>
    Public Sub メイン画面から上書き保存すると文字の画素を持つファイルになる()
        Dim 作業 As String = 画面操作.作業フォルダ()
        Dim 画像 As String = 画面操作.画像ファイル(作業, "a.png", 400, 300)
        画面操作.UIで実行(
            Sub()
                ' Default save settings overwrite the opened file; the steps press OK, answer the
                ' confirmation Yes and answer the completion message OK.
                Dim F As F10_MAIN = 開く(画像, "■■■")
                クリック(F, 100, 100)
                Using 操作 As New 画面操作(
                    画面操作.操作(Of FSUB_保存指示画面)(Sub(s) s.BTN_OK.PerformClick()),
                    画面操作.答える(DialogResult.Yes),
                    画面操作.答える(DialogResult.OK))
                    F.BTN_保存.PerformClick()
                    Assert.Equal("保存終了", 操作.メッセージ.Last())
                End Using
                F.Close()
            End Sub)
        ' The file is read after the UI thread has ended; (110,120) lies within the squares drawn
        ' from (100,100), while (300,250) must keep the original colour.
        Using 保存後 As New Bitmap(画像)
            Assert.True(画面操作.赤い(保存後.GetPixel(110, 120)))
            Assert.Equal(Color.SteelBlue.ToArgb(), 保存後.GetPixel(300, 250).ToArgb())
        End Using
        Directory.Delete(作業, True)
    End Sub

End Class
