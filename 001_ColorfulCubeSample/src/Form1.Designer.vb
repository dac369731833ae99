<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ColorfulCube1 = New ZenvaVex.UserControl.ColorfulCube
        Me.BinaryCube1 = New ZenvaVex.UserControl.BinaryCube
        Me.CurucuruCube1 = New ZenvaVex.UserControl.CurucuruCube
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ColorfulCube1
        '
        Me.ColorfulCube1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ColorfulCube1.Location = New System.Drawing.Point(123, 72)
        Me.ColorfulCube1.Name = "ColorfulCube1"
        Me.ColorfulCube1.Size = New System.Drawing.Size(50, 50)
        Me.ColorfulCube1.TabIndex = 2
        '
        'BinaryCube1
        '
        Me.BinaryCube1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BinaryCube1.Location = New System.Drawing.Point(123, 11)
        Me.BinaryCube1.Name = "BinaryCube1"
        Me.BinaryCube1.Size = New System.Drawing.Size(50, 50)
        Me.BinaryCube1.TabIndex = 1
        '
        'CurucuruCube1
        '
        Me.CurucuruCube1.BackColor = System.Drawing.SystemColors.Control
        Me.CurucuruCube1.Location = New System.Drawing.Point(123, 132)
        Me.CurucuruCube1.Name = "CurucuruCube1"
        Me.CurucuruCube1.Size = New System.Drawing.Size(70, 71)
        Me.CurucuruCube1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "バイナリーキューブ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "カラフルキューブ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "クルクルキューブ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(207, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(340, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "１６個のキューブを２進数を表現する要領で２色で塗りつぶしてゆきます。"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(207, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(318, 12)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "１６個のキューブを最大１６色まででランダムに塗りつぶしてゆきます。"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(207, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 12)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "指定したフォルダーに存在する画像ファイルをファイル名の順番に表示します。"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(207, 154)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(381, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "画像ファイルの表示なので、画面に貼りつけたサイズ内でどんな表現も可能です。"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(207, 176)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(225, 12)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "プロパティ：画像タイプ（拡張子：デフォルト png）"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(258, 191)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(352, 12)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "インターバル（画像切替までの秒数：１０００分の１秒単位：デフォルト５００）"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(258, 207)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(255, 12)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "画像読込元フォルダー（本項目指定後動き出します）"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(207, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 12)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "プロパティ：枠線・０値・１値の色"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(207, 92)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(178, 12)
        Me.Label12.TabIndex = 14
        Me.Label12.Text = "プロパティ：枠線・最大１６色までの色"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(629, 232)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ColorfulCube1)
        Me.Controls.Add(Me.BinaryCube1)
        Me.Controls.Add(Me.CurucuruCube1)
        Me.Name = "Form1"
        Me.Text = "カラフルキューブ サンプルプログラム"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CurucuruCube1 As ZenvaVex.UserControl.CurucuruCube
    Friend WithEvents BinaryCube1 As ZenvaVex.UserControl.BinaryCube
    Friend WithEvents ColorfulCube1 As ZenvaVex.UserControl.ColorfulCube
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label

End Class
