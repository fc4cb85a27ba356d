''' <summary>
''' Shows the DataTable passed in through PRP_TBL_刻印文字 in a grid, lets the user add or delete its
''' rows, and returns the chosen row's 刻印文字 value in PRP_選択情報. The caller sets the table before
''' showing the form, and Load resets the result to empty and binds the grid. Enter, double-click or
''' the select button copy the current row's value and close the form, while the close button leaves
''' the result empty. Adds and deletes are committed to the caller's own table with AcceptChanges.
''' </summary>
Public Class 未使用_FSUB_刻印文字選択

#Region " プロパティ "
    Public Property PRP_TBL_刻印文字 As DataTable
    Public Property PRP_選択情報 As String
#End Region

    Private Sub 未使用_FSUB_刻印文字選択_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PRP_選択情報 = ""
        FSUB_一覧再表示()
    End Sub

#Region " 共通処理 ------------------------------------------------------------------ "

    Private Sub FSUB_一覧再表示()
        Me.Enabled = False

        ' Setting the source to Nothing first makes the grid rebuild from the table. Clearing
        ' CurrentCell leaves no row current, so the delete button starts disabled.
        DG_一覧.DataSource = Nothing
        DG_一覧.DataSource = PRP_TBL_刻印文字
        DG_一覧.CurrentCell = Nothing

        Me.Enabled = True
        DG_一覧.Select()
    End Sub

#End Region

    Private Sub BTN_閉じる_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_閉じる.Click
        Me.Close()
    End Sub

    Private Sub DG_一覧_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DG_一覧.KeyDown
        If DG_一覧.CurrentCell Is Nothing Then Exit Sub

        If DG_一覧.CurrentCell.RowIndex < 0 Then Exit Sub

        If e.KeyCode = Keys.Enter Then
            ' The grid row index is used directly as the table row index, so grid and table rows
            ' must stay in the same order.
            PRP_選択情報 = PRP_TBL_刻印文字.Rows(DG_一覧.CurrentCell.RowIndex).Item("刻印文字")
            Me.Close()
        End If
    End Sub

    Private Sub DG_一覧_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DG_一覧.CurrentCellChanged
        ' Delete stays enabled only while a current cell with a row index of zero or more exists.
        BTN_削除.Enabled = False
        If DG_一覧.CurrentCell Is Nothing Then Exit Sub

        If DG_一覧.CurrentCell.RowIndex >= 0 Then
            BTN_削除.Enabled = True
        End If
    End Sub

    Private Sub BTN_削除_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_削除.Click
        If DG_一覧.CurrentCell.RowIndex < 0 Then Exit Sub

        If MessageBox.Show(Me, "選択された明細を削除します　実行しますか?", "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try
            ' AcceptChanges right after Delete removes the row from the table at once.
            PRP_TBL_刻印文字.Rows(DG_一覧.CurrentCell.RowIndex).Delete()
            PRP_TBL_刻印文字.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message)
        End Try

    End Sub

    Private Sub BTN_追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_追加.Click
        Dim frmSub_刻印登録 As New 未使用_FSUB_刻印文字登録サブ
        Dim neWrow As DataRow

        Try
            frmSub_刻印登録.ShowDialog()

        Catch ex As Exception

        Finally

            ' This runs in Finally, so a non-empty PRP_刻印文字 is added even if ShowDialog throws. A
            ' zero-length value adds nothing.
            If frmSub_刻印登録.PRP_刻印文字.Length > 0 Then
                neWrow = PRP_TBL_刻印文字.NewRow
                neWrow.Item("刻印文字") = frmSub_刻印登録.PRP_刻印文字
                PRP_TBL_刻印文字.Rows.Add(neWrow)
                PRP_TBL_刻印文字.AcceptChanges()
                FSUB_一覧再表示()
            End If

            frmSub_刻印登録.Dispose()

        End Try

    End Sub

    Private Sub DG_一覧_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_一覧.CellDoubleClick
        ' A double-click on the column header gives a row index of -1 and is ignored.
        If e.RowIndex < 0 Then Exit Sub

        PRP_選択情報 = PRP_TBL_刻印文字.Rows(e.RowIndex).Item("刻印文字")
        Me.Close()

    End Sub

    Private Sub BTN_選択_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_選択.Click
        If DG_一覧.CurrentCell Is Nothing Then Exit Sub

        If DG_一覧.CurrentCell.RowIndex < 0 Then Exit Sub

        PRP_選択情報 = PRP_TBL_刻印文字.Rows(DG_一覧.CurrentCell.RowIndex).Item("刻印文字")
        Me.Close()

    End Sub
End Class
