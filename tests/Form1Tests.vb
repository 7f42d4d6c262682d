' Drives Form1 as a user does: opens it, types into its boxes, clicks its buttons, reads its labels.
Public Class Form1Tests

    ''' <summary>
    ''' Searches only the form's top-level controls by name; a control nested in a container would
    ''' not be found here, and the indexer yields Nothing for an unknown name.
    ''' </summary>
    Private Shared Function Ctl(form As Form1, name As String) As Control
        Return form.Controls(name)
    End Function

    Private Shared Function Strip(form As Form1) As Bitmap
        Return CType(CType(Ctl(form, "PictureBox2"), PictureBox).Image, Bitmap)
    End Function

    ''' <summary>
    ''' CDbl throws on text that is not a number, such as a blank label, so this is used only where
    ''' a numeric result is expected.
    ''' </summary>
    Private Shared Function Value(form As Form1, name As String) As Double
        Return CDbl(Ctl(form, name).Text)
    End Function

    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, which is why each test shows
    ''' the form first.
    ''' </summary>
    Private Shared Sub Compute(form As Form1)
        CType(Ctl(form, "Button1"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub Open_DrawsBlueStripWithPhotonStart()
        Using form As New Form1
            ' Showing the form runs its load handling, which draws the strip before it is read.
            form.Show()
            Dim pixels = Strip(form)
            Assert.Equal(600, pixels.Width)
            ' Column 49 is expected to be the one white pixel on the blue line, with column 48
            ' beside it and column 549 near the end still blue.
            Assert.Equal(Color.White.ToArgb(), pixels.GetPixel(49, 0).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), pixels.GetPixel(48, 0).ToArgb())
            Assert.Equal(Color.Blue.ToArgb(), pixels.GetPixel(549, 0).ToArgb())
        End Using
    End Sub

    <Fact>
    Public Sub Compute_AdvancesPathAndKeepsFirstSy()
        Using form As New Form1
            form.Show()
            ' An empty box and the non-numeric "ten" are expected to leave Label20 blank.
            Ctl(form, "TextBox1").Text = ""
            Ctl(form, "TextBox4").Text = "ten"
            Compute(form)
            Assert.Equal("", Ctl(form, "Label20").Text)

            Ctl(form, "TextBox1").Text = "1"
            Ctl(form, "TextBox4").Text = "10"
            Compute(form)
            Assert.Equal(1, Value(form, "Label20"))
            Assert.Equal(10, Value(form, "Label21"))
            Assert.InRange(Value(form, "Label28"), 9.99, 9.99999999999)
            Assert.True(Value(form, "Label29") < 0)
            ' After one step the white pixel is expected at column 54, five to the right of the
            ' starting column 49.
            Assert.Equal(Color.White.ToArgb(), Strip(form).GetPixel(54, 0).ToArgb())

            ' A second click adds to the totals (1 then 2, 10 then 20), and the entered 5 is
            ' replaced by -2.335.
            Ctl(form, "TextBox7").Text = "5"
            Compute(form)
            Assert.Equal(2, Value(form, "Label20"))
            Assert.Equal(20, Value(form, "Label21"))
            Assert.Equal(-2.335, Value(form, "TextBox7"))
        End Using
    End Sub

    <Fact>
    Public Sub Compute_ThousandSecondsGiveCurvatureAndDelayThenStop()
        Using form As New Form1
            form.Show()
            Ctl(form, "TextBox4").Text = "1000"
            Compute(form)
            Assert.Equal(1000, Value(form, "Label21"))
            ' The third argument compares after rounding both values to that many decimal places.
            Assert.Equal(-1.7455, Value(form, "Label26"), 3)
            Assert.Equal(239.517, Value(form, "Label27"), 2)
            Assert.False(Ctl(form, "Label70").Visible)

            ' A further click once 1000 is reached shows Label70 instead of adding another step.
            Compute(form)
            Assert.True(Ctl(form, "Label70").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Compute_TakesDottoOutsideOneDegreeAsZero()
        Using form As New Form1
            form.Show()
            Ctl(form, "TextBox8").Text = "2"
            Compute(form)
            ' An entry of 2 is expected to be written back as 0.
            Assert.Equal(0, Value(form, "TextBox8"))
        End Using
    End Sub

    <Fact>
    Public Sub Reset_ClearsResultsAndRestartsWithNewSy()
        Using form As New Form1
            form.Show()
            Ctl(form, "TextBox4").Text = "1001"
            Compute(form)
            Assert.True(Ctl(form, "Label70").Visible)

            ' Button2 is expected to blank the labels to a single space, hide Label70 and turn
            ' column 549 red.
            CType(Ctl(form, "Button2"), Button).PerformClick()
            Assert.Equal(" ", Ctl(form, "Label20").Text)
            Assert.Equal(" ", Ctl(form, "Label27").Text)
            Assert.False(Ctl(form, "Label70").Visible)
            Assert.Equal(Color.Red.ToArgb(), Strip(form).GetPixel(549, 0).ToArgb())

            Ctl(form, "TextBox4").Text = "10"
            Ctl(form, "TextBox7").Text = "-3"
            Compute(form)
            Assert.Equal(1, Value(form, "Label20"))
            Assert.InRange(Value(form, "Label28"), 9.99, 9.99999999999)
            ' Unlike the earlier entry of 5, -3 is kept unchanged.
            Assert.Equal(-3, Value(form, "TextBox7"))
        End Using
    End Sub

End Class
