''' <summary>The menu opens each screen and each close icon comes back to it.</summary>
Public Class MenuTests
    Sub New()
        Db.Reset()
    End Sub

    <Fact>
    Sub MenuOpensEachScreenAndItsCloseIconComesBack()
        Run(Sub()
                ToMenu()
                ' check presses a menu button and expects that screen to show in place of the
                ' menu. It then clicks the screen's PictureBox2, searched through nested controls,
                ' and expects the menu back.
                Dim check = Sub(open As Button, screen As Func(Of Form))
                                open.PerformClick()
                                Pump()
                                Dim shown = screen()
                                Assert.True(shown.Visible)
                                Assert.False(App.mdi.Visible)
                                ' A picture box has no PerformClick, so Click raises OnClick by
                                ' reflection.
                                Click(shown.Controls.Find("PictureBox2", True).Single())
                                Assert.False(shown.Visible)
                                Assert.True(App.mdi.Visible)
                            End Sub
                check(App.mdi.Button1, Function() App.AddQuestionForm)
                check(App.mdi.Button2, Function() App.ReadingQuizForm)
                check(App.mdi.Button3, Function() App.roundf)
                ' RegistrationForm opens with ShowDialog, and the Ui timer closes it and records
                ' its name; the menu never hid.
                App.mdi.Button4.PerformClick()
                Assert.Equal({"RegistrationForm"}, Dialogs)
                Assert.True(App.mdi.Visible)
            End Sub)
    End Sub
End Class
