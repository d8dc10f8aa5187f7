Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim intAbs As Integer = Math.Abs(-1)
        txtAbs.Text = intAbs

        Dim intCos As Double = Math.Cos(0)
        txtCos.Text = intCos

        Dim intSin As Double = Math.Sin(1)
        txtSin.Text = intSin

        Dim intPow As Double = Math.Pow(2, 5)
        txtPow.Text = intPow

        ' Natural logarithm, about 2.302585.
        Dim intLog As Double = Math.Log(10)
        txtLog.Text = intLog

        ' Round uses banker's rounding by default, so 3.5 gives 4, but 2.5 would give 2.
        Dim intRound As Double = Math.Round(3.5)
        txtRound.Text = intRound

        Dim intSqrt As Double = Math.Sqrt(2)
        txtSqrt.Text = intSqrt

        Dim intFloor As Double = Math.Floor(1.7)
        txtFloor.Text = intFloor

        Dim intCeiling As Double = Math.Ceiling(1.2)
        txtCeiling.Text = intCeiling

        ' The quotient rounds to the nearest integer: 15 / 7 ≈ 2.14 → 2, so 15 - 14 = 1.
        Dim intRemainder As Double = Math.IEEERemainder(15, 7)
        txtRemainder.Text = intRemainder

    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
