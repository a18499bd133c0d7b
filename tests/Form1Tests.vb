' Tests of the colour generator's window, through the real Form1 as the program opens it.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Raises a bar's Scroll as a user's drag to the given value does.
    Private Shared Sub Drag(bar As ScrollBar, value As Integer)
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).
            Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbTrack, bar.Value, value)})
    End Sub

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
        Assert.Equal({"0", "0", "0", "255", "255", "255", "360", "360"},
                     {form.Label1.Text, form.Label2.Text, form.Label3.Text, form.Label4.Text,
                      form.Label5.Text, form.Label6.Text, form.Label7.Text, form.Label8.Text})
        Assert.Equal(Color.FromArgb(128, 128, 128), form.PictureBox8.BackColor)
        Assert.Equal(Color.FromArgb(128, 128, 128), form.PictureBox9.BackColor)
        Assert.Equal(Color.Gray.ToArgb(), CType(form.PictureBox10.Image, Bitmap).GetPixel(75, 75).ToArgb())
    End Sub

    <Fact>
    Public Sub RGBBarsShowTheColourAndItsMeasures()
        Drag(form.VScrollBar1, 0)
        Drag(form.VScrollBar2, 127)
        Assert.Equal("255 128 0", Colour())
        Assert.Equal("0 127 255 30 30", Texts(form.Label4, form.Label5, form.Label6, form.Label7, form.Label8))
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
End Class
