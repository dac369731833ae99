<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uctLine
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント クラスをオーバーライドします。
    'コンポーネントの一覧をクリーンアップするために dispose をオーバーライドしてください。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム　デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ : 以下のプロシージャは Windows フォーム　デザイナで必要です。
    'Windows フォーム　デザイナを使用して変更してください。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'uctLine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "uctLine"
        Me.Size = New System.Drawing.Size(5, 50)
        Me.ResumeLayout(False)

    End Sub

End Class
