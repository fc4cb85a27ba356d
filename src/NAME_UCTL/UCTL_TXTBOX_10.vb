Namespace NAME_UCTL

    ''' <summary>
    ''' 入力中(フォーカスがある間)と通常時で色を切り替えるテキストボックス
    ''' </summary>
    Public Class UCTL_TXTBOX_10
        Inherits System.Windows.Forms.TextBox

#Region " プロパティ "
        ''' <summary>
        ''' Colours for the focused and the normal state; all default to the system window colours,
        ''' so the box looks unchanged until they are set.
        ''' </summary>
        Public Property PRP_入力時前景色 As Color = SystemColors.WindowText
        Public Property PRP_入力時背景色 As Color = SystemColors.Window
        Public Property PRP_通常前景色 As Color = SystemColors.WindowText
        Public Property PRP_通常背景色 As Color = SystemColors.Window
#End Region

        ''' <summary>
        ''' Colours change before the base call, so Enter handlers already see the input colours;
        ''' leaving restores the normal pair the same way.
        ''' </summary>
        Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
            Me.ForeColor = PRP_入力時前景色
            Me.BackColor = PRP_入力時背景色
            MyBase.OnEnter(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As System.EventArgs)
            Me.ForeColor = PRP_通常前景色
            Me.BackColor = PRP_通常背景色
            MyBase.OnLeave(e)
        End Sub

    End Class

End Namespace
