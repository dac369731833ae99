''' <summary>
''' Drives the cubes' timers by raising Tick as a running timer does, so each test knows the count.
''' </summary>
Public Class CubeTests

    ''' <summary>
    ''' Calls the timer's non-public OnTick through reflection, which raises Tick to its handlers
    ''' whether or not the timer is enabled, so a test steps the count one tick at a time without
    ''' waiting. The method is looked up once, before the loop.
    ''' </summary>
    Private Shared Sub Tick(ByVal objTimer As Timer, Optional ByVal intTimes As Integer = 1)
        Dim objOnTick As MethodInfo = GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance)
        For intTick As Integer = 1 To intTimes
            objOnTick.Invoke(objTimer, New Object() {EventArgs.Empty})
        Next
    End Sub

    ''' <summary>
    ''' Reads the squares in the same order the cube numbers them, so element 0 is UctCube1, the
    ''' highest bit on a BinaryCube.
    ''' </summary>
    Private Shared Function SquareColors(ByVal objCube As Control) As Color()
        Return Enumerable.Range(1, 16).Select(Function(i) objCube.Controls("UctCube" & i).BackColor).ToArray()
    End Function

    <Fact>
    Public Sub BinaryCube_on_Form1_counts_in_binary_until_Activate_is_False()
        Using objForm As New ColorfulCubeSample.Form1
            objForm.Show()
            Dim objCube As BinaryCube = CType(objForm.Controls("BinaryCube1"), BinaryCube)
            ' Six ticks from a count of 0 leave the count at 6.
            Tick(objCube.Timer1, 6)
            ' 6 is 110: UctCube14 and UctCube15 hold the 1s, UctCube16 is the lowest bit.
            Dim clrSix As Color() = Enumerable.Range(1, 16).Select(Function(i) If(i = 14 OrElse i = 15, Color.Blue, Color.LightBlue)).ToArray()
            Assert.Equal(clrSix, SquareColors(objCube))
            Assert.Equal(Color.DarkGray, objCube.BackColor)

            ' The message loop is pumped for half a second after stopping, so a real Tick from a
            ' timer that was still running would be handled and change the squares. Colours that
            ' still match six show the timer stopped.
            objCube.Activate = False
            Dim dtmEnd As DateTime = DateTime.Now.AddMilliseconds(500)
            Do While DateTime.Now < dtmEnd
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            Assert.Equal(clrSix, SquareColors(objCube))
        End Using
    End Sub

    <Fact>
    Public Sub ColorfulCube_on_Form1_paints_from_Form1s_colours()
        Using objForm As New ColorfulCubeSample.Form1
            objForm.Show()
            Dim objCube As ColorfulCube = CType(objForm.Controls("ColorfulCube1"), ColorfulCube)
            ' One tick paints all 16 squares, and each must be one of the nine colours below.
            Tick(objCube.Timer1)
            Dim clrForm1 As Color() = {Color.White, Color.Blue, Color.Red, Color.Yellow, Color.LightBlue, Color.LightPink, Color.LightYellow, Color.LightGreen, Color.LightGray}
            Assert.All(SquareColors(objCube), Sub(clr) Assert.Contains(clr, clrForm1))
            Assert.Equal(Color.DarkGray, objCube.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub ColorfulCube_setCountUp_with_the_timer_off_paints_from_the_first_ColorCount_colours()
        Using objCube As New ColorfulCube
            ' Three colours are set but ColorCount is 2, so Lime at index 2 must never be painted.
            ' gsub_setCountUp is called directly, with no timer running.
            objCube.ColorCount = 2
            objCube(0) = Color.Red
            objCube(1) = Color.Blue
            objCube(2) = Color.Lime
            objCube.gsub_setCountUp()
            Assert.All(SquareColors(objCube), Sub(clr) Assert.Contains(clr, {Color.Red, Color.Blue}))
        End Using
    End Sub

    <Fact>
    Public Sub ColorfulCube_cuts_ColorCount_at_16_and_starts_with_16_distinct_colours()
        Using objCube As New ColorfulCube
            ' Twenty is more than the 16 colours there are. Exactly 16 distinct colours over 30
            ' rounds means no index past 15 was used and the starting colours all differ.
            objCube.ColorCount = 20
            Dim clrSeen As New HashSet(Of Color)
            For intTick As Integer = 1 To 30
                objCube.gsub_setCountUp()
                clrSeen.UnionWith(SquareColors(objCube))
            Next
            Assert.Equal(16, clrSeen.Count)
        End Using
    End Sub

    <Fact>
    Public Sub CurucuruCube_shows_its_type_of_image_in_file_name_order_then_starts_again()
        ' A random folder under the temp path keeps the images apart from other files. The Finally
        ' block deletes it and its contents even when an assertion fails.
        Dim strPath As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(strPath)
        Try
            ' Written out of name order, with a png beside them that a bmp cube leaves out.
            For Each objFile In {New With {.Name = "c.bmp", .Color = Color.Blue}, New With {.Name = "e.bmp", .Color = Color.Yellow},
                                 New With {.Name = "a.bmp", .Color = Color.Red}, New With {.Name = "d.bmp", .Color = Color.Cyan},
                                 New With {.Name = "b.bmp", .Color = Color.Lime}, New With {.Name = "a.png", .Color = Color.Black}}
                ' Each 4 by 4 image is filled with a single colour, so pixel (0, 0) shows which
                ' file the cube loaded.
                Using objBitmap As New Bitmap(4, 4)
                    Graphics.FromImage(objBitmap).Clear(objFile.Color)
                    objBitmap.Save(Path.Combine(strPath, objFile.Name), If(objFile.Name.EndsWith("png"), ImageFormat.Png, ImageFormat.Bmp))
                End Using
            Next

            Using objCube As New CurucuruCube
                objCube.FileType = "bmp"
                objCube.DataPath = strPath
                Dim objShown As Image = Nothing
                ' Name order is a, b, c, d, e. The sixth tick expects Red again, because after the
                ' last file it starts over at a.bmp.
                For Each clr As Color In {Color.Red, Color.Lime, Color.Blue, Color.Cyan, Color.Yellow, Color.Red}
                    Tick(objCube.Timer1)
                    ' The colours are compared as ARGB values. A pixel read back from a bitmap
                    ' carries no colour name, so comparing the Color values themselves would fail
                    ' even when the colours match.
                    Assert.Equal(clr.ToArgb(), CType(objCube.PictureBox1.Image, Bitmap).GetPixel(0, 0).ToArgb())
                    ' The image that was shown before is disposed once the next one takes its place.
                    If Not objShown Is Nothing Then Assert.Throws(Of ArgumentException)(Function() objShown.Width)
                    objShown = objCube.PictureBox1.Image
                Next
            End Using

            ' The folder holds no gif files, so a tick leaves the picture box empty.
            Using objCube As New CurucuruCube
                objCube.FileType = "gif"
                objCube.DataPath = strPath
                Tick(objCube.Timer1)
                Assert.Null(objCube.PictureBox1.Image)
            End Using
        Finally
            Directory.Delete(strPath, True)
        End Try
    End Sub

    <Theory>
    <InlineData(GetType(ColorfulCube))>
    <InlineData(GetType(CurucuruCube))>
    Public Sub ToolboxBitmap_is_the_16_by_16_bitmap_in_the_library(ByVal typCube As Type)
        ' GetImage loads the image that the cube type's ToolboxBitmap attribute points to.
        Dim objAttribute As ToolboxBitmapAttribute = CType(Attribute.GetCustomAttribute(typCube, GetType(ToolboxBitmapAttribute)), ToolboxBitmapAttribute)
        Dim objImage As Bitmap = CType(objAttribute.GetImage(typCube), Bitmap)
        ' The resource name is built from the type name, such as
        ' ZenvaVex.UserControl.ColorfulCube.bmp. The test compares it with the attribute's image
        ' by size and by the corner pixel.
        Using objResource As New Bitmap(typCube.Assembly.GetManifestResourceStream("ZenvaVex.UserControl." & typCube.Name & ".bmp"))
            Assert.Equal(New Size(16, 16), objResource.Size)
            Assert.Equal(objResource.Size, objImage.Size)
            Assert.Equal(objResource.GetPixel(0, 0).ToArgb(), objImage.GetPixel(0, 0).ToArgb())
        End Using
    End Sub

End Class
