Imports System.Drawing
Imports Unari1
Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub StartRunsForm1()
        Assert.Equal(GetType(Form1), GetType(Form1).Assembly.EntryPoint.DeclaringType)
    End Sub

    <Fact>
    Public Sub StartClearsAndDrawsTheSumForTheRatioInTheBox()
        Using form As New Form1()
            form.Show()
            Windows.Forms.Application.DoEvents()
            form.StartButton.PerformClick()
            form.FreqRatioBox.Value = 0.5D
            form.StartButton.PerformClick()
            ' The plot spans client x 50 to 700 and y 20 to 430.
            Dim plot As New Size(701, 431)
            Using shot As New Bitmap(plot.Width, plot.Height)
                Using g = Graphics.FromImage(shot)
                    g.CopyFromScreen(form.PointToScreen(Point.Empty), Point.Empty, plot)
                End Using
                ' At t = 5 ms, 40 sin(2π 25 t) + 40 sin(2π 12.5 t) = 43.59, so y = 350 - 44 = 306;
                ' the first plot's sum at ratio 1.00, 56.57 at y = 293, is cleared.
                Assert.Equal(Color.Blue.ToArgb(), shot.GetPixel(55, 306).ToArgb())
                Assert.NotEqual(Color.Blue.ToArgb(), shot.GetPixel(55, 293).ToArgb())
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub StopClosesTheWindow()
        Dim form As New Form1()
        form.Show()
        form.StopButton.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
