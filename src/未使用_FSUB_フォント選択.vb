''' <summary>
''' Lists the installed font families that have a regular style, previews the engraving text in the
''' chosen family, and raises EVENT_フォントの変更 with the family name when the selection changes. On load
''' it docks itself down the right side of the screen, fills the list and preselects PRP_現在のフォント名. A
''' double-click raises the event again and closes the form.
''' </summary>
Public Class 未使用_FSUB_フォント選択

    'イベント
    Public Event EVENT_フォントの変更(フォント名 As String)

    'プロパティー
    Public Property PRP_刻印文字 As String = "刻印文字 ABC 123 !#$%&""" '刻印する文字列①（半角）


    ''' <summary>
    ''' The initializer reads the form's font at construction, so the default is that family, and a
    ''' caller must set it before Load to preselect another.
    ''' </summary>
    Public Property PRP_現在のフォント名 As String = Me.Font.FontFamily.Name '現在のフォント名 

    '▼------------------------------------------------------------------------------
    'ロード
    '▲------------------------------------------------------------------------------
    Private Sub 未使用_FSUB_フォント選択_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim 作業用_int順位 As Integer

        '----------------------------
        'フォームの位置・サイズの指定
        '----------------------------
        Me.Location = New System.Drawing.Point(My.Computer.Screen.WorkingArea.Width - Me.Width - 10, 5)
        ' The width is kept and the height fills the working area less 40, so a 1040-pixel-tall
        ' area gives a 1000-pixel form whose top is at 5.
        Me.Size = New System.Drawing.Size(Me.Width, My.Computer.Screen.WorkingArea.Height - 40)

        'リストボックスのクリア
        CHKLIST_全て.Items.Clear()


        'フォントの数分を追加
        For 作業用_int順位 = 0 To System.Drawing.FontFamily.Families.Length - 1

            Dim 作業用フォントファミリー As System.Drawing.FontFamily = System.Drawing.FontFamily.Families(作業用_int順位)

            '使用できるときだけ、追加

            If 作業用フォントファミリー.IsStyleAvailable(System.Drawing.FontStyle.Regular) = True Then
                CHKLIST_全て.Items.Add(作業用フォントファミリー.Name)
            End If

            ' Lets the window repaint while a long font list is filled, but other pending events
            ' can also run before the list is complete.
            System.Windows.Forms.Application.DoEvents()
        Next 作業用_int順位

        '現在のフォントを選択状態にする
        Dim 作業用_int順位_2 As Integer
        For 作業用_int順位_2 = 0 To CHKLIST_全て.Items.Count - 1

            If PRP_現在のフォント名 = CHKLIST_全て.Items(作業用_int順位_2).ToString() Then
                ' Setting SelectedIndex raises SelectedIndexChanged, so the parent receives the
                ' font event during load as well.
                CHKLIST_全て.SelectedIndex = 作業用_int順位_2

                'フォントを変更
                Dim 作業用int_インデックス番号 As Integer = CHKLIST_全て.SelectedIndex
                LAB_選択フォント名.Font = New Font(CHKLIST_全て.Items(作業用int_インデックス番号).ToString(), CHKLIST_全て.Font.Size)
                LAB_選択フォント名.Text = PRP_刻印文字
                Exit For
            End If

        Next 作業用_int順位_2


    End Sub

    '▼------------------------------------------------------------------------------
    '選択位置変更
    '▲------------------------------------------------------------------------------
    Private Sub CHKLIST_全て_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CHKLIST_全て.SelectedIndexChanged

        'アイテムを選択して以下処理を行う
        If CHKLIST_全て.SelectedIndex >= 0 Then
        Else
            ' An index of -1 means nothing is selected, so the preview and the parent are left
            ' unchanged.
            Exit Sub
        End If

        'フォントを変更
        Dim 作業用int_インデックス番号 As Integer = CHKLIST_全て.SelectedIndex
        ' The old font is kept so that it can be released once the label holds the new one.
        Dim 作業用_前のフォント As Font = LAB_選択フォント名.Font
        LAB_選択フォント名.Font = New Font(CHKLIST_全て.Items(作業用int_インデックス番号).ToString(), CHKLIST_全て.Font.Size)
        '前に作ったフォントを解放する(フォームから継いだフォントと、まだ使われているフォントは残す)
        If 作業用_前のフォント IsNot Me.Font AndAlso 作業用_前のフォント IsNot LAB_選択フォント名.Font Then 作業用_前のフォント.Dispose()
        LAB_選択フォント名.Text = PRP_刻印文字

        '親フォームで文字列を変更する
        RaiseEvent EVENT_フォントの変更(CHKLIST_全て.Items(作業用int_インデックス番号).ToString())

        CHKLIST_全て.Refresh()

        System.Windows.Forms.Application.DoEvents()

    End Sub


    Private Sub CHKLIST_全て_DoubleClick(sender As Object, e As EventArgs) Handles CHKLIST_全て.DoubleClick
        'アイテムを選択して以下処理を行う
        If CHKLIST_全て.SelectedIndex >= 0 Then
        Else
            Exit Sub
        End If

        'フォントを変更
        Dim 作業用int_インデックス番号 As Integer = CHKLIST_全て.SelectedIndex
        ' The click before a double-click has usually already run SelectedIndexChanged, so the
        ' parent may receive the same name twice.
        LAB_選択フォント名.Font = New Font(CHKLIST_全て.Items(作業用int_インデックス番号).ToString(), CHKLIST_全て.Font.Size)
        LAB_選択フォント名.Text = PRP_刻印文字

        '親フォームで文字列を変更する
        RaiseEvent EVENT_フォントの変更(CHKLIST_全て.Items(作業用int_インデックス番号).ToString())

        Me.Close()
    End Sub

End Class
