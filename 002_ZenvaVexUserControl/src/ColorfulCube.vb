''' <summary>
''' Shows sixteen cube controls whose colours are redrawn at random from a palette. The palette
''' lives in f_clrColorful and is filled through the CubeColor indexer, while ColorCount limits how
''' many of its slots are used. A timer calls msub_setCubeColor on each tick. Interval or Activate
''' start that timer, and gsub_setCountUp recolors once by hand.
''' </summary>
<System.Drawing.ToolboxBitmap(GetType(ColorfulCube), "ColorfulCube.bmp")> _
Public Class ColorfulCube

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        fbas_Common.fsub_setDefaultColor()

    End Sub

    ''' <summary>
    ''' Number of leading palette slots that colours are drawn from; starts with all 16 in use.
    ''' </summary>
    Private m_intColorCount As Integer = 16

    Public WriteOnly Property ColorCount() As Integer
        Set(ByVal Value As Integer)
            ' Larger values are clamped, so 20 becomes 16 and the drawn indexes stay within 0 to
            ' 15.
            If Value > 16 Then Value = 16
            m_intColorCount = Value
        End Set
    End Property

    Public WriteOnly Property Interval() As Integer
        Set(ByVal Value As Integer)
            Timer1.Interval = Value
            ' Setting an interval also starts the timer, so no separate Activate call is needed.
            Timer1.Enabled = True
        End Set
    End Property

    Public WriteOnly Property SquareColor() As System.Drawing.Color
        Set(ByVal Value As System.Drawing.Color)
            Me.BackColor = Value
        End Set
    End Property

    Default Public WriteOnly Property CubeColor(ByVal Index As Integer) As System.Drawing.Color
        Set(ByVal Value As System.Drawing.Color)
            ' Index is a palette slot that later draws may pick, not a cube number.
            f_clrColorful(Index) = Value
        End Set
    End Property

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call msub_setCubeColor()
    End Sub

    Private Sub msub_setCubeColor()

        ' Each cube draws its own index and Next(n) gives 0 to n-1, so with ColorCount 4 the cubes
        ' get slots 0 to 3 and may share colours.
        Dim objRandom As New Random

        'CubeColorの色を代入する
        Me.UctCube1.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube2.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube3.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube4.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube5.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube6.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube7.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube8.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube9.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube10.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube11.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube12.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube13.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube14.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube15.Color = f_clrColorful(objRandom.Next(m_intColorCount))
        Me.UctCube16.Color = f_clrColorful(objRandom.Next(m_intColorCount))
    End Sub

    Public WriteOnly Property Activate() As Boolean
        Set(ByVal Value As Boolean)
            Timer1.Enabled = Value
        End Set
    End Property

    Public Sub gsub_setCountUp()
        If Timer1.Enabled Then
            Dim strMsg As String
            strMsg = "タイマーが有効の場合このコマンドは無効です。" & vbCrLf & "タイマーを無効にしますか？"
            ' Yes stops the timer before the single recolor; No leaves the timer running and
            ' changes nothing.
            If MsgBox(strMsg, MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "BinaryCube") = vbYes Then
                Timer1.Enabled = False
            Else
                Exit Sub
            End If
        End If
        msub_setCubeColor()
    End Sub


End Class
