''' <summary>
''' Runs the phrase picker over a two-row table. A cancelled registration adds nothing, deleting the
''' first row after a Yes leaves only B, and closing without choosing leaves the selection empty.
''' </summary>
Public Class 刻印文字選択Tests

    <Fact>
    Public Sub 削除すると選んだ行が消え登録の中止では何も増えない()
        画面操作.UIで実行(
            Sub()
                Dim DS As New DS_DATASET
                For Each 文字 In {"A", "B"}
                    Dim 行 = DS.DT_刻印文字.NewRow()
                    行.Item("刻印文字") = 文字
                    DS.DT_刻印文字.Rows.Add(行)
                Next
                Using 画面 As New 未使用_FSUB_刻印文字選択
                    画面.PRP_TBL_刻印文字 = DS.DT_刻印文字
                    ' The three picker steps all match the same form, so they fire in list order;
                    ' the registration step fires once its dialog is on top, and the only message
                    ' box is the delete confirmation.
                    Using 操作 As New 画面操作(
                        画面操作.操作(Of 未使用_FSUB_刻印文字選択)(Sub(s) s.BTN_追加.PerformClick()),
                        画面操作.操作(Of 未使用_FSUB_刻印文字登録サブ)(Sub(s)
                                                                    s.TXT_刻印文字.Text = "C"
                                                                    s.BTN_中止.PerformClick()
                                                                End Sub),
                        画面操作.操作(Of 未使用_FSUB_刻印文字選択)(Sub(s)
                                                                 s.DG_一覧.CurrentCell = s.DG_一覧.Rows(0).Cells(0)
                                                                 s.BTN_削除.PerformClick()
                                                             End Sub),
                        画面操作.答える(DialogResult.Yes),
                        画面操作.操作(Of 未使用_FSUB_刻印文字選択)(Sub(s) s.BTN_閉じる.PerformClick()))
                        画面.ShowDialog()
                        Assert.Equal({"選択された明細を削除します　実行しますか?"}, 操作.メッセージ)
                    End Using
                    Assert.Equal("", 画面.PRP_選択情報)
                End Using
                ' The table passed in is edited in place, so its rows show the result.
                Assert.Equal({"B"}, DS.DT_刻印文字.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r.Item("刻印文字"))))
            End Sub)
    End Sub

End Class
