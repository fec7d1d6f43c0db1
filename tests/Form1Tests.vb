' Each test drives Form1 as a user does: it shows the form, sets the inputs and clicks a button.
Public Class Form1Tests

    Private Shared Function ShownWith(mass As Decimal, spring As Decimal, position As Decimal) As Form1
        Dim f As New Form1()
        f.Show()
        CType(f.Controls("MassUpDown"), NumericUpDown).Value = mass
        CType(f.Controls("SpringUpDown"), NumericUpDown).Value = spring
        CType(f.Controls("InitialPositionUpDown"), NumericUpDown).Value = position
        Application.DoEvents()
        Return f
    End Function

    ' Counts the dark pixels, the plot's dots, that the screen shows below the spring strip.
    Private Shared Function DarkPixelsBelowSpring(f As Form1) As Integer
        Dim top As Integer = f.Controls("PictureBox1").Bottom
        Dim area As New Size(f.ClientSize.Width, f.ClientSize.Height - top)
        Dim count As Integer = 0
        Using shot As New Bitmap(area.Width, area.Height)
            Using g As Graphics = Graphics.FromImage(shot)
                g.CopyFromScreen(f.PointToScreen(New Point(0, top)), Point.Empty, area)
            End Using
            For px As Integer = 0 To area.Width - 1
                For py As Integer = 0 To area.Height - 1
                    Dim c As Color = shot.GetPixel(px, py)
                    If c.R < 80 AndAlso c.G < 80 AndAlso c.B < 80 Then count += 1
                Next
            Next
        End Using
        Return count
    End Function

    <Fact>
    Public Sub StartShowsOmegaAndPeriodAndPlotsTheTrace()
        Using f As Form1 = ShownWith(1D, 4D, 1D)
            CType(f.Controls("StartButton"), Button).PerformClick()
            Assert.Equal("2", f.Controls("OmegaBox").Text)
            Assert.Equal("3.14", f.Controls("PeriodTextBox").Text)
            Assert.True(DarkPixelsBelowSpring(f) > 0)
        End Using
        ' A stiff spring still gets 6000 steps a period, so its five periods plot as a continuous
        ' trace, not as a few scattered 2x2 dots.
        Using f As Form1 = ShownWith(0.01D, 10D, 1D)
            CType(f.Controls("StartButton"), Button).PerformClick()
            Assert.True(DarkPixelsBelowSpring(f) > 1000)
        End Using
    End Sub

    <Fact>
    Public Sub StartAtRestInsideTheStaticBandDrawsNoTrace()
        ' With m = 1 and k = 4 the static band is ±0.1·1·9.8/4 = ±0.245 m.
        Using f As Form1 = ShownWith(1D, 4D, 0.1D)
            CType(f.Controls("StartButton"), Button).PerformClick()
            Assert.Equal("2", f.Controls("OmegaBox").Text)
            Assert.Equal(0, DarkPixelsBelowSpring(f))
        End Using
    End Sub

    <Fact>
    Public Sub StopClosesTheForm()
        Dim f As Form1 = ShownWith(1D, 4D, 0D)
        CType(f.Controls("StopButton"), Button).PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
