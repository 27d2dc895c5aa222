''' <summary>Tests of the picture and its overlay Linha: angles, extra lines, line colours, skin.</summary>
Public Class LineTests
    Inherits Ui

    ''' <summary>
    ''' The angle of the vector (x, y) from the x axis, in degrees and in the given number format,
    ''' for expectations that carry decimals.
    ''' </summary>
    Private Shared Function Degrees(ByVal y As Double, ByVal x As Double, ByVal format As String) As String
        Return (Math.Atan2(y, x) * 180 / Math.PI).ToString(format)
    End Function

    <Fact>
    Public Sub Every_left_click_measures_its_angle_the_later_ones_through_the_overlay()
        Start()
        ' With CB_Angulo at index 1, a mouse move over the picture is enough to show the overlay.
        ' The overlay is sized to the picture, so its points match the picture's pixels.
        Main.CB_Angulo.SelectedIndex = 1
        Raise(Main.Img_Principal, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 10, 10, 0))
        Assert.True(Overlay.Visible)
        Assert.Equal(Main.Img_Principal.Size, Overlay.ClientSize)

        ' The picture's centre is (135, 135), so (200, 50) lies 65 right and 85 up. atan2(65, 85)
        ' is about 37.4, shown as 37. Sine and cosine are taken of the shown 37, and the line's
        ' first end follows the click.
        Press(Main.Img_Principal, 200, 50)
        Assert.Equal("37", Main.Txt_angulo.Text)
        Assert.Equal("Ângulo: 37 - www.lanvatia.com", Main.Text)
        Assert.Equal(Math.Sin(37 * Math.PI / 180).ToString("N5"), Main.Seno.Text)
        Assert.Equal(Math.Cos(37 * Math.PI / 180).ToString("N5"), Main.Cosseno.Text)
        Assert.Equal(New Point(200, 50), New Point(Overlay.Linha_IMG.X1, Overlay.Linha_IMG.Y1))
        ' The overlay sits over the picture on screen, at the form's (14, 121).
        Assert.Equal(New Point(Main.Left + 14, Main.Top + 121), Overlay.Location)

        ' Clicks on the overlay measure too. (70, 200) lies 65 left and 65 down and gives 225;
        ' with 37, 135 and 315, these values fit an angle measured clockwise from straight up.
        Press(Overlay.ShapeContainer1, 70, 200)
        Assert.Equal("225", Main.Txt_angulo.Text)
        Assert.Equal(New Point(70, 200), New Point(Overlay.Linha_IMG.X1, Overlay.Linha_IMG.Y1))
    End Sub

    <Fact>
    Public Sub The_angle_follows_the_range_Inverter_and_the_decimals()
        Start()
        Press(Main.Img_Principal, 200, 50)
        Assert.Equal("37", Main.Txt_angulo.Text)
        ' Inverter measures from the other axis: 53 comes from atan2(85, 65), about 52.6, which is
        ' 90 minus 37.4.
        Main.Ck_Angle_Inv.Checked = True
        Press(Main.Img_Principal, 200, 50)
        Assert.Equal("53", Main.Txt_angulo.Text)
        ' ComboBox4 at index 2 shows two decimals, so the expectation is computed rather than
        ' written out.
        Main.ComboBox4.SelectedIndex = 2
        Press(Main.Img_Principal, 200, 50)
        Assert.Equal(Degrees(85, 65, "N2"), Main.Txt_angulo.Text)

        Main.ComboBox4.SelectedIndex = 0
        Main.Ck_Angle_Inv.Checked = False
        Main.CB_Angulo.SelectedIndex = 1
        ' (200, 200) lies 65 right and 65 down, giving 135; (70, 70) lies 65 left and 65 up,
        ' giving 315.
        Press(Main.Img_Principal, 200, 200)
        Assert.Equal("135", Main.Txt_angulo.Text)
        Press(Main.Img_Principal, 70, 70)
        Assert.Equal("315", Main.Txt_angulo.Text)
    End Sub

    <Fact>
    Public Sub Right_clicks_draw_two_extra_lines_a_fifth_and_Button11_clear_them()
        Start()
        ' The first right click starts Line1 at (20, 30). Until the second right click, its far
        ' end follows the pointer over the overlay, and 99 or 100 allows for rounding.
        Press(Main.Img_Principal, 20, 30, MouseButtons.Right)
        PointAt(100, 110)
        Raise(Overlay.ShapeContainer1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 100, 110, 0))
        Assert.True(Overlay.Line1.Visible)
        Assert.InRange(Overlay.Line1.X2, 99, 100)

        ' Four right clicks fill two lines, in the order start, end, start, end. A fifth hides
        ' both lines and P_1.
        Press(Overlay.ShapeContainer1, 100, 120, MouseButtons.Right)
        Press(Overlay.ShapeContainer1, 150, 40, MouseButtons.Right)
        Press(Overlay.ShapeContainer1, 250, 200, MouseButtons.Right)
        Assert.Equal({20, 30, 100, 120}, {Overlay.Line1.X1, Overlay.Line1.Y1, Overlay.Line1.X2, Overlay.Line1.Y2})
        Assert.Equal({150, 40, 250, 200}, {Overlay.Line2.X1, Overlay.Line2.Y1, Overlay.Line2.X2, Overlay.Line2.Y2})
        Assert.True(Overlay.Line2.Visible)

        Press(Overlay.ShapeContainer1, 10, 10, MouseButtons.Right)
        Assert.False(Overlay.Line1.Visible)
        Assert.False(Overlay.Line2.Visible)
        Assert.False(Main.P_1.Visible)

        ' After one more start, Button11 clears the extra lines and hides the main line. A plain
        ' click on the overlay shows the main line again.
        Press(Overlay.ShapeContainer1, 20, 30, MouseButtons.Right)
        Main.Button11.PerformClick()
        Assert.False(Main.P_1.Visible)
        Assert.False(Overlay.Linha_IMG.Visible)
        Raise(Overlay.ShapeContainer1, "OnClick")
        Assert.True(Overlay.Linha_IMG.Visible)
    End Sub

    <Fact>
    Public Sub The_line_colours_and_opacity_reach_the_overlay_which_fades_after_a_click()
        Start()
        ' Button1's colour goes to the main line and to cor_fundo1, and Button2's colour to both
        ' extra lines. ComboBox3 at index 8 gives opacity 0.8.
        Main.ColorDialog1.Color = Color.Lime
        Main.Button1.PerformClick()
        Main.ColorDialog1.Color = Color.Orange
        Main.Button2.PerformClick()
        Main.ComboBox3.SelectedIndex = 8

        Assert.Equal(Color.Lime.ToArgb(), MySettings.Default.cor_fundo1.ToArgb())
        Assert.Equal(Color.Orange.ToArgb(), Overlay.Line1.BorderColor.ToArgb())
        Assert.Equal(Color.Orange.ToArgb(), Overlay.Line2.BorderColor.ToArgb())
        Assert.Equal(0.8, Overlay.Opacity, 2)

        Press(Main.Img_Principal, 200, 50)
        ' From (135, 135) to (200, 50), x = 174 is 0.6 of the way, and y is 135 - 0.6 × 85 = 84.
        ' The nine pixels around that point are searched, so a line that rounds one pixel off
        ' still passes.
        Using drawn As New Bitmap(270, 270)
            Overlay.ShapeContainer1.DrawToBitmap(drawn, New Rectangle(0, 0, 270, 270))
            ' (174, 84) lies on the line from the centre (135, 135) to (200, 50).
            Assert.Contains(Color.Lime.ToArgb(), From dx In {-1, 0, 1} From dy In {-1, 0, 1} Select drawn.GetPixel(174 + dx, 84 + dy).ToArgb())
        End Using
        ' A click starts Fade_Out_Linha, and one tick lowers the opacity from 0.8 to between 0.7
        ' and 0.79.
        Assert.True(Main.Fade_Out_Linha.Enabled)
        Raise(Main.Fade_Out_Linha, "OnTick")
        Assert.InRange(Overlay.Opacity, 0.7, 0.79)
    End Sub

    <Fact>
    Public Sub Button9_paints_the_skin_and_saves_it()
        ' Button9's colour becomes the form's background and is saved as Cor_Fundo_SKIN.
        Start()
        Main.ColorDialog1.Color = Color.Navy
        Main.Button9.PerformClick()

        Assert.Equal(Color.Navy.ToArgb(), Main.BackColor.ToArgb())
        Assert.Equal(Color.Navy.ToArgb(), MySettings.Default.Cor_Fundo_SKIN.ToArgb())
    End Sub

End Class
