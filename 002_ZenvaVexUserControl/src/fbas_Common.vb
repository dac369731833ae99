''' <summary>
''' The colours that ColorfulCube draws from, CubeColor 0 to 15.
''' </summary>
Friend Module fbas_Common

    Friend f_clrColorful(15) As System.Drawing.Color

    ''' <summary>
    ''' Fills all 16 entries with distinct colours, so that a ColorfulCube whose CubeColor is never
    ''' set still shows colours.
    ''' </summary>
    Friend Sub fsub_setDefaultColor()
        f_clrColorful = New System.Drawing.Color() { _
            Color.Red, Color.Orange, Color.Yellow, Color.YellowGreen, _
            Color.Lime, Color.Green, Color.Cyan, Color.DeepSkyBlue, _
            Color.Blue, Color.Navy, Color.Purple, Color.Magenta, _
            Color.Pink, Color.Brown, Color.Gray, Color.Black}
    End Sub

End Module
