''' <summary>
''' Plain cube tile whose colour is set by assigning Color, which replaces its background colour.
''' </summary>
Friend Class uctCube

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Friend WriteOnly Property Color() As System.Drawing.Color
        Set(ByVal Value As System.Drawing.Color)
            Me.BackColor = Value
        End Set
    End Property
End Class
