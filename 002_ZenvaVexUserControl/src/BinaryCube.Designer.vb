<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BinaryCube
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
    Friend WithEvents UctCube1 As uctCube
    Friend WithEvents UctCube2 As uctCube
    Friend WithEvents UctCube3 As uctCube
    Friend WithEvents UctCube4 As uctCube
    Friend WithEvents UctCube5 As uctCube
    Friend WithEvents UctCube6 As uctCube
    Friend WithEvents UctCube7 As uctCube
    Friend WithEvents UctCube8 As uctCube
    Friend WithEvents UctCube9 As uctCube
    Friend WithEvents UctCube10 As uctCube
    Friend WithEvents UctCube11 As uctCube
    Friend WithEvents UctCube12 As uctCube
    Friend WithEvents UctCube13 As uctCube
    Friend WithEvents UctCube14 As uctCube
    Friend WithEvents UctCube15 As uctCube
    Friend WithEvents UctCube16 As uctCube
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UctCube16 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube15 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube14 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube13 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube12 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube11 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube10 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube9 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube8 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube7 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube6 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube5 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube4 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube3 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube2 = New ZenvaVex.UserControl.uctCube()
        Me.UctCube1 = New ZenvaVex.UserControl.uctCube()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'UctCube16
        '
        Me.UctCube16.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube16.Location = New System.Drawing.Point(38, 38)
        Me.UctCube16.Name = "UctCube16"
        Me.UctCube16.Size = New System.Drawing.Size(10, 10)
        Me.UctCube16.TabIndex = 15
        '
        'UctCube15
        '
        Me.UctCube15.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube15.Location = New System.Drawing.Point(26, 38)
        Me.UctCube15.Name = "UctCube15"
        Me.UctCube15.Size = New System.Drawing.Size(10, 10)
        Me.UctCube15.TabIndex = 14
        '
        'UctCube14
        '
        Me.UctCube14.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube14.Location = New System.Drawing.Point(14, 38)
        Me.UctCube14.Name = "UctCube14"
        Me.UctCube14.Size = New System.Drawing.Size(10, 10)
        Me.UctCube14.TabIndex = 13
        '
        'UctCube13
        '
        Me.UctCube13.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube13.Location = New System.Drawing.Point(2, 38)
        Me.UctCube13.Name = "UctCube13"
        Me.UctCube13.Size = New System.Drawing.Size(10, 10)
        Me.UctCube13.TabIndex = 12
        '
        'UctCube12
        '
        Me.UctCube12.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube12.Location = New System.Drawing.Point(38, 26)
        Me.UctCube12.Name = "UctCube12"
        Me.UctCube12.Size = New System.Drawing.Size(10, 10)
        Me.UctCube12.TabIndex = 11
        '
        'UctCube11
        '
        Me.UctCube11.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube11.Location = New System.Drawing.Point(26, 26)
        Me.UctCube11.Name = "UctCube11"
        Me.UctCube11.Size = New System.Drawing.Size(10, 10)
        Me.UctCube11.TabIndex = 10
        '
        'UctCube10
        '
        Me.UctCube10.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube10.Location = New System.Drawing.Point(14, 26)
        Me.UctCube10.Name = "UctCube10"
        Me.UctCube10.Size = New System.Drawing.Size(10, 10)
        Me.UctCube10.TabIndex = 9
        '
        'UctCube9
        '
        Me.UctCube9.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube9.Location = New System.Drawing.Point(2, 26)
        Me.UctCube9.Name = "UctCube9"
        Me.UctCube9.Size = New System.Drawing.Size(10, 10)
        Me.UctCube9.TabIndex = 8
        '
        'UctCube8
        '
        Me.UctCube8.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube8.Location = New System.Drawing.Point(38, 14)
        Me.UctCube8.Name = "UctCube8"
        Me.UctCube8.Size = New System.Drawing.Size(10, 10)
        Me.UctCube8.TabIndex = 7
        '
        'UctCube7
        '
        Me.UctCube7.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube7.Location = New System.Drawing.Point(26, 14)
        Me.UctCube7.Name = "UctCube7"
        Me.UctCube7.Size = New System.Drawing.Size(10, 10)
        Me.UctCube7.TabIndex = 6
        '
        'UctCube6
        '
        Me.UctCube6.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube6.Location = New System.Drawing.Point(14, 14)
        Me.UctCube6.Name = "UctCube6"
        Me.UctCube6.Size = New System.Drawing.Size(10, 10)
        Me.UctCube6.TabIndex = 5
        '
        'UctCube5
        '
        Me.UctCube5.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube5.Location = New System.Drawing.Point(2, 14)
        Me.UctCube5.Name = "UctCube5"
        Me.UctCube5.Size = New System.Drawing.Size(10, 10)
        Me.UctCube5.TabIndex = 4
        '
        'UctCube4
        '
        Me.UctCube4.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube4.Location = New System.Drawing.Point(38, 2)
        Me.UctCube4.Name = "UctCube4"
        Me.UctCube4.Size = New System.Drawing.Size(10, 10)
        Me.UctCube4.TabIndex = 3
        '
        'UctCube3
        '
        Me.UctCube3.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube3.Location = New System.Drawing.Point(26, 2)
        Me.UctCube3.Name = "UctCube3"
        Me.UctCube3.Size = New System.Drawing.Size(10, 10)
        Me.UctCube3.TabIndex = 2
        '
        'UctCube2
        '
        Me.UctCube2.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube2.Location = New System.Drawing.Point(14, 2)
        Me.UctCube2.Name = "UctCube2"
        Me.UctCube2.Size = New System.Drawing.Size(10, 10)
        Me.UctCube2.TabIndex = 1
        '
        'UctCube1
        '
        Me.UctCube1.BackColor = System.Drawing.SystemColors.Control
        Me.UctCube1.Location = New System.Drawing.Point(2, 2)
        Me.UctCube1.Name = "UctCube1"
        Me.UctCube1.Size = New System.Drawing.Size(10, 10)
        Me.UctCube1.TabIndex = 0
        '
        'BinaryCube
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Controls.Add(Me.UctCube16)
        Me.Controls.Add(Me.UctCube15)
        Me.Controls.Add(Me.UctCube14)
        Me.Controls.Add(Me.UctCube13)
        Me.Controls.Add(Me.UctCube12)
        Me.Controls.Add(Me.UctCube11)
        Me.Controls.Add(Me.UctCube10)
        Me.Controls.Add(Me.UctCube9)
        Me.Controls.Add(Me.UctCube8)
        Me.Controls.Add(Me.UctCube7)
        Me.Controls.Add(Me.UctCube6)
        Me.Controls.Add(Me.UctCube5)
        Me.Controls.Add(Me.UctCube4)
        Me.Controls.Add(Me.UctCube3)
        Me.Controls.Add(Me.UctCube2)
        Me.Controls.Add(Me.UctCube1)
        Me.Name = "BinaryCube"
        Me.Size = New System.Drawing.Size(50, 50)
        Me.ResumeLayout(False)

    End Sub

End Class
