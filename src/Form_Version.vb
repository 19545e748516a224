''' <summary>
''' A small dialog whose close button dismisses it and whose link label opens a web page, with each
''' handler showing any exception message in a message box.
''' </summary>
Public Class Form_Version

    Private Sub BT_Close_Click(sender As Object, e As EventArgs) Handles BT_Close.Click
        Try
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub LL_HomePage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LL_HomePage.LinkClicked
        Try
            ' UseShellExecute lets the shell open the URL in the default browser rather than
            ' trying to start it as a program.
            System.Diagnostics.Process.Start(New System.Diagnostics.ProcessStartInfo("http://www.author-home.example/") With {.UseShellExecute = True})
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
