''' <summary>
''' Clicking StartButton draws two sine waves and their sum on the form, plotting one pixel per
''' millisecond across 650 pixels. The second wave's frequency is 25 times the number typed in
''' FreqRatioBox. StopButton closes the form.
''' </summary>
Public Class Form1

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        '初期化後に初期化を含むコードをこれに追加してください。

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Dim g As Drawing.Graphics
        g = CreateGraphics()
        ' Refresh repaints the form first, so traces from an earlier click are cleared before
        ' redrawing.
        Refresh()
        Dim f1, f2, Amp, Y1, Y2, Y3, Y1Old, Y2Old, Y3Old, t As Double
        Dim X, XOld, i As Integer

        f1 = 25
        ' Val gives 0 for non-numeric text, which leaves the middle trace flat.
        f2 = f1 * Val(FreqRatioBox.Text)
        Amp = 40

        g.DrawLine(Pens.Black, 50, 60, 700, 60)
        g.DrawLine(Pens.Black, 50, 20, 50, 100)
        ' The red lines are 20 pixels apart, which is 20 ms on the time axis below.
        For i = 1 To 32
            g.DrawLine(Pens.Red, 50 + 20 * i, 20, 50 + 20 * i, 430)
        Next i
        g.DrawLine(Pens.Black, 50, 160, 700, 160)
        g.DrawLine(Pens.Black, 50, 120, 50, 200)

        g.DrawLine(Pens.Black, 50, 350, 700, 350)
        g.DrawLine(Pens.Black, 50, 270, 50, 430)
        For i = 1 To 2
            g.DrawLine(Pens.Brown, 50, 350 - 40 * i, 700, 350 - 40 * i)
            g.DrawLine(Pens.Brown, 50, 350 + 40 * i, 700, 350 + 40 * i)
        Next i

        i = 0
        X = 50 + i
        Y1 = 0
        Y2 = 0
        Y3 = 0

        For i = 1 To 650
            XOld = X
            Y1Old = Y1
            Y2Old = Y2
            Y3Old = Y3

            ' Here t is in seconds. At i = 40, t = 0.04, one full 25 Hz cycle.
            t = i * 0.001
            X = 50 + i

            Y1 = Amp * System.Math.Sin(2 * Math.PI * f1 * t)
            Y2 = Amp * System.Math.Sin(2 * Math.PI * f2 * t)
            Y3 = Y1 + Y2

            ' Screen y grows downward, so subtracting from the baseline plots positive values
            ' upward. The sum can reach ±80, which matches the brown lines drawn at ±40 and ±80.
            g.DrawLine(Pens.Blue, XOld, CInt(60 - Y1Old), X, CInt(60 - Y1))
            g.DrawLine(Pens.Blue, XOld, CInt(160 - Y2Old), X, CInt(160 - Y2))
            g.DrawLine(Pens.Blue, XOld, CInt(350 - Y3Old), X, CInt(350 - Y3))
        Next i
        g.Dispose()

    End Sub


    Private Sub StopButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopButton.Click
        Me.Close()
    End Sub
End Class
