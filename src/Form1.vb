''' <summary>
''' Form with two link labels that each open a fixed web address when clicked, silently ignoring any
''' launch failure; the text box's change handler does nothing.
''' </summary>
Public Class Form1

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            ' Any exception from starting the address is caught and discarded, so a failed launch
            ' leaves the form unchanged.
            Process.Start("https://social.example/officialpage")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            ' Same pattern as the first link, with a different fixed address.
            Process.Start("https://video.example/user/channel2013")
        Catch ex As Exception
        End Try
    End Sub
End Class
