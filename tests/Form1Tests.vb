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
End Class
