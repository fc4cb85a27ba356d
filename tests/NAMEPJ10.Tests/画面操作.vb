Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' モーダル画面とメッセージボックスに、UIスレッドのタイマーから答える。
''' 手順は最前面の画面に合う最初のものが一度だけ使われる。
''' </summary>
Friend Class 画面操作
    Implements IDisposable

    ''' <summary>
    ''' A Windows Forms timer ticks on the UI thread that created it, so it keeps firing inside the
    ''' message loop of any modal dialog or message box.
    ''' </summary>
    Private WithEvents TMR As New System.Windows.Forms.Timer With {.Interval = 50}
    ''' <summary>
    ''' Each step is given the topmost form and returns True when it acted.
    ''' </summary>
    Private ReadOnly 手順 As New List(Of Func(Of Form, Boolean))
    ''' <summary>
    ''' Ticks still to skip after a step fires, about 150 ms, so that its posted action can run and
    ''' the next form can appear.
    ''' </summary>
    Private 待ち As Integer
    ''' <summary>答えたメッセージボックスの本文(順に)</summary>
    Public ReadOnly メッセージ As New List(Of String)

    ''' <summary>
    ''' Each factory receives this instance, which lets 答える record texts into メッセージ.
    ''' </summary>
    Public Sub New(ParamArray 応答() As Func(Of 画面操作, Func(Of Form, Boolean)))
        For Each 作成 In 応答
            手順.Add(作成(Me))
        Next
        TMR.Start()
    End Sub

    Private Sub TMR_Tick(sender As Object, e As EventArgs) Handles TMR.Tick
        If 待ち > 0 Then 待ち -= 1 : Exit Sub
        ' The last visible form in OpenForms is taken as the topmost one.
        Dim 最前面 As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible)
        If 最前面 Is Nothing Then Exit Sub
        ' Exit For after Remove is needed, because changing the list would break the running For
        ' Each.
        For Each 一手 In 手順
            If 一手(最前面) Then
                手順.Remove(一手)
                待ち = 3
                Exit For
            End If
        Next
    End Sub

    ''' <summary>型 T の画面が最前面で、条件があればそれも満たすとき、その画面で操作する(操作は画面のメッセージループで動く)</summary>
    Public Shared Function 操作(Of T As Form)(動作 As Action(Of T), Optional 条件 As Func(Of T, Boolean) = Nothing) As Func(Of 画面操作, Func(Of Form, Boolean))
        Return Function(me_) Function(f)
                                  If Not TypeOf f Is T Then Return False
                                  If 条件 IsNot Nothing AndAlso Not 条件(CType(f, T)) Then Return False
                                  ' The action is posted rather than run directly, so the tick
                                  ' returns before the action opens another modal loop.
                                  f.BeginInvoke(New MethodInvoker(Sub() 動作(CType(f, T))))
                                  Return True
                              End Function
    End Function

    ''' <summary>メッセージボックスに答え、本文を記録する</summary>
    Public Shared Function 答える(答え As DialogResult) As Func(Of 画面操作, Func(Of Form, Boolean))
        Return Function(me_) Function(f)
                                  ' Message boxes are recognised by their runtime type name, and
                                  ' their text is read from a private field by reflection.
                                  If f.GetType().Name <> "MessageBoxForm" Then Return False
                                  me_.メッセージ.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                                  ' Setting DialogResult closes the modal box with that answer.
                                  f.DialogResult = 答え
                                  Return True
                              End Function
    End Function

    ''' <summary>キー入力画面をお試しモードで閉じる</summary>
    Public Shared Function お試しモード() As Func(Of 画面操作, Func(Of Form, Boolean))
        Return 操作(Of FSUB_キー入力画面)(Sub(f) f.BTN_お試しモード.PerformClick())
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        TMR.Stop()
        TMR.Dispose()
    End Sub

    ''' <summary>
    ''' 本体の設定(テストごとに既定値へ戻す)
    ''' </summary>
    Public Shared ReadOnly Property 設定 As NAME_PJ10_画像に文字入れくん.My.MySettings
        Get
            ' One settings instance is shared; test parallelization is turned off for the assembly
            ' because of such shared state.
            Return NAME_PJ10_画像に文字入れくん.My.MySettings.Default
        End Get
    End Property

    ''' <summary>
    ''' 設定を戻してから、動作を専用のSTAスレッドで行う
    ''' </summary>
    Public Shared Sub UIで実行(動作 As Action)
        Dim 例外 As Exception = Nothing
        ' Windows Forms needs an STA thread. Settings are reset first, and any exception is
        ' carried back and rethrown on the test thread with the original as the inner exception.
        Dim TH As New Thread(Sub()
                                 Try
                                     設定.Reset()
                                     動作()
                                 Catch ex As Exception
                                     例外 = ex
                                 End Try
                             End Sub)
        TH.SetApartmentState(ApartmentState.STA)
        TH.Start()
        TH.Join()
        If 例外 IsNot Nothing Then Throw New Exception(例外.Message, 例外)
    End Sub

    ''' <summary>
    ''' 単色の画像ファイルを作る
    ''' </summary>
    Public Shared Function 画像ファイル(フォルダ As String, 名前 As String, 幅 As Integer, 高さ As Integer) As String
        Dim パス As String = Path.Combine(フォルダ, 名前)
        Using BMP As New Bitmap(幅, 高さ), G As Graphics = Graphics.FromImage(BMP)
            ' The file always holds PNG data in the single colour SteelBlue, whatever its
            ' extension.
            G.Clear(Color.SteelBlue)
            BMP.Save(パス, Imaging.ImageFormat.Png)
        End Using
        Return パス
    End Function

    Public Shared Function 作業フォルダ() As String
        Dim パス As String = Path.Combine(Path.GetTempPath(), "NAMEPJ10_" + Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(パス)
        Return パス
    End Function

    ''' <summary>
    ''' 赤(文字の色)に近い画素
    ''' </summary>
    Public Shared Function 赤い(C As Color) As Boolean
        Return C.R > 180 AndAlso C.G < 90 AndAlso C.B < 90
    End Function

End Class
