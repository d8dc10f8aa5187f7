''' <summary>
''' On load, computes a fixed set of Math results and shows each in its own text box, converted
''' implicitly to text; the exit button closes the form.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim intAbs As Integer = Math.Abs(-1)
        txtAbs.Text = intAbs

        Dim dblCos As Double = Math.Cos(0)
        txtCos.Text = dblCos

        ' The argument is in radians, so this shows about 0.841471, not the sine of one degree.
        Dim dblSin As Double = Math.Sin(1)
        txtSin.Text = dblSin

        Dim dblPow As Double = Math.Pow(2, 5)
        txtPow.Text = dblPow

        ' Natural logarithm, about 2.302585.
        Dim dblLog As Double = Math.Log(10)
        txtLog.Text = dblLog

        ' Round uses banker's rounding by default, so 3.5 gives 4, but 2.5 would give 2.
        Dim dblRound As Double = Math.Round(3.5)
        txtRound.Text = dblRound

        Dim dblSqrt As Double = Math.Sqrt(2)
        txtSqrt.Text = dblSqrt

        ' Floor moves down and Ceiling moves up, so 1.7 gives 1 and 1.2 gives 2.
        Dim dblFloor As Double = Math.Floor(1.7)
        txtFloor.Text = dblFloor

        Dim dblCeiling As Double = Math.Ceiling(1.2)
        txtCeiling.Text = dblCeiling

        ' The quotient rounds to the nearest integer: 15 / 7 ≈ 2.14 → 2, so 15 - 14 = 1.
        Dim dblRemainder As Double = Math.IEEERemainder(15, 7)
        txtRemainder.Text = dblRemainder

    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
