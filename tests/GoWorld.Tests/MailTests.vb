''' <summary>Job 6: My Mail, the mailbox icon with a chosen service or a custom address.</summary>
Public Class MailTests

    <Fact>
    Public Sub CustomAddressAndChosenService()
        App.Run(Sub()
                    Dim main = App.Start()
                    Const hint = "my mail has not been configured. to configure, right click the mail box icon"
                    ' hints counts how many times the exact hint has been spoken. Later clicks can
                    ' then be shown to have spoken it again, or not.
                    Dim hints = Function() App.Spoken().Where(Function(s) s = hint).Count()
                    App.MouseUp(main.PicMailBox)
                    Assert.True(App.WaitFor(Function() hints() = 1))
                    ' The address is padded with spaces. It is saved trimmed, and the choice file
                    ' becomes "custom".
                    main.ContextMyMailURL.Text = " mymail.com "
                    main.ContextMailSave.PerformClick()
                    Assert.True(App.Said("saved"))
                    Assert.Equal({"mymail.com", "custom"}, {App.Read("MyMailURL.txt"), App.Read("MyMailChoice.txt")})
                    App.MouseUp(main.PicMailBox)
                    ' The count still being 1 afterwards shows that the click made with a custom
                    ' address did not speak the hint.
                    main.ContextMailRemove.PerformClick()
                    Assert.True(App.Said("removed"))
                    ' Removing writes the placeholder "MyMail URL" back into the file rather than
                    ' deleting it.
                    Assert.Equal("MyMail URL", App.Read("MyMailURL.txt"))
                    Assert.Equal(1, hints())
                    App.MouseUp(main.PicMailBox)
                    ' With the address removed, the next click speaks the hint again, raising the
                    ' count to 2, and the form stays visible.
                    Assert.True(App.WaitFor(Function() hints() = 2))
                    Assert.True(main.Top >= 0)
                    ' Picking Gmail saves "gmail", so the following click launches at once and the
                    ' hint count stays at 2.
                    main.GoogleMailGmailToolStripMenuItem.PerformClick()
                    Assert.Equal("gmail", App.Read("MyMailChoice.txt"))
                    App.MouseUp(main.PicMailBox)
                    Assert.True(main.Top < 0)
                    Assert.Equal(2, hints())
                End Sub)
    End Sub
End Class
