' Lets the user build a colour with vertical bars and track bars, and shows facts about that
' colour. Each drag runs make. make reads the bars of every mode into fields, each inverted so
' that a bar's top gives 100, along with H1. It then calls the method of the mode whose radio
' button is checked and ends with RGB. The RGB bars hold 255 minus each channel. Radio buttons
' also choose which RGB bars move together, and fixed-value buttons set channels directly in RGB
' mode. Button13 turns the current R, G and B into names and codes, and ring draws a hue wheel
' with a pointer at H1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets a Handles clause name one of these controls, as Buttons_Click does
    ''' for Button1 to Button12.
    ''' </summary>
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label100 As System.Windows.Forms.Label

    ''' <summary>
    ''' Calls RGB once before any drag, the same step that every handler below ends with.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RGB()
    End Sub

    ' A drag of a bar: the bar takes the new value and the colour is made again. The value that
    ' the bar then holds is handed back, so that the drag leaves it there.
    Private Sub Bar_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar1.Scroll, VScrollBar2.Scroll, VScrollBar3.Scroll, VScrollBar4.Scroll, VScrollBar5.Scroll, VScrollBar6.Scroll, VScrollBar7.Scroll, VScrollBar8.Scroll, VScrollBar9.Scroll, VScrollBar10.Scroll, VScrollBar11.Scroll, VScrollBar12.Scroll, VScrollBar13.Scroll, VScrollBar14.Scroll, VScrollBar15.Scroll, VScrollBar16.Scroll, VScrollBar17.Scroll, VScrollBar18.Scroll
        ' Setting Value first lets make read the dragged position, because the scroll bar itself
        ' only takes e.NewValue after this handler returns.
        sender.Value = e.NewValue
        make(sender)
        e.NewValue = sender.Value
    End Sub

    Private Sub TrackBar_Scroll(sender As Object, e As EventArgs) Handles TrackBar1.Scroll, TrackBar2.Scroll
        ' TrackBar2 matches no branch in make, so dragging it always takes the else path.
        make(sender)
    End Sub

    ' Makes the colour through the chosen mode's method when one of its bars (a bar's top is 100)
    ' or, outside RGB, the H1 bar is dragged. Every other bar is for reference: it only shows the
    ' current colour's value again.
    Private Sub make(bar As Object)
        ' Each reading is 100 minus Value, so a bar at Value 30 gives 70. All ten are read on
        ' every call, whatever the mode.
        Vx = 100 - VScrollBar4.Value
        Sx = 100 - VScrollBar5.Value
        Vd = 100 - VScrollBar6.Value
        Sd = 100 - VScrollBar7.Value
        Vn = 100 - VScrollBar8.Value
        Sn = 100 - VScrollBar9.Value
        L = 100 - VScrollBar10.Value
        SL = 100 - VScrollBar11.Value
        I = 100 - VScrollBar12.Value
        SI = 100 - VScrollBar13.Value
        H1 = TrackBar1.Value
        ' The first branch runs whose mode is checked and whose bar list holds the sender. And and
        ' Or evaluate every operand here, which only compares references.
        If RadioButton1.Checked And (bar Is VScrollBar1 Or bar Is VScrollBar2 Or bar Is VScrollBar3) Then
            ' link takes a VScrollBar, so bar converts from Object at this call; this branch is
            ' reached only when bar is VScrollBar1, 2 or 3.
            link(bar)
        ElseIf RadioButton2.Checked And (bar Is VScrollBar4 Or bar Is VScrollBar5 Or bar Is TrackBar1) Then
            HSVx()
        ElseIf RadioButton3.Checked And (bar Is VScrollBar6 Or bar Is VScrollBar7 Or bar Is TrackBar1) Then
            HSVd()
        ElseIf RadioButton4.Checked And (bar Is VScrollBar8 Or bar Is VScrollBar9 Or bar Is TrackBar1) Then
            HSVn()
        ElseIf RadioButton5.Checked And (bar Is VScrollBar10 Or bar Is VScrollBar11 Or bar Is TrackBar1) Then
            HSL()
        ElseIf RadioButton6.Checked And (bar Is VScrollBar12 Or bar Is VScrollBar13 Or bar Is TrackBar1) Then
            HSI()
        ElseIf RadioButton7.Checked And (bar Is VScrollBar4 Or bar Is VScrollBar7 Or bar Is TrackBar1) Then
            HSdVx()
        ElseIf RadioButton8.Checked And (bar Is VScrollBar8 Or bar Is VScrollBar7 Or bar Is TrackBar1) Then
            HSdVn()
        ElseIf RadioButton9.Checked And (bar Is VScrollBar10 Or bar Is VScrollBar7 Or bar Is TrackBar1) Then
            HSdL()
        Else
            ' Puts the RGB bars back at 255 minus the current R, G and B; for R = 200, VScrollBar1
            ' goes to 55. A drag on a bar outside the checked mode, a TrackBar1 drag in RGB mode,
            ' or any TrackBar2 drag ends here.
            VScrollBar1.Value = 255 - R
            VScrollBar2.Value = 255 - G
            VScrollBar3.Value = 255 - B
        End If
        RGB()
    End Sub

    ' The lines over the chosen mode's bars turn red (Label81); Label80, over the H1 bar, is red in
    ' every mode but RGB. The other lines keep their designed colour.
    Private Sub Mode_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged, RadioButton5.CheckedChanged, RadioButton6.CheckedChanged, RadioButton7.CheckedChanged, RadioButton8.CheckedChanged, RadioButton9.CheckedChanged
        ' The two arrays pair by index, so RadioButton1 lights Label71 and RadioButton9 lights
        ' Label79; a new mode needs an entry in both. Color.Empty makes a label take its parent's
        ' ForeColor. A switch raises this handler for both the button leaving and the one
        ' entering, and both runs give the same colours because every state is read afresh.
        Dim modes() As RadioButton = {RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, RadioButton8, RadioButton9}
        Dim lines() As Label = {Label71, Label72, Label73, Label74, Label75, Label76, Label77, Label78, Label79}
        For k As Integer = 0 To 8
            lines(k).ForeColor = If(modes(k).Checked, Color.Red, Color.Empty)
        Next
        Label80.ForeColor = If(RadioButton1.Checked, Color.Empty, Color.Red)
    End Sub

    ' Moves the other bars of the linked set (スクロールバーの連動の設定) to the dragged bar's value.
    Private Sub link(bar As VScrollBar)
        ' Starts empty, so when none of the four link options is checked IndexOf returns -1 and
        ' nothing moves. With RadioButton11 checked, dragging VScrollBar3 to 40 moves no other
        ' bar, while dragging VScrollBar1 to 40 sets VScrollBar2 to 40 too.
        Dim linked() As VScrollBar = {}
        If RadioButton14.Checked Then linked = {VScrollBar1, VScrollBar2, VScrollBar3}
        If RadioButton11.Checked Then linked = {VScrollBar1, VScrollBar2}
        If RadioButton12.Checked Then linked = {VScrollBar2, VScrollBar3}
        If RadioButton13.Checked Then linked = {VScrollBar1, VScrollBar3}
        If Array.IndexOf(linked, bar) >= 0 Then
            ' The dragged bar is in its own set and receives its own value, which changes nothing.
            ' Setting Value in code raises no Scroll event, so the moved bars do not run make
            ' themselves.
            For Each other As VScrollBar In linked
                other.Value = bar.Value
            Next
        End If
    End Sub

    ' Each button sets the channels that its caption names (All, R, G or B) to the value after ＝.
    Private Sub Buttons_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click
        ' The buttons act only in RGB mode; in any other mode a click does nothing.
        If RadioButton1.Checked = False Then Exit Sub
        ' The caption must read name＝number, with the full-width equals sign and a number from 0
        ' to 255, because the text after the sign is converted implicitly. For "R＝128",
        ' VScrollBar1 becomes 127. The link option is not applied, so only the named bars move.
        Dim caption() As String = sender.Text.Split("＝"c)
        If caption(0) = "All" Or caption(0) = "R" Then VScrollBar1.Value = 255 - caption(1)
        If caption(0) = "All" Or caption(0) = "G" Then VScrollBar2.Value = 255 - caption(1)
        If caption(0) = "All" Or caption(0) = "B" Then VScrollBar3.Value = 255 - caption(1)
        ' Called directly because setting Value in code does not raise Scroll, so make never runs
        ' for a button click.
        RGB()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        RGB()
    End Sub

    ' 色名を取得: shows the current colour's name of each kind in place of its caption. The web name
    ' is that of a known colour, not a system colour, with the same value, and blank when none has.
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' FromArgb throws unless R, G and B are each 0 to 255. It gives alpha 255 and an unnamed
        ' colour, which decides every text below.
        Dim colour As Color = Color.FromArgb(R, G, B)
        ' Because the colour is unnamed, ToHtml gives the #RRGGBB form, for example #FF8000 for
        ' (255,128,0).
        Label93.Text = ColorTranslator.ToHtml(colour)
        ' ToOle and ToWin32 put red in the low byte, so (255,128,0) gives 33023 (0x0080FF); the
        ' integer becomes text on assignment.
        Label94.Text = ColorTranslator.ToOle(colour)
        Label95.Text = ColorTranslator.ToWin32(colour)
        ' For an unnamed colour, Name is the eight-digit lower-case ARGB hex, for example
        ' ffff8000.
        Label96.Text = colour.Name
        Label97.Text = ""
        ' Walks KnownColor in enum order and stops at the first match, so of two names with one
        ' value the earlier wins: (0,255,255) shows Aqua, not Cyan. Transparent has alpha 0 and
        ' never matches an alpha-255 colour.
        For Each known As KnownColor In [Enum].GetValues(GetType(KnownColor))
            Dim named As Color = Color.FromKnownColor(known)
            If Not named.IsSystemColor And named.ToArgb() = colour.ToArgb() Then
                Label97.Text = named.Name
                Exit For
            End If
        Next
        Label98.Text = colour.ToString()
        ' Removing the first two characters drops the ff alpha and leaves RRGGBB, for example
        ' ff8000.
        Label99.Text = colour.Name.Substring(2)
    End Sub

    ''' <summary>
    ''' Draws a 150-pixel hue ring into a new bitmap, with a pointer from the centre at H1 degrees,
    ''' and puts it in PictureBox10 in place of the old image.
    ''' </summary>
    Public Sub ring()

        Dim centreX, centreY As Integer
        Dim gr As Graphics
        Dim diameter As Integer
        Dim p As Pen
        Dim vecX As Integer
        Dim vecY As Integer

        centreX = 75
        centreY = 75

        ' A 146-pixel circle at offset 2, drawn with a 4-pixel pen, keeps the ring's outer edge
        ' inside the 150-pixel bitmap.
        diameter = 146
        Dim bm As Bitmap
        bm = New Bitmap(150, 150)
        gr = Graphics.FromImage(bm)

        ' DrawArc angles run clockwise on screen, while the pointer turns counter-clockwise
        ' because it subtracts vecY, so the colours are laid out in reverse to make the two agree.
        ' For H1 = 60 the pointer aims up and right, at screen angle 300, inside the yellow arc
        ' from 270 to 330. Red is split into two 30-degree arcs so that it is centred on 0.
        gr.DrawArc(New Pen(Color.Red, 4), 2, 2, diameter, diameter, 0, 30)
        gr.DrawArc(New Pen(Color.Magenta, 4), 2, 2, diameter, diameter, 30, 60)
        gr.DrawArc(New Pen(Color.Blue, 4), 2, 2, diameter, diameter, 90, 60)
        gr.DrawArc(New Pen(Color.Cyan, 4), 2, 2, diameter, diameter, 150, 60)
        gr.DrawArc(New Pen(Color.Green, 4), 2, 2, diameter, diameter, 210, 60)
        gr.DrawArc(New Pen(Color.Yellow, 4), 2, 2, diameter, diameter, 270, 60)
        gr.DrawArc(New Pen(Color.Red, 4), 2, 2, diameter, diameter, 330, 30)

        p = New Pen(Color.Gray, 2)
        p.DashStyle = Drawing2D.DashStyle.Dash

        ' The dashed grey line runs from the right edge at (150,75) to the centre and marks 0
        ' degrees.
        gr.DrawLine(p, centreX + centreX, centreY, centreX, centreY)
        ' At exactly 360 a 20-pixel grey disc at the centre replaces the pointer, although cos and
        ' sin of 360 would aim it at 0.
        If H1 = 360 Then
            gr.FillEllipse(Brushes.Gray, centreX - 10, centreY - 10, 20, 20)

        Else
            ' CInt rounds halves to the nearest even number. For H1 = 60, vecX = CInt(37.5) = 38
            ' and vecY = CInt(64.95) = 65.
            vecX = CInt(75 * Math.Cos((Math.PI * H1) / 180))
            vecY = CInt(75 * Math.Sin((Math.PI * H1) / 180))
            ' The pointer's length of 75 reaches the bitmap's edge. y is subtracted because bitmap
            ' y grows downwards.
            gr.DrawLine(New Pen(Color.Black, 4), centreX + vecX, centreY - vecY, centreX, centreY)

        End If

        p.Dispose()
        gr.Dispose()
        ' Disposes the previous bitmap before the new one takes its place; ?. skips this while the
        ' box has no image.
        PictureBox10.Image?.Dispose()
        PictureBox10.Image = bm
    End Sub
End Class
