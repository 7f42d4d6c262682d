' Steps a photon from the origin toward a distant sun, bending its heading a little each step, and
' plots its x position on a one-pixel-high strip. All simulation state lives in class fields
' shared by the handlers, so each Button1 click continues from where the last click stopped. Load
' sets the constants and paints the strip. Button1 reads the step size and step count, places the
' photon and sun only when t is 0, then runs the steps and shows the results. Button2 sets t back
' to 0 so that the next Button1 click starts a fresh run.
Imports System.Math
Partial Public Class Form1
    Dim x, y As Double
    Dim px, py As Double
    Dim pxo, pyo As Double
    Dim sx, sy As Double
    Dim dps, dif, dx, dy As Double
    Dim di, dxca As Double
    Dim dxcao, ddxca As Double
    Dim t, delay As Double
    Dim tic, tif As Double
    Dim aps, axs As Double
    Dim dot, doto, ddot, ddots, dotto, curve As Double
    Dim i As Integer
    Dim ti As Double
    Dim tih, th, ty As Single
    Dim ni As Double
    Dim c As Double
    Dim xa, xb, xbo, d, dxai, dxbi, dxa, dxb, dppx, pxa, pxb As Double
    Dim gg, f As Double
    Dim aa, ab, abo As Double
    Dim jb As Single
    Dim va, vb As Double
    Dim vao, vbo, vr As Double
    Dim ma, mb, rg, cag, ggm As Double
    Dim pi, tpi, dpr As Double
    ''' <summary>
    ''' Column 49 marks px = 0, and each step paints column 49 + px/2, so px = 500 lands on column
    ''' 299.
    ''' </summary>
    Dim photon As New Bitmap(600, 1)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Specialized code  "
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ggm = 4.94 * (10 ^ -6)
        pi = Math.PI
        tpi = 2 * pi
        ' Multiplying a radian value by dpr gives degrees; multiplying that by 3600 later gives
        ' arcseconds.
        dpr = 360 / tpi

        For x = 0 To 599
            photon.SetPixel(x, 0, Drawing.Color.Blue)
        Next
        photon.SetPixel(49, 0, Drawing.Color.White)
        PictureBox2.Image = photon


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Main path computational loop
        'Computes i iterations each push of button
        'ti= delta t of individual iterations
        'photon direction of travel and distance from origin

        If Not IsNumeric(TextBox1.Text) Or Not IsNumeric(TextBox4.Text) Or Not IsNumeric(TextBox8.Text) Or (t = 0 And Not IsNumeric(TextBox7.Text)) Then
            ' Leaves every field untouched when any input is not numeric, or when a fresh run has
            ' no sun y value.
            Exit Sub
        End If

        ti = CDbl(TextBox1.Text)
        i = CInt(TextBox4.Text)

        ' The start heading is entered in degrees and stored in radians; for example 0.5 gives
        ' about 0.008727, while anything below 0 or above 1 degree becomes 0.
        dotto = CDbl(TextBox8.Text) / dpr
        If dotto < 0 Or dotto * dpr > 1 Then
            dotto = 0
        End If

        ' t is 0 only before the first click or after Button2, so later clicks keep px, py and
        ' dot.
        If t = 0 Then
            ' Initialize t=0 photon position and location of distant sun relative to the origin point.

            px = 0
            py = 0
            sx = 500
            sy = CDbl(TextBox7.Text)

            dot = dotto
        End If

        For x = 1 To i

            pxo = px
            pyo = py
            doto = dot
            dxcao = dxca
            t += ti

            ' Stops partway through the click and leaves the outputs unchanged once 1000 is
            ' passed.
            If t > 1000 Then
                Label70.Visible = True
                Exit Sub
            End If


            ' Each case sets the signed angle to the sun from the slope of the line to it; if px
            ' equals sx or py equals sy, no case matches and axs and aps keep their last values.
            If px < sx And py > sy Then
                axs = -Math.Atan((sy - py) / (sx - px))
                aps = axs + dot
            End If

            If px > sx And py > sy Then
                axs = Math.Atan((sy - py) / (sx - px))
                aps = axs - dot
            End If

            If px < sx And py < sy Then
                axs = -Math.Atan((sy - py) / (sx - px))
                aps = axs + dot
            End If

            If px > sx And py < sy Then
                axs = Math.Atan((sy - py) / (sx - px))
                aps = axs - dot
            End If

            dps = ((sx - px) ^ 2 + (sy - py) ^ 2) ^ 0.5

            ' rg sits just below 1 for large distances; at dps = 500 it is about 1 - 9.88e-9, so
            ' di stays close to ti.
            rg = dps / (dps + ggm)
            cag = rg * rg
            di = cag * ti
            ' The sideways term grows with the square of ti and with 1 - cag, and it shrinks as
            ' dps grows.
            dxca = ti * ti * Math.Sin(aps) * (1 - cag) / dps
            ddxca = dxca - dxcao

            ' Rotates the forward step di and the sideways step dxca by the current heading into x
            ' and y increments.
            dx = di * Math.Cos(dot) + (dxca * Math.Sin(dot))
            dy = (di * Math.Sin(dot)) - (dxca * Math.Cos(dot))

            px += dx
            py += dy

            ' The new heading comes from the slope of this step, and ddot keeps only the last
            ' step's change.
            dot = Math.Atan(dy / dx)
            ddot = dot - doto

            photon.SetPixel(49 + (px / 2), 0, Drawing.Color.White)
            PictureBox2.Image = photon

        Next

        'Computation cycle c number of iterations
        c += 1

        ' ddots is the last step's turn and curve is the total turn since the start, both in
        ' arcseconds.
        ddots = ddot * dpr * 3600

        'photon path curvature float variable - ia arcseconds
        curve = (dot - dotto) * dpr * 3600

        'round trip path to sun and back delay - microseconds
        delay = t - px

        'redisplay options reset for this last computation
        TextBox1.Text = CStr(ti)
        ' Writes the values actually used back to the form, so an out-of-range start angle shows
        ' as 0.
        TextBox4.Text = CStr(i)
        TextBox7.Text = CStr(sy)
        TextBox8.Text = CStr(dotto * dpr)


        'output results
        Label85.Text = CStr(dxcao)
        Label86.Text = CStr(dxca)
        Label87.Text = CStr(ddxca)
        Label88.Text = CStr(ddot * dpr)
        Label89.Text = CStr(ddots)
        Label90.Text = CStr(curve)

        Label92.Text = CStr(rg)
        Label94.Text = CStr(cag)
        Label99.Text = CStr(axs * dpr)
        Label100.Text = CStr(aps * dpr)

        Label20.Text = CStr(c)
        Label21.Text = CStr(t)
        Label22.Text = CStr(dps)
        Label23.Text = CStr(aps * dpr)
        Label24.Text = CStr(doto * dpr)
        Label25.Text = CStr(dot * dpr)
        Label26.Text = CStr(curve)
        Label27.Text = CStr(delay * 2 * 1000000)
        Label28.Text = CStr(px)
        Label29.Text = CStr(py)
        Label30.Text = CStr(dx)
        Label31.Text = CStr(dy)
        Label39.Text = CStr(t / 60)

        PictureBox2.Image = photon

    End Sub

    ''' <summary>
    ''' Repaints columns 45 to 599 and marks px = 1000 in red at column 549.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Resets counters and clears display

        For x = 45 To 599
            photon.SetPixel(x, 0, Drawing.Color.Blue)
        Next
        photon.SetPixel(49, 0, Drawing.Color.White)
        photon.SetPixel(549, 0, Drawing.Color.Red)
        PictureBox2.Image = photon
        Label70.Visible = False
        t = 0
        c = 0
        px = 0
        py = 0
        Label20.Text = " "
        Label21.Text = " "
        Label22.Text = " "
        Label23.Text = " "
        Label24.Text = " "
        Label25.Text = " "
        Label26.Text = " "
        Label27.Text = " "
        Label28.Text = " "
        Label29.Text = " "
        Label30.Text = " "
        Label31.Text = " "
        Label39.Text = " "

    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click


    End Sub
#End Region
End Class
