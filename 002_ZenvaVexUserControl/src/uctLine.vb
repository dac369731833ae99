''' <summary>
''' Has no members beyond its designer layout of 5 by 50.
''' </summary>
Friend Class uctLine

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

End Class
