''' <summary>
''' Each of the five buttons opens its own screen as a modal dialog and waits until it closes. The
''' Using block then disposes that form, so every click builds a fresh instance and nothing carries
''' over from an earlier visit.
''' </summary>
Public Class MainMenu
    Private Sub cmdMenu1_Click(sender As Object, e As EventArgs) Handles cmdMenu1.Click
        Using f As New Menu1
            f.ShowDialog()
        End Using
    End Sub

    Private Sub cmdMenu2_Click(sender As Object, e As EventArgs) Handles cmdMenu2.Click
        Using f As New Menu2
            f.ShowDialog()
        End Using
    End Sub

    Private Sub cmdMenu3_Click(sender As Object, e As EventArgs) Handles cmdMenu3.Click
        Using f As New Menu3
            f.ShowDialog()
        End Using
    End Sub

    Private Sub cmdMenu4_Click(sender As Object, e As EventArgs) Handles cmdMenu4.Click
        Using f As New Menu4
            f.ShowDialog()
        End Using
    End Sub

    Private Sub cmdMenu5_Click(sender As Object, e As EventArgs) Handles cmdMenu5.Click
        Using f As New Menu5
            f.ShowDialog()
        End Using
    End Sub
End Class
