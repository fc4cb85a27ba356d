''' <summary>
''' Checks start-up registration. Choosing trial mode closes the key dialog and leaves the main form
''' visible with size changes disabled, while each rejected key produces exactly one error message
''' and both stored colours stay Transparent.
''' </summary>
Public Class キー入力画面Tests

    <Fact>
    Public Sub 起動するとキー入力画面が出てお試しモードで閉じサイズ変更は無効()
        画面操作.UIで実行(
            Sub()
                ' Set only if the key dialog actually appeared during Show.
                Dim 見た As Boolean
                Dim F As New F10_MAIN
                Using 操作 As New 画面操作(画面操作.操作(Of FSUB_キー入力画面)(Sub(k)
                                                                          見た = True
                                                                          k.BTN_お試しモード.PerformClick()
                                                                      End Sub))
                    F.Show()
                End Using
                Assert.True(見た)
                Assert.Empty(Application.OpenForms.OfType(Of FSUB_キー入力画面)())
                Assert.True(F.Visible)
                Assert.False(F.NUM_文字サイズ.Enabled)
                F.Close()
            End Sub)
    End Sub

    <Theory>
    <InlineData("FRMPSWbgynq")>
    <InlineData("FRMPSWbgynqA")>
    <InlineData("FRMPSWbgynqF")>
    Public Sub 誤ったキーはメッセージが出て未登録のまま(キー As String)
        ' 長さが12でない／使えない文字／同じ文字の重複
        画面操作.UIで実行(
            Sub()
                Dim F As New F10_MAIN
                ' The error box is answered OK, then the trial-mode step closes the key dialog if
                ' it is still open, so Show can return.
                Using 操作 As New 画面操作(
                    画面操作.操作(Of FSUB_キー入力画面)(Sub(k)
                                                     k.TXT_アクセスキー.Text = キー
                                                     k.BTN_キーを登録する.PerformClick()
                                                 End Sub),
                    画面操作.答える(DialogResult.OK),
                    画面操作.お試しモード())
                    F.Show()
                    Assert.Equal({"キーの内容に誤りがあります"}, 操作.メッセージ)
                End Using
                Assert.Equal(Color.Transparent, 画面操作.設定.変数_色)
                Assert.Equal(Color.Transparent, 画面操作.設定.変数_色２)
                Assert.False(F.NUM_文字サイズ.Enabled)
                F.Close()
            End Sub)
    End Sub

End Class
