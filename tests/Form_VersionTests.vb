' Mono's Windows Forms is not safe across threads, so every test stays in this one class.
Public Class Form_VersionTests

    <Fact>
    Public Sub OpensWithTitleIconAndPictureFromResources()
        Using form As New Form_Version()
            Assert.Equal("Word 異体字入力ツール 2.00 について", form.Text)
            Assert.Equal(16, form.Icon.Width)
            Assert.Equal(40, CType(form.Controls("PictureBox1"), PictureBox).Image.Width)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheDialog()
        Dim form As New Form_Version()
        form.Show()
        CType(form.Controls("BT_Close"), Button).PerformClick()
        ' Pressing the close button on a modelessly shown form must dispose it, so the dialog
        ' closes rather than merely hiding.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub HomePageLinkThatCannotOpenShowsTheErrorAndStaysOpen()
        Using form As New Form_Version()
            form.Show()
            Dim link = CType(form.Controls("LL_HomePage"), LinkLabel)
            Dim shown = False
            ' The message box blocks inside the click handler, so this timer polls every 200 ms
            ' for any other open form, records that it appeared, closes it and stops polling so
            ' the click call can return.
            Using timer As New Timer With {.Interval = 200}
                AddHandler timer.Tick,
                    Sub()
                        For Each box As Form In Application.OpenForms
                            If box IsNot form Then
                                shown = True
                                box.Close()
                                timer.Stop()
                                Exit For
                            End If
                        Next
                    End Sub
                timer.Start()
                ' OnLinkClicked is not public, so reflection raises the first link's click as a
                ' user click would, running the form's handler on this thread.
                GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                    Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
            End Using
            Assert.True(shown)
            ' Once the extra window is dismissed, the version form itself must remain undisposed
            ' and visible.
            Assert.False(form.IsDisposed)
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
