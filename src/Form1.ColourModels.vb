' Holds one colour as three 0–255 channels and converts it to and from several hue, saturation and
' value or lightness models shown on the form. RGB reads the three inverted scrollbars and runs
' every to... routine to fill the shared hue and percentage fields. It then pushes those fields to
' labels, to scrollbars 4–18 as 100 minus each value, and to two trackbars. The rebuild routines
' (HSVx, HSVd, HSVn, HSL, HSI and the HSd... ones) compute R, G and B from H1 and two stored
' fields, then write them back to scrollbars 1–3 as 255 minus each channel. Every field is an
' Integer, so each Double result is rounded when stored, with halves going to the even neighbour
' (127.5 becomes 128).
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The current colour as 0–255 channels; every to... routine reads these and every rebuild
    ''' routine overwrites them.
    ''' </summary>
    Dim R As Integer
    Dim G As Integer
    Dim B As Integer

    ''' <summary>
    ''' Raw values of scrollbars 1–3, so each is 255 minus its channel: no ink means a full channel.
    ''' </summary>
    Dim C As Integer
    Dim M As Integer
    Dim Y As Integer

    ''' <summary>
    ''' Hues in degrees: 0–359 for a coloured value, with 360 stored for any grey. Only H1 feeds the
    ''' rebuild routines.
    ''' </summary>
    Dim H1 As Integer
    Dim H2 As Integer

    ''' <summary>
    ''' The percentage fields run 0–100, and each pair is filled by the matching to... routine.
    ''' </summary>
    Dim Vx As Integer
    Dim Sx As Integer
    Dim Vd As Integer
    Dim Sd As Integer
    Dim Vn As Integer
    Dim Sn As Integer
    Dim L As Integer
    Dim SL As Integer
    Dim I As Integer
    Dim SI As Integer

    ''' <summary>
    ''' All five are filled together by toOther.
    ''' </summary>
    Dim Lw As Integer
    Dim Lg As Integer
    Dim Lh As Integer
    Dim S As Integer
    Dim SLX As Integer


    Public Sub toH1()
        ' Equal largest and smallest means grey. Its hue of 360 falls past the last case below, so
        ' the swatch goes mid grey.
        If Math.Max(Math.Max(R, G), B) = Math.Min(Math.Min(R, G), B) Then
            H1 = 360
        Else
            If Math.Max(Math.Max(R, G), B) = R Then
                ' The division is floating point and the store rounds: 255,128,0 gives 60·128/255
                ' ≈ 30.1, kept as 30.
                H1 = 60 * (G - B) / (Math.Max(Math.Max(R, G), B) - Math.Min(Math.Min(R, G), B))
                ' Only the red branch can go negative, when B exceeds G; a result of -20 becomes
                ' 340.
                If H1 < 0 Then H1 = H1 + 360
            ElseIf Math.Max(Math.Max(R, G), B) = G Then
                H1 = 60 * (B - R) / (Math.Max(Math.Max(R, G), B) - Math.Min(Math.Min(R, G), B)) + 120
            ElseIf Math.Max(Math.Max(R, G), B) = B Then
                H1 = 60 * (R - G) / (Math.Max(Math.Max(R, G), B) - Math.Min(Math.Min(R, G), B)) + 240
            End If
        End If

        Dim tmp As Integer
        ' Neighbouring cases share their end points and Select takes the first match, but both
        ' sides give the same swatch there: 60 yields 255,255,0 either way.
        Select Case H1
            Case 0 To 60
                ' tmp runs 0–255 across the 60-degree range; H1=30 gives 127.5, stored as 128, so
                ' the swatch is 255,128,0.
                tmp = 255 * (H1 - 0) / 60
                PictureBox8.BackColor = Color.FromArgb(255, tmp, 0)
            Case 60 To 120
                tmp = 255 * (H1 - 60) / 60
                PictureBox8.BackColor = Color.FromArgb(255 - tmp, 255, 0)
            Case 120 To 180
                tmp = 255 * (H1 - 120) / 60
                PictureBox8.BackColor = Color.FromArgb(0, 255, tmp)
            Case 180 To 240
                tmp = 255 * (H1 - 180) / 60
                PictureBox8.BackColor = Color.FromArgb(0, 255 - tmp, 255)
            Case 240 To 300
                tmp = 255 * (H1 - 240) / 60
                PictureBox8.BackColor = Color.FromArgb(tmp, 0, 255)
            Case 300 To 359
                tmp = 255 * (H1 - 300) / 60
                PictureBox8.BackColor = Color.FromArgb(255, 0, 255 - tmp)
            Case Else
                PictureBox8.BackColor = Color.FromArgb(128, 128, 128)
        End Select
    End Sub

    Public Sub toH2()
        If R = G And G = B Then
            H2 = 360
        Else
            ' This is a circular hue from atan2, so it can differ from H1: 255,64,0 gives H1=15
            ' but H2≈13.96, stored as 14.
            H2 = 180 * Math.Atan2(Math.Sqrt(3) * (G - B), 2 * R - G - B) / Math.PI
            ' atan2 returns a negative angle when B exceeds G, so a full turn is added.
            If H2 < 0 Then H2 = H2 + 360
        End If

        Dim tmp As Integer
        ' This uses the same swatch mapping as toH1, applied to H2.
        Select Case H2
            Case 0 To 60
                tmp = 255 * (H2 - 0) / 60
                PictureBox9.BackColor = Color.FromArgb(255, tmp, 0)
            Case 60 To 120
                tmp = 255 * (H2 - 60) / 60
                PictureBox9.BackColor = Color.FromArgb(255 - tmp, 255, 0)
            Case 120 To 180
                tmp = 255 * (H2 - 120) / 60
                PictureBox9.BackColor = Color.FromArgb(0, 255, tmp)
            Case 180 To 240
                tmp = 255 * (H2 - 180) / 60
                PictureBox9.BackColor = Color.FromArgb(0, 255 - tmp, 255)
            Case 240 To 300
                tmp = 255 * (H2 - 240) / 60
                PictureBox9.BackColor = Color.FromArgb(tmp, 0, 255)
            Case 300 To 359
                tmp = 255 * (H2 - 300) / 60
                PictureBox9.BackColor = Color.FromArgb(255, 0, 255 - tmp)
            Case Else
                PictureBox9.BackColor = Color.FromArgb(128, 128, 128)
        End Select
    End Sub

    Public Sub toHSVx()
        ' Vx is the largest channel as a percentage of 255.
        Vx = 100 * Math.Max(Math.Max(R, G), B) / 255
        ' For black the largest channel is 0, so this branch avoids dividing by zero.
        If Math.Max(Math.Max(R, G), B) = 0 Then
            Sx = 0
        Else
            Sx = 100 * (Math.Max(Math.Max(R, G), B) - Math.Min(Math.Min(R, G), B)) / Math.Max(Math.Max(R, G), B)
        End If
    End Sub

    Public Sub toHSVd()
        ' The smallest of the three pairwise maxima is the middle channel. For 255,128,0 the
        ' maxima are 255, 128 and 255, so Vd = 100·128/255 ≈ 50.2, stored as 50.
        Vd = 100 * Math.Min(Math.Min(Math.Max(R, G), Math.Max(G, B)), Math.Max(B, R)) / 255
        ' The range is measured against 255 rather than the largest channel, so no zero guard is
        ' needed.
        Sd = 100 * (Math.Max(Math.Max(R, G), B) - Math.Min(Math.Min(R, G), B)) / 255
    End Sub

    Public Sub toHSVn()
        Vn = 100 * Math.Min(Math.Min(R, G), B) / 255
        ' For white the divisor 255 minus the smallest channel would be 0.
        If Math.Min(Math.Min(R, G), B) = 255 Then
            Sn = 0
        Else
            Sn = 100 * (Math.Max(Math.Max(R, G), B) - Math.Min(Math.Min(R, G), B)) / (255 - Math.Min(Math.Min(R, G), B))
        End If
    End Sub


    Public Sub toHSL()
        ' L is the mean of the largest and smallest channels as a percentage.
        L = 100 * (Math.Max(Math.Max(R, G), B) + Math.Min(Math.Min(R, G), B)) / 510

        If Math.Max(Math.Max(R, G), B) + Math.Min(Math.Min(R, G), B) = 0 Then
            SL = 0
        Else
            If Math.Max(Math.Max(R, G), B) + Math.Min(Math.Min(R, G), B) = 510 Then
                SL = 0
            Else
                ' The divisor 255 − |max+min−255| is 0 only at black (sum 0) and white (sum 510),
                ' the two sums caught above. For 200,100,50 the sum is 250, so SL = 150/250 = 60
                ' and L = 49.
                SL = 100 * (Math.Max(Math.Max(R, G), B) - Math.Min(Math.Min(R, G), B)) / (255 - Math.Abs(Math.Max(Math.Max(R, G), B) + Math.Min(Math.Min(R, G), B) - 255))
            End If
        End If
    End Sub


    Public Sub toHSI()
        I = 100 * (R + G + B) / 765
        ' These guards keep both divisors below from being 0.
        If R + G + B = 0 Or R + G + B = 765 Then
            SI = 0
        Else
            ' 3·min never exceeds the sum, so the second term is never positive and Math.Max
            ' returns 1 − 3·min/sum. For 255,128,0 that gives SI = 100 and I = 50.
            SI = 100 * Math.Max((R + G + B - 3 * Math.Min(Math.Min(R, G), B)) / (R + G + B), (3 * Math.Min(Math.Min(R, G), B) - (R + G + B)) / (765 - (R + G + B)))
        End If
    End Sub


    Public Sub toOther()
        ' Weighted luminance, where the weights sum to 1. For 255,128,0 it is 100·(76.5 +
        ' 75.52)/255 ≈ 59.6, stored as 60.
        Lw = 100 * (0.3 * R + 0.59 * G + 0.11 * B) / 255
        ' The geometric mean of the channels; the product is at most 255³, which fits an Integer.
        ' It is 0 whenever any channel is 0.
        Lg = 100 * ((R * G * B) ^ (1 / 3)) / 255

        If R <> 0 And G <> 0 And B <> 0 Then
            ' 300 is 3 for the harmonic mean times 100 for the percentage; a zero channel takes
            ' the Else branch so that no 1/0 is formed.
            Lh = (300 / ((1 / R) + (1 / G) + (1 / B))) / 255
        Else
            Lh = 0
        End If

        ' The spread of the channels. For 255,128,0 the squared differences halve to 48769, and
        ' √48769 ≈ 220.8 gives S ≈ 86.6, stored as 87.
        S = 100 * Math.Sqrt((((R - G) ^ 2) + ((G - B) ^ 2) + ((B - R) ^ 2)) / 2) / 255

        If Math.Max(Math.Max(R, G), B) + Math.Min(Math.Min(R, G), B) = 0 Then
            SLX = 0
        Else
            If Math.Max(Math.Max(R, G), B) + Math.Min(Math.Min(R, G), B) = 510 Then
                SLX = 0
            Else
                ' Unlike SL, the divisor here is 255 plus the distance from mid-sum, so it never
                ' reaches 0.
                SLX = 100 * (Math.Max(Math.Max(R, G), B) - Math.Min(Math.Min(R, G), B)) / (255 + Math.Abs(Math.Max(Math.Max(R, G), B) + Math.Min(Math.Min(R, G), B) - 255))
            End If
        End If
    End Sub


    Public Sub RGB()

        ' The scrollbars are inverted, so a value of 0 gives a full channel of 255.
        R = 255 - VScrollBar1.Value
        G = 255 - VScrollBar2.Value
        B = 255 - VScrollBar3.Value
        C = VScrollBar1.Value
        M = VScrollBar2.Value
        Y = VScrollBar3.Value
        PictureBox1.BackColor = Color.FromArgb(R, G, B)
        PictureBox2.BackColor = Color.FromArgb(R, 0, 0)
        PictureBox3.BackColor = Color.FromArgb(0, G, 0)
        PictureBox4.BackColor = Color.FromArgb(0, 0, B)
        ' Unchecked, each ink swatch is its complementary colour scaled by the ink amount: C=0
        ' shows black. Checked, the swatch is ink on white: C=0 shows white, and C=255 shows
        ' 0,255,255 in both modes.
        If CheckBox1.Checked = False Then
            PictureBox5.BackColor = Color.FromArgb(0, C, C)
            PictureBox6.BackColor = Color.FromArgb(M, 0, M)
            PictureBox7.BackColor = Color.FromArgb(Y, Y, 0)
        Else
            PictureBox5.BackColor = Color.FromArgb(R, 255, 255)
            PictureBox6.BackColor = Color.FromArgb(255, G, 255)
            PictureBox7.BackColor = Color.FromArgb(255, 255, B)
        End If


        ' The conversions must run before the labels and scrollbars below, which read the fields
        ' they set.
        toH1()
        toH2()
        toHSVx()
        toHSVd()
        toHSVn()
        toHSL()
        toHSI()
        toOther()
        ' Integers become label text through implicit conversion.
        Label1.Text = R
        Label2.Text = G
        Label3.Text = B
        Label4.Text = C
        Label5.Text = M
        Label6.Text = Y
        Label11.Text = Vx
        Label12.Text = Sx
        Label13.Text = Vd
        Label14.Text = Sd
        Label15.Text = Vn
        Label16.Text = Sn
        Label17.Text = L
        Label18.Text = SL
        Label19.Text = I
        Label20.Text = SI
        Label21.Text = Lw
        Label22.Text = Lg
        Label23.Text = Lh
        Label24.Text = S
        Label25.Text = SLX
        Label7.Text = H1
        Label8.Text = H2

        ' The percentage scrollbars are inverted like the channel ones: 100 percent maps to value
        ' 0.
        VScrollBar4.Value = 100 - Vx
        VScrollBar5.Value = 100 - Sx
        VScrollBar6.Value = 100 - Vd
        VScrollBar7.Value = 100 - Sd
        VScrollBar8.Value = 100 - Vn
        VScrollBar9.Value = 100 - Sn
        VScrollBar10.Value = 100 - L
        VScrollBar11.Value = 100 - SL
        VScrollBar12.Value = 100 - I
        VScrollBar13.Value = 100 - SI
        VScrollBar14.Value = 100 - Lw
        VScrollBar15.Value = 100 - Lg
        VScrollBar16.Value = 100 - Lh
        VScrollBar17.Value = 100 - S
        VScrollBar18.Value = 100 - SLX

        ' The trackbars take the hue as stored, including 360 for a grey.
        TrackBar1.Value = H1
        TrackBar2.Value = H2

        ' ring is called last, once every field holds the new colour's values.
        ring()
    End Sub


    Public Sub HSVx()

        Dim s1 As Integer
        Dim p As Integer
        ' s1 is the largest channel and p the smallest, which is the largest scaled by 1 − Sx.
        s1 = 255 * Vx / 100

        p = 255 * ((100 - Sx) / 100) * Vx / 100

        ' No saturation, or a range rounded to nothing, gives a grey at s1.
        If Sx = 0 Or s1 = p Then
            R = s1
            G = s1
            B = s1
        Else
            ' H1 decides which channel is largest and which is smallest, and the third is
            ' interpolated between them. A hue of 360 lands in the last case, where B equals p.
            Select Case H1
                Case 0 To 60
                    R = s1
                    B = p
                    ' For Vx=100, Sx=100 and H1=30, s1=255 and p=0, so G = 0.5·255 = 127.5, stored
                    ' as 128, giving 255,128,0.
                    G = H1 / 60 * (s1 - p) + p
                Case 60 To 120
                    G = s1
                    B = p
                    R = ((120 - H1) / 60 * (s1 - p)) + p
                Case 120 To 180
                    G = s1
                    R = p
                    B = (H1 - 120) / 60 * (s1 - p) + p
                Case 180 To 240
                    B = s1
                    R = p
                    G = ((240 - H1) / 60 * (s1 - p)) + p
                Case 240 To 300
                    B = s1
                    G = p
                    R = (H1 - 240) / 60 * (s1 - p) + p
                Case 300 To 360
                    R = s1
                    G = p
                    B = ((360 - H1) / 60 * (s1 - p)) + p
            End Select
        End If
        ' The channels are written back inverted to match how RGB reads them.
        VScrollBar1.Value = 255 - R
        VScrollBar2.Value = 255 - G
        VScrollBar3.Value = 255 - B

    End Sub


    Public Sub HSVd()

        Dim low As Integer
        Dim s2 As Integer
        Dim v As Integer
        ' v is the middle channel, the inverse of toHSVd.
        v = 255 * Vd / 100

        If Sd = 0 Then
            R = v
            G = v
            B = v
        Else
            Select Case H1
                Case 0 To 60
                    ' low = 255·(Vd − Sd·f)/100 with f = H1/60, which puts the middle channel f of
                    ' the way from low to s2. For Vd=50, Sd=100 and H1=30, low = 0 and s2 = 255,
                    ' giving 255,128,0.
                    low = 255 * (60 * Vd - (Sd * H1)) / 6000
                    s2 = low + (255 * (Sd / 100))
                    ' A channel outside 0–255 has no RGB colour, so mid grey is used instead.
                    If low >= 0 And s2 <= 255 Then
                        R = s2
                        B = low
                        G = v
                    Else
                        R = 128
                        G = 128
                        B = 128
                    End If
                Case 60 To 120
                    low = 255 * (60 * Vd - (Sd * (120 - H1))) / 6000
                    s2 = low + (255 * (Sd / 100))
                    If low >= 0 And s2 <= 255 Then
                        G = s2
                        B = low
                        R = v
                    Else
                        R = 128
                        G = 128
                        B = 128
                    End If
                Case 120 To 180
                    low = 255 * (60 * Vd - (Sd * (H1 - 120))) / 6000
                    s2 = low + (255 * (Sd / 100))
                    If low >= 0 And s2 <= 255 Then
                        G = s2
                        R = low
                        B = v
                    Else
                        R = 128
                        G = 128
                        B = 128
                    End If
                Case 180 To 240
                    low = 255 * (60 * Vd - (Sd * (240 - H1))) / 6000
                    s2 = low + (255 * (Sd / 100))
                    If low >= 0 And s2 <= 255 Then
                        B = s2
                        R = low
                        G = v
                    Else
                        R = 128
                        G = 128
                        B = 128
                    End If
                Case 240 To 300
                    low = 255 * (60 * Vd - (Sd * (H1 - 240))) / 6000
                    s2 = low + (255 * (Sd / 100))
                    If low >= 0 And s2 <= 255 Then
                        B = s2
                        G = low
                        R = v
                    Else
                        R = 128
                        G = 128
                        B = 128
                    End If
                Case 300 To 360
                    low = 255 * (60 * Vd - (Sd * (360 - H1))) / 6000
                    s2 = low + (255 * (Sd / 100))
                    If low >= 0 And s2 <= 255 Then
                        R = s2
                        G = low
                        B = v
                    Else
                        R = 128
                        G = 128
                        B = 128
                    End If
            End Select
            ' At full Vd the boundary hues are rebuilt from 255 directly, replacing the case
            ' result. For Sd=50 and H1=60, low rounds to 128 and s2 = 255.5 rounds to 256, failing
            ' the range check; here the result is 255,255,128.
            If Vd = 100 Then
                v = 255
                s2 = 255
                low = s2 - (255 * Sd / 100)
                Select Case H1
                    Case 60
                        G = s2
                        B = low
                        R = v
                    Case 180
                        B = s2
                        R = low
                        G = v
                    Case 300
                        R = s2
                        G = low
                        B = v
                End Select
            End If
        End If
        ' The channels are written back inverted, as in HSVx.
        VScrollBar1.Value = 255 - R
        VScrollBar2.Value = 255 - G
        VScrollBar3.Value = 255 - B

    End Sub


    Public Sub HSVn()

        Dim s2 As Integer
        Dim n As Integer
        ' n is the smallest channel.
        n = 255 * Vn / 100
        ' s2 = n + Sn·(255 − n) is the largest channel, the inverse of toHSVn. For Vn=0 and Sn=100
        ' it gives 255, and H1=30 then gives 255,128,0.
        s2 = n * ((100 - Sn) / 100) + (255 * (Sn / 100))

        If Sn = 0 Or s2 = n Then
            R = n
            G = n
            B = n
        Else
            Select Case H1
                Case 0 To 60
                    R = s2
                    B = n
                    G = ((H1 / 60) * (s2 - n)) + n
                Case 60 To 120
                    G = s2
                    B = n
                    R = ((120 - H1) / 60) * (s2 - n) + n
                Case 120 To 180
                    G = s2
                    R = n
                    B = ((H1 - 120) / 60) * (s2 - n) + n
                Case 180 To 240
                    B = s2
                    R = n
                    G = ((240 - H1) / 60) * (s2 - n) + n
                Case 240 To 300
                    B = s2
                    G = n
                    R = ((H1 - 240) / 60) * (s2 - n) + n
                Case 300 To 360
                    R = s2
                    G = n
                    B = ((360 - H1) / 60) * (s2 - n) + n
            End Select
        End If
        VScrollBar1.Value = 255 - R
        VScrollBar2.Value = 255 - G
        VScrollBar3.Value = 255 - B

    End Sub


    Public Sub HSL()

        Dim s1 As Integer
        Dim p As Integer
        ' s1 is the largest and p the smallest channel, chosen so that their mean is L. For L=75
        ' and SL=50, s1 = 223.125 → 223 and p = 159.375 → 159, whose mean is about 74.9 percent.
        If L <= 50 Then
            s1 = 255 * ((100 + SL) / 100) * L / 100
            p = 255 * ((100 - SL) / 100) * L / 100
        Else
            s1 = 255 * ((((100 - SL) / 100) * L) + SL) / 100
            p = 255 * ((((100 + SL) / 100) * L) - SL) / 100
        End If

        ' With no range left the colour is a grey at L.
        If s1 = p Then
            R = 255 * L / 100
            G = 255 * L / 100
            B = 255 * L / 100
        Else
            Select Case H1
                Case 0 To 60
                    R = s1
                    B = p
                    G = H1 / 60 * (s1 - p) + p
                Case 60 To 120
                    G = s1
                    B = p
                    R = ((120 - H1) / 60 * (s1 - p)) + p
                Case 120 To 180
                    G = s1
                    R = p
                    B = (H1 - 120) / 60 * (s1 - p) + p
                Case 180 To 240
                    B = s1
                    R = p
                    G = ((240 - H1) / 60 * (s1 - p)) + p
                Case 240 To 300
                    B = s1
                    G = p
                    R = (H1 - 240) / 60 * (s1 - p) + p
                Case 300 To 360
                    R = s1
                    G = p
                    B = ((360 - H1) / 60 * (s1 - p)) + p
            End Select
        End If
        VScrollBar1.Value = 255 - R
        VScrollBar2.Value = 255 - G
        VScrollBar3.Value = 255 - B
    End Sub


    ''' <summary>
    ''' Rebuilds from H1, I and SI. m is the mean of the three channels and low the smallest, so
    ''' that SI = 1 - low / m as toHSI computes it. The three add up to 3m, which with the middle
    ''' channel at H1's place f gives the largest as (3m - (2 - f) * low) / (1 + f). I=40, SI=50,
    ''' H1=30 gives 153, 102, 51.
    ''' </summary>
    Public Sub HSI()

        ' These are Doubles so that fractions survive until place rounds them into the channels.
        Dim m As Double
        Dim low As Double
        Dim f As Double
        m = 255 * I / 100
        low = m * (100 - SI) / 100
        f = part()

        ' With SI at 0 the smallest channel equals the mean, so all three channels match.
        If SI = 0 Then
            place(m, m)
        Else
            place((3 * m - (2 - f) * low) / (1 + f), low)
        End If
    End Sub


    ''' <summary>
    ''' Rebuilds from H1, Vx and Sd: the largest channel is Vx percent of 255 and the smallest is Sd
    ''' percent of 255 below it. Vx=80, Sd=40, H1=30 gives 204, 153, 102.
    ''' </summary>
    Public Sub HSdVx()
        ' Vx=30 with Sd=40 makes the smallest channel -25.5, so place shows grey.
        place(255 * Vx / 100, 255 * (Vx - Sd) / 100)
    End Sub


    ''' <summary>
    ''' Rebuilds from H1, Vn and Sd: the smallest channel is Vn percent of 255 and the largest is Sd
    ''' percent of 255 above it. Vn=20, Sd=40, H1=30 gives 153, 102, 51.
    ''' </summary>
    Public Sub HSdVn()
        ' Vn=80 with Sd=40 makes the largest channel 306, so place shows grey.
        place(255 * (Vn + Sd) / 100, 255 * Vn / 100)
    End Sub


    ''' <summary>
    ''' Rebuilds from H1, L and Sd, with L = (largest + smallest) / 2 and Sd = largest - smallest.
    ''' L=60, Sd=40, H1=30 gives 204, 153, 102.
    ''' </summary>
    Public Sub HSdL()
        ' L=10 with Sd=40 makes the smallest channel -25.5, so place shows grey.
        place(255 * (2 * L + Sd) / 200, 255 * (2 * L - Sd) / 200)
    End Sub


    ''' <summary>
    ''' H1's place in its 60-degree range, from 0 where the middle channel equals the smallest to 1
    ''' where it equals the largest, as in HSVx.
    ''' </summary>
    Public Function part() As Double
        ' At each shared boundary both neighbouring formulas agree: 60 gives 1 in either case. A
        ' grey's 360 reaches Case Else and gives 0.
        Select Case H1
            Case 0 To 60
                Return H1 / 60
            Case 60 To 120
                Return (120 - H1) / 60
            Case 120 To 180
                Return (H1 - 120) / 60
            Case 180 To 240
                Return (240 - H1) / 60
            Case 240 To 300
                Return (H1 - 240) / 60
            Case Else
                Return (360 - H1) / 60
        End Select
    End Function


    ''' <summary>
    ''' Sets the colour from its largest and smallest channels, with the middle one at H1's place
    ''' between them. A smallest below 0 or a largest above 255 has no RGB colour, so mid grey 128
    ''' is shown instead, as in HSVd.
    ''' </summary>
    Public Sub place(high As Double, low As Double)

        Dim middle As Double
        ' The middle channel is taken before the range check, from the values as given; for 204,
        ' 102 and H1=30 it is 153.
        middle = part() * (high - low) + low

        ' The middle channel lies between the other two, so only they need checking.
        If low < 0 Or high > 255 Then
            high = 128
            middle = 128
            low = 128
        End If
        ' The case order matches HSVx, so each hue range gets the same largest and smallest
        ' channels there.
        Select Case H1
            Case 0 To 60
                R = high
                G = middle
                B = low
            Case 60 To 120
                G = high
                R = middle
                B = low
            Case 120 To 180
                G = high
                B = middle
                R = low
            Case 180 To 240
                B = high
                G = middle
                R = low
            Case 240 To 300
                B = high
                R = middle
                G = low
            Case 300 To 360
                R = high
                B = middle
                G = low
        End Select
        ' The rounded channels are written back inverted to scrollbars 1–3.
        VScrollBar1.Value = 255 - R
        VScrollBar2.Value = 255 - G
        VScrollBar3.Value = 255 - B
    End Sub


End Class
