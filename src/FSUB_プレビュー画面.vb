''' <summary>
''' Shows the image of the picture box passed in through PRP_ピクチャーＢＯＸ, and closes when the cancel
''' button is clicked.
''' </summary>
Public Class FSUB_プレビュー画面
    '▼------------------------------------------------------------------------------
    'プロパティー
    '▲------------------------------------------------------------------------------
    Public Property PRP_ピクチャーＢＯＸ As PictureBox

    Private Sub FSUB_プレビュー画面_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' PRP_ピクチャーＢＯＸ must be set before Load, and both controls then refer to the same Image
        ' object.
        PIC_画像.Image = PRP_ピクチャーＢＯＸ.Image
    End Sub

    Private Sub BTN_中止_Click(sender As Object, e As EventArgs) Handles BTN_中止.Click
        Me.Close()
    End Sub
End Class
