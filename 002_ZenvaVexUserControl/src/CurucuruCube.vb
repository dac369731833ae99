<System.Drawing.ToolboxBitmap(GetType(CurucuruCube), "CurucuruCube.bmp")> _
Public Class CurucuruCube

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
        m_strFileNames = Nothing
    End Sub

    Private m_intIndex As Integer = 0
    Private m_strDataPath As String
    Private m_strFileNames() As String
    Private m_strType As String = "png"
    Private m_objFs As IO.FileStream

    ''' <summary>
    ''' The timer is enabled by the designer, so this runs from creation; with no file list it does
    ''' nothing.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not m_strFileNames Is Nothing Then
            ' Wrapping here also covers a shorter list loaded after the index passed its end.
            If m_intIndex >= m_strFileNames.Length Then
                m_intIndex = 0
            End If

            ' An image needs its stream open while it lives, so the shown one's stream is kept and
            ' both are released once the next image takes their place.
            Dim objOldImage As Image = Me.PictureBox1.Image
            Dim objOldFs As IO.FileStream = m_objFs
            m_objFs = New IO.FileStream(m_strDataPath & "\" & m_strFileNames(m_intIndex), IO.FileMode.Open, IO.FileAccess.Read)
            Me.PictureBox1.Image = Image.FromStream(m_objFs)
            If Not objOldImage Is Nothing Then objOldImage.Dispose()
            If Not objOldFs Is Nothing Then objOldFs.Close()

            Me.PictureBox1.Refresh()

            m_intIndex += 1
        End If
    End Sub

    Public WriteOnly Property Interval() As Integer
        Set(ByVal Value As Integer)
            Me.Timer1.Interval = Value
        End Set
    End Property

    ''' <summary>
    ''' Set this before DataPath, because the file pattern is built when DataPath is set.
    ''' </summary>
    Public WriteOnly Property FileType() As String
        Set(ByVal Value As String)
            m_strType = Value
        End Set
    End Property

    Public WriteOnly Property DataPath() As String
        Set(ByVal Value As String)
            m_strDataPath = Value
            Dim intCount As Integer
            Dim strFile As String = ""
            intCount = 0
            m_strFileNames = Nothing
            ' Dir returns an empty string once no more files match, which ends the loop and leaves
            ' the list Nothing when none match.
            strFile = Dir(Value & "\*." & m_strType)
            Do While strFile <> ""
                ReDim Preserve m_strFileNames(intCount)
                m_strFileNames(intCount) = strFile
                strFile = Dir()

                intCount += 1
            Loop
            ' Dir gives the files in the folder's own order; the cube shows them by file name.
            If Not m_strFileNames Is Nothing Then Array.Sort(m_strFileNames)

        End Set
    End Property

End Class
