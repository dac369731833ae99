''' <summary>
''' Counts up in binary on its 16 squares, read left to right, top to bottom: UctCube1 is the
''' highest bit, UctCube16 the lowest.
''' </summary>
Public Class BinaryCube

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Private m_intCount As Integer = 0
    Private m_clrBinary() As System.Drawing.Color = {System.Drawing.Color.White, System.Drawing.Color.Black}

    ''' <summary>
    ''' Setting the interval also starts the timer.
    ''' </summary>
    Public WriteOnly Property Interval() As Integer
        Set(ByVal Value As Integer)
            Timer1.Interval = Value
            Timer1.Enabled = True
        End Set
    End Property

    ''' <summary>
    ''' This colours the control behind the squares, seen only in the gaps between them.
    ''' </summary>
    Public WriteOnly Property SquareColor() As System.Drawing.Color
        Set(ByVal Value As System.Drawing.Color)
            Me.BackColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Index 0 is the colour of a 0 bit, index 1 the colour of a 1 bit.
    ''' </summary>
    Default Public WriteOnly Property CubeColor(ByVal Index As Integer) As System.Drawing.Color
        Set(ByVal Value As System.Drawing.Color)
            m_clrBinary(Index) = Value
        End Set
    End Property

    Public WriteOnly Property Activate() As Boolean
        Set(ByVal Value As Boolean)
            Timer1.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' Adds one to the count, back to 0 after 65535, and paints each square with its bit's colour.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        m_intCount += 1
        If m_intCount > 65535 Then m_intCount = 0

        Me.UctCube1.Color = m_clrBinary((m_intCount >> 15) And 1)
        Me.UctCube2.Color = m_clrBinary((m_intCount >> 14) And 1)
        Me.UctCube3.Color = m_clrBinary((m_intCount >> 13) And 1)
        Me.UctCube4.Color = m_clrBinary((m_intCount >> 12) And 1)
        Me.UctCube5.Color = m_clrBinary((m_intCount >> 11) And 1)
        Me.UctCube6.Color = m_clrBinary((m_intCount >> 10) And 1)
        Me.UctCube7.Color = m_clrBinary((m_intCount >> 9) And 1)
        Me.UctCube8.Color = m_clrBinary((m_intCount >> 8) And 1)
        Me.UctCube9.Color = m_clrBinary((m_intCount >> 7) And 1)
        Me.UctCube10.Color = m_clrBinary((m_intCount >> 6) And 1)
        Me.UctCube11.Color = m_clrBinary((m_intCount >> 5) And 1)
        Me.UctCube12.Color = m_clrBinary((m_intCount >> 4) And 1)
        Me.UctCube13.Color = m_clrBinary((m_intCount >> 3) And 1)
        Me.UctCube14.Color = m_clrBinary((m_intCount >> 2) And 1)
        Me.UctCube15.Color = m_clrBinary((m_intCount >> 1) And 1)
        Me.UctCube16.Color = m_clrBinary(m_intCount And 1)
    End Sub

End Class
