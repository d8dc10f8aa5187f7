''' <summary>
''' Collects ten numbers through input boxes into one shared array, then shows them sorted both ways
''' or shows their largest and smallest. The input handler fills the array and turns on the Sort and
''' Max/Min buttons only after all ten values arrive. Sorting reorders the shared array itself, so
''' it stays in descending order afterwards.
''' </summary>
Public Class Form1
    Dim N = 9
    ''' <summary>
    ''' With N = 9, the bounds run 0 to 9, giving ten slots.
    ''' </summary>
    Dim Digit(N) As Double

    Private Sub BtnInput_Click(sender As Object, e As EventArgs) Handles BtnInput.Click
        Dim i As Byte
        Dim INPUTS As String
        Dim MESSAGE As String = ""
        Dim ANSWER As String

        For i = 0 To N
            INPUTS = "กรอกค่าตัวเลข : ตัวที่ " & i + 1
            ' Text that is not a number asks for the same value again; Cancel or a blank answer
            ' stops the input, and the Input button stays enabled to start over.
            Do
                ANSWER = InputBox(INPUTS, "กรอกชุดตัวเลข")
                If ANSWER = "" Then Exit Sub
            Loop Until IsNumeric(ANSWER)
            ' The checked text is converted to Double on assignment.
            Digit(i) = ANSWER
            MESSAGE = MESSAGE & Format(Digit(i), "N") & vbCrLf
        Next
        TextBoxOriginal.Text = MESSAGE

        BtnInput.Enabled = False
        BtnSort.Enabled = True
        BtnMaxMin.Enabled = True

    End Sub

    Private Sub BtnSort_Click(sender As Object, e As EventArgs) Handles BtnSort.Click
        Dim MessageS1 As String = ""
        Dim MessageS2 As String = ""

        Array.Sort(Digit)
        For i = 0 To N
            MessageS1 = MessageS1 & Format(Digit(i), "N") & vbCrLf
        Next

        ' Reversing the ascending result yields descending order without a second sort.
        Array.Reverse(Digit)
        For i = 0 To N
            MessageS2 = MessageS2 & Format(Digit(i), "N") & vbCrLf
        Next

        TextBoxSort1.Text = MessageS1
        TextBoxSort2.Text = MessageS2

    End Sub

    Private Sub BtnMaxMin_Click(sender As Object, e As EventArgs) Handles BtnMaxMin.Click
        ' Starting both from the first element keeps results correct when every value is negative
        ' or positive.
        Dim iMax As Double = Digit(0)
        Dim iMin As Double = Digit(0)
        Dim i As Byte

        For i = 0 To N
            If Digit(i) > iMax Then
                iMax = Digit(i)
            End If
            If Digit(i) < iMin Then
                iMin = Digit(i)
            End If
        Next

        TextBoxMax.Text = iMax
        TextBoxMin.Text = iMin

    End Sub

End Class
