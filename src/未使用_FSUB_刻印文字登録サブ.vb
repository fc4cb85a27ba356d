''' <summary>
''' Registration dialog: the register button stores the trimmed text in PRP_刻印文字 and closes, while
''' cancel closes and leaves it empty, which the picker treats as nothing to add.
''' </summary>
Public Class 未使用_FSUB_刻印文字登録サブ

#Region " プロパティ "
    ''' <summary>
    ''' 登録する文字(中止・未入力のときは空文字)
    ''' </summary>
    Public Property PRP_刻印文字 As String = ""
#End Region

    Private Sub BTN_登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_登録.Click
        PRP_刻印文字 = Me.TXT_刻印文字.Text.Trim
        Me.Close()
    End Sub

    Private Sub BTN_中止_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_中止.Click
        Me.Close()
    End Sub

End Class
