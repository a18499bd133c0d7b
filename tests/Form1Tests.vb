' Tests of the colour generator's window, through the real Form1 as the program opens it.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test starts on its own
    ''' newly made window.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Show raises the form's Load, so each test sees the window in its opening state before
        ' reading anything.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Raises a bar's Scroll as a user's drag to the given value does.
    Private Shared Sub Drag(bar As ScrollBar, value As Integer)
        ' OnScroll is protected, so it is reached by reflection. The arguments carry the bar's
        ' present Value as the old value and the target as the new one, as a thumb drag would.
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbTrack, bar.Value, value)})
    End Sub

    ' Moves a track bar and raises its Scroll, as a user's drag does.
    Private Shared Sub Slide(track As TrackBar, value As Integer)
        ' TrackBar's Scroll carries plain EventArgs with no position, so Value is set first and a
        ' handler can only read the new position from the bar.
        track.Value = value
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(track, {EventArgs.Empty})
    End Sub

    ' Chooses a mode, puts its second bar (a bar's top is 100) and H1 in place, then drags its
    ' first bar as a user does.
    Private Function Make(mode As RadioButton, first As VScrollBar, firstValue As Integer,
                          second As VScrollBar, secondValue As Integer, hue As Integer) As String
        ' Setting Value on the second bar or the track bar raises no Scroll, so they only put
        ' inputs in place. The final Drag is the only user-like move.
        mode.Checked = True
        ' These bars are inverted like the colour bars, so a measure of 40 is Value 60.
        second.Value = 100 - secondValue
        form.TrackBar1.Value = hue
        Drag(first, 100 - firstValue)
        Return Colour()
    End Function

    Private Shared Function Texts(ParamArray labels() As Label) As String
        Return String.Join(" ", Array.ConvertAll(labels, Function(shown) shown.Text))
    End Function

    Private Function Colour() As String
        Return Texts(form.Label1, form.Label2, form.Label3)
    End Function

    <Fact>
    Public Sub WindowOpensOnBlack()
        Assert.Equal("カラージェネレーター", form.Text)
        Assert.Contains("SLX", form.TextBox1.Text)
        ' With all three colour bars at 255 the colour is black, so C, M and Y read 255. Both hues
        ' are the 360 that equal channels give, which sends each swatch to mid grey.
        Assert.Equal({"0", "0", "0", "255", "255", "255", "360", "360"},
                     {form.Label1.Text, form.Label2.Text, form.Label3.Text, form.Label4.Text,
                      form.Label5.Text, form.Label6.Text, form.Label7.Text, form.Label8.Text})
        Assert.Equal(Color.FromArgb(128, 128, 128), form.PictureBox8.BackColor)
        Assert.Equal(Color.FromArgb(128, 128, 128), form.PictureBox9.BackColor)
        ' GetPixel returns an unnamed colour while Color.Gray is a named one, and Color equality
        ' also compares that, so only the ARGB values are compared.
        Assert.Equal(Color.Gray.ToArgb(), CType(form.PictureBox10.Image, Bitmap).GetPixel(75, 75).ToArgb())
    End Sub

    <Fact>
    Public Sub RGBBarsShowTheColourAndItsMeasures()
        ' Bar values 0, 127 and the starting 255 give R=255, G=128, B=0. H1 is 60*128/255 = 30.1,
        ' stored as 30, and H2 is atan2(221.7, 382), also 30.
        Drag(form.VScrollBar1, 0)
        Drag(form.VScrollBar2, 127)
        Assert.Equal("255 128 0", Colour())
        Assert.Equal("0 127 255 30 30", Texts(form.Label4, form.Label5, form.Label6, form.Label7, form.Label8))
        ' Lw is 100*(76.5+75.5)/255 = 59.6, stored as 60. S is 100*sqrt(97538/2)/255 = 86.6,
        ' stored as 87. Lg and Lh are 0 because B is 0.
        Assert.Equal("100 100 50 100 0 100 50 100 50 100 60 0 0 87 100",
                     Texts(form.Label11, form.Label12, form.Label13, form.Label14, form.Label15,
                           form.Label16, form.Label17, form.Label18, form.Label19, form.Label20,
                           form.Label21, form.Label22, form.Label23, form.Label24, form.Label25))
        Assert.Equal(Color.FromArgb(255, 128, 0), form.PictureBox8.BackColor)
        Assert.Equal(127, form.VScrollBar2.Value)
    End Sub

    <Fact>
    Public Sub LinkedBarsMoveTogether()
        form.RadioButton11.Checked = True
        Drag(form.VScrollBar2, 200)
        Drag(form.VScrollBar3, 100)
        ' Under RadioButton11 the first bar follows the second, so R matches G at 55 while B is
        ' 255 - 100 = 155.
        Assert.Equal("55 55 155", Colour())
        form.RadioButton14.Checked = True
        Drag(form.VScrollBar3, 0)
        Assert.Equal("255 255 255", Colour())
    End Sub

    <Fact>
    Public Sub ButtonsSetTheChannelsTheyName()
        form.Button2.PerformClick()
        form.Button7.PerformClick()
        Assert.Equal("128 0 128", Colour())
        form.Button12.PerformClick()
        Assert.Equal("128 0 255", Colour())
    End Sub

    <Fact>
    Public Sub CheckBoxPutsTheInksOnWhite()
        form.Button5.PerformClick()
        form.CheckBox1.Checked = True
        ' Checked, the swatch is (R, 255, 255); unchecked, it is (0, C, C). R=128 makes C = 127.
        Assert.Equal(Color.FromArgb(128, 255, 255), form.PictureBox5.BackColor)
        form.CheckBox1.Checked = False
        Assert.Equal(Color.FromArgb(0, 127, 127), form.PictureBox5.BackColor)
    End Sub

    <Fact>
    Public Sub RGBSettingsDoNothingInOtherModes()
        form.RadioButton2.Checked = True
        form.Button3.PerformClick()
        Assert.Equal("0 0 0", Colour())
    End Sub

    <Fact>
    Public Sub HSVMaxMakesTheColourFromItsBarsAndH1()
        Assert.Equal("255 128 0", Make(form.RadioButton2, form.VScrollBar4, 100, form.VScrollBar5, 100, 30))
        ' H1=200 lies in 180 To 240, so B=255, R=0 and G = (240-200)/60*255 = 170.
        Slide(form.TrackBar1, 200)
        Assert.Equal("0 170 255", Colour())
    End Sub

    <Fact>
    Public Sub HSVMedMakesTheColour()
        ' low = 255*(3000-1200)/6000 = 76.5, stored as 76. s2 = 76 + 102 = 178, and G is v =
        ' 127.5, stored as 128.
        Assert.Equal("178 128 76", Make(form.RadioButton3, form.VScrollBar6, 50, form.VScrollBar7, 40, 30))
    End Sub

    <Fact>
    Public Sub HSLMakesTheColour()
        ' L above 50 gives s1=255 and p=127.5, stored as 128. G = 0.5*127 + 128 = 191.5, stored as
        ' 192.
        Assert.Equal("255 192 128", Make(form.RadioButton5, form.VScrollBar10, 75, form.VScrollBar11, 100, 30))
    End Sub

    <Fact>
    Public Sub HSVMinKeepsTheHueOfTheBar()
        Assert.Equal("153 102 51", Make(form.RadioButton4, form.VScrollBar8, 20, form.VScrollBar9, 50, 30))
        ' Read back, 153, 102, 51 gives H1 = 60*51/102 = 30.
        Assert.Equal("30", form.Label7.Text)
        Drag(form.VScrollBar9, 50)
        Assert.Equal("153 102 51", Colour())
    End Sub

    <Fact>
    Public Sub ChosenModesLinesAreRed()
        Assert.Equal(Color.Red, form.Label71.ForeColor)
        Assert.NotEqual(Color.Red, form.Label80.ForeColor)
        form.RadioButton7.Checked = True
        Assert.Equal(Color.Red, form.Label77.ForeColor)
        Assert.Equal(Color.Red, form.Label80.ForeColor)
        Assert.Equal(form.Label72.ForeColor, form.Label71.ForeColor)
    End Sub

    <Fact>
    Public Sub ReferenceBarsShowTheColourAgain()
        form.Button5.PerformClick()
        Slide(form.TrackBar1, 200)
        ' Red at 128 has H1 0, and RGB writes H1 back into TrackBar1, so the slide to 200 does not
        ' hold.
        Assert.Equal(0, form.TrackBar1.Value)
        form.RadioButton2.Checked = True
        Drag(form.VScrollBar1, 0)
        Drag(form.VScrollBar14, 0)
        Slide(form.TrackBar2, 100)
        Assert.Equal("128 0 0", Colour())
        ' Lw for 128, 0, 0 is 100*38.4/255 = 15.1, stored as 15, so bar 14 reads 100 - 15 = 85.
        Assert.Equal({127, 85, 0}, {form.VScrollBar1.Value, form.VScrollBar14.Value, form.TrackBar2.Value})
    End Sub

    <Fact>
    Public Sub HuesUpTo359HaveAHueSwatch()
        form.Button6.PerformClick()
        Drag(form.VScrollBar3, 170)
        ' B = 255 - 170 = 85 with R=255 gives H1 = -20 + 360 = 340. That lies in 300 To 359, so
        ' tmp is 170. H2 is 341, which also stays off grey.
        Assert.Equal("340", form.Label7.Text)
        Assert.Equal(Color.FromArgb(255, 0, 85), form.PictureBox8.BackColor)
        Assert.NotEqual(Color.FromArgb(128, 128, 128), form.PictureBox9.BackColor)
    End Sub

    <Fact>
    Public Sub HSIMakesTheColourThatReadsBack()
        ' m=102, low=51 and f=0.5, so the largest is (306 - 76.5)/1.5 = 153 and the middle is 102.
        Assert.Equal("153 102 51", Make(form.RadioButton6, form.VScrollBar12, 40, form.VScrollBar13, 50, 30))
        Assert.Equal("40 50 30", Texts(form.Label19, form.Label20, form.Label7))
    End Sub

    <Fact>
    Public Sub HSdVMaxMakesTheColourThatReadsBack()
        ' The largest is 255*80/100 = 204 and the smallest 255*40/100 = 102, with the middle
        ' halfway at 153.
        Assert.Equal("204 153 102", Make(form.RadioButton7, form.VScrollBar4, 80, form.VScrollBar7, 40, 30))
        Assert.Equal("80 40 30", Texts(form.Label11, form.Label14, form.Label7))
    End Sub

    <Fact>
    Public Sub HSdVMinMakesTheColourThatReadsBack()
        Assert.Equal("153 102 51", Make(form.RadioButton8, form.VScrollBar8, 20, form.VScrollBar7, 40, 30))
        Assert.Equal("20 40 30", Texts(form.Label15, form.Label14, form.Label7))
    End Sub

    <Fact>
    Public Sub HSdLMakesTheColourThatReadsBack()
        Assert.Equal("204 153 102", Make(form.RadioButton9, form.VScrollBar10, 60, form.VScrollBar7, 40, 30))
        Assert.Equal("60 40 30", Texts(form.Label17, form.Label14, form.Label7))
    End Sub

    <Fact>
    Public Sub ValuesWithNoColourGiveMidGrey()
        ' Vx=20 below Sd=40 puts the smallest at 255*(-20)/100 = -51, so place shows mid grey.
        Assert.Equal("128 128 128", Make(form.RadioButton7, form.VScrollBar4, 20, form.VScrollBar7, 40, 30))
    End Sub

    <Fact>
    Public Sub ColourNamesOfRedIncludeItsWebName()
        form.Button6.PerformClick()
        form.Button13.PerformClick()
        Assert.Equal({"#FF0000", "255", "255", "ffff0000", "Red", "Color [A=255, R=255, G=0, B=0]", "ff0000"},
                     {form.Label93.Text, form.Label94.Text, form.Label95.Text, form.Label96.Text,
                      form.Label97.Text, form.Label98.Text, form.Label99.Text})
    End Sub

    <Fact>
    Public Sub ColourWithNoWebNameLeavesItBlank()
        form.Button6.PerformClick()
        form.Button8.PerformClick()
        form.Button13.PerformClick()
        Assert.Equal({"#FF8000", "", "ff8000"}, {form.Label93.Text, form.Label97.Text, form.Label99.Text})
    End Sub
End Class
