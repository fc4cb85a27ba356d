''' <summary>
''' 共通処理
''' </summary>
Public Class CLASS_共通モジュール

    ''' <summary>
    ''' ビットマップをJPEGファイルとして書き出す
    ''' </summary>
    Public Sub 共通関数_ＪＰＧファイル作成(ByVal BMP_画像 As Bitmap, ByVal W_ファイル名 As String)
        BMP_画像.Save(W_ファイル名, System.Drawing.Imaging.ImageFormat.Jpeg)
    End Sub

End Class
