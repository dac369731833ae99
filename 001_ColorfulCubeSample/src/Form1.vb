''' <summary>
''' When the form loads, it configures three cube controls on it. It sets their colors and gives
''' each an Interval of 100. Activate is switched on for the two cubes that have it, only after
''' their other properties are in place.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '  バイナリー　キューブの設定（番地順）
        BinaryCube1.CubeColor(0) = Color.LightBlue
        BinaryCube1.CubeColor(1) = Color.Blue
        BinaryCube1.SquareColor = Color.DarkGray
        BinaryCube1.Interval = 100
        BinaryCube1.Activate = True

        '  カラフル　キューブの設定   （ランダム）
        ColorfulCube1.ColorCount = 15
        ' Indices 0 through 6 all hold White, so White fills seven of the palette slots set here,
        ' and Red appears twice, at 8 and 15.
        ColorfulCube1.CubeColor(0) = Color.White
        ColorfulCube1.CubeColor(1) = Color.White
        ColorfulCube1.CubeColor(2) = Color.White
        ColorfulCube1.CubeColor(3) = Color.White
        ColorfulCube1.CubeColor(4) = Color.White
        ColorfulCube1.CubeColor(5) = Color.White
        ColorfulCube1.CubeColor(6) = Color.White
        ColorfulCube1.CubeColor(7) = Color.Blue
        ColorfulCube1.CubeColor(8) = Color.Red
        ColorfulCube1.CubeColor(9) = Color.Yellow
        ColorfulCube1.CubeColor(10) = Color.LightBlue
        ColorfulCube1.CubeColor(11) = Color.LightPink
        ColorfulCube1.CubeColor(12) = Color.LightYellow
        ColorfulCube1.CubeColor(13) = Color.LightGreen
        ColorfulCube1.CubeColor(14) = Color.LightGray
        ColorfulCube1.CubeColor(15) = Color.Red
        ColorfulCube1.SquareColor = Color.DarkGray
        ColorfulCube1.Interval = 100
        ColorfulCube1.Activate = True

        ' くるくるキューブの設定
        CurucuruCube1.BackColor = Color.White
        ' Unlike the other two cubes, this one gets no Activate assignment here.
        CurucuruCube1.Interval = 100
        CurucuruCube1.FileType = "bmp"
        ' The path is relative, so .NET resolves it against the process's current working
        ' directory, which need not be the executable's folder.
        CurucuruCube1.DataPath = ".\curucuru"

    End Sub
End Class
