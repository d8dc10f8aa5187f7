''' <summary>
''' Runs string operations on the input text when Process is clicked, with one output box per
''' operation, and Exit closes the form.
''' </summary>
Public Class Form1
	Dim mText As String
	Private Sub BtnProcess_Click(sender As Object, e As EventArgs) Handles BtnProcess.Click
		mText = TextBox1.Text
		txtLength.Text = mText.Length
		txtUpper.Text = mText.ToUpper
		txtLower.Text = mText.ToLower
		txtTrim.Text = mText.Trim
		txtInsert.Text = mText.Insert(0, "I'm studying")
		' Math.Min keeps Remove in range, so "VB" gives an empty string instead of an error.
		txtRemove.Text = mText.Remove(0, Math.Min(4, mText.Length))
		' Both arguments are clamped so start plus count stays within the length: "ab" gives start
		' 1, count 1, result "b".
		txtSubstring.Text = mText.Substring(Math.Min(1, mText.Length), Math.Min(3, Math.Max(0, mText.Length - 1)))
		txtMid.Text = Mid(mText, 1, 3) 'เริ่มที่ 1
		txtIndexOf.Text = mText.IndexOf("Pro")
		' IndexOf's number was stored as text, so the check compares against the string "-1".
		If txtIndexOf.Text = "-1" Then
			txtIndexOf.Text = "Not found..."
		End If
		If Not IsNumeric(mText) Then
			txtIsNumber.Text = "Error in number"
		Else
			txtIsNumber.Text = "This value is number"
		End If
		txtReplace.Text = mText.Replace("VB", "Visual Basic")
		txtAsc.Text = Asc("A"c)
		txtChr.Text = Chr(65)
		txtSpace.Text = Space(5) & "The End" & Space(5) & "Bye"

	End Sub

	Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
		Me.Close()
	End Sub
End Class
