''' <summary>Login, the trial dialog and both registrations.</summary>
Public Class LoginTests
    ''' <summary>
    ''' Every test starts from the schema's seed rows, which the asserts rely on: no tries counted,
    ''' Support_Data 1 so the copy is unregistered, and an admin/admin account with id 1.
    ''' </summary>
    Sub New()
        Db.Reset()
    End Sub

    <Fact>
    Sub LoginOpensTrialDialogCountingOneTry()
        Run(Sub()
                ' While the copy is unregistered, login opens the trial dialog without checking
                ' the password; Demo checks the account later.
                LogIn("admin", "admin")
                Assert.True(App.MySecurity.Visible)
                Assert.False(App.login.Visible)
                ' The seed count of 0 becomes 1 on this opening, and 30 minus 1 leaves 29 tries
                ' shown.
                Assert.Equal("Demo (Try Only : 29 )", App.MySecurity.Button2.Text)
                Assert.Equal("1", Scalar("select data_count from tbl_count where id=1"))
                Dim codes = {App.MySecurity.txt1, App.MySecurity.txt2, App.MySecurity.txt3, App.MySecurity.txt4}.Select(Function(t) t.Text)
                Assert.All(codes, Sub(code) Assert.Matches("^[A-Z0-9]{8}$", code))
            End Sub)
    End Sub

    <Fact>
    Sub ThirtiethTryExpiresDemo()
        ' With 29 tries already counted, this opening is the 30th and the demo runs out.
        Exec("update tbl_count set data_count=29 where id=1")
        Run(Sub()
                LogIn("admin", "admin")
                Assert.Equal("Demo Expired", App.MySecurity.Button2.Text)
                Assert.False(App.MySecurity.Button2.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub DemoOpensMenuForRightAccountOnly()
        Exec("insert into tbl_login(username,password) values('ravi','pass')")
        Run(Sub()
                LogIn("ravi", "wrong")
                ' Demo checks the account still typed in the hidden login form, so a wrong
                ' password gives one message and leaves the dialog up.
                App.MySecurity.Button2.PerformClick()
                Pump()
                Assert.Equal({"Wrong Username Or Password"}, Messages)
                Assert.False(App.mdi.Visible)
                Assert.True(App.MySecurity.Visible)
                App.login.TextBox2.Text = "pass"
                App.MySecurity.Button2.PerformClick()
                Pump()
                Assert.True(App.mdi.Visible)
                Assert.False(App.MySecurity.Visible)
                Assert.Equal(Scalar("select id from tbl_login where username='ravi'"), App.mdi.lblid.Text)
            End Sub)
    End Sub

    <Fact>
    Sub WrongCodesRegisterNothing()
        Run(Sub()
                LogIn("admin", "admin")
                ' A wrong key in txt5 must leave both e1 and Support_Data as seeded.
                App.MySecurity.txt5.Text = "WRONG"
                App.MySecurity.Button1.PerformClick()
                Pump()
                Assert.StartsWith("Not Valid Key Plz Contact", Messages.Single())
                Assert.Equal("", Scalar("select e1 from tbl_count where id=1"))
                Assert.Equal("1", Scalar("select support_data from tbl_support where id=1"))
            End Sub)
    End Sub

    <Fact>
    Sub RegisteredCopyGoesFromLoginToMenu()
        ' Support_Data 0 marks the copy registered, so login checks the account itself and a wrong
        ' password keeps the login window up.
        Exec("update tbl_support set support_data=0 where id=1")
        Run(Sub()
                LogIn("admin", "wrong")
                Assert.Equal({"Wrong Username Or Password"}, Messages)
                Assert.True(App.login.Visible)
                App.login.TextBox2.Text = "admin"
                App.login.Button1.PerformClick()
                Pump()
                Assert.True(App.mdi.Visible)
                Assert.False(App.login.Visible)
                Assert.Equal("1", App.mdi.lblid.Text)
                ' OpenForms is searched because reading App.MySecurity would create the very
                ' default instance being checked for.
                Assert.DoesNotContain(Application.OpenForms.OfType(Of Global.OBDARA.MySecurity), Function(f) f.Visible)
                ' The trial dialog never opened, so no try was counted.
                Assert.Equal("0", Scalar("select data_count from tbl_count where id=1"))
            End Sub)
    End Sub
End Class

''' <summary>Registration by serial.</summary>
Public Class RegistrationTests
    Sub New()
        Db.Reset()
    End Sub

    <Fact>
    Sub KeySavesSerialToChosenFile()
        ' A fresh temporary folder as the working directory makes the saved serial the only file
        ' there; the Ui timer accepts the file dialog.
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())
        IO.Directory.CreateDirectory(folder)
        Run(Sub()
                Environment.CurrentDirectory = folder
                App.RegistrationForm.Show()
                App.RegistrationForm.Button2.PerformClick()
                Pump()
                Assert.Equal("#4676767861435FGFGFHGSTWHFHVSMNJHKHK", IO.File.ReadAllText(IO.Directory.GetFiles(folder).Single()))
            End Sub)
    End Sub

    <Fact>
    Sub UnreadableBoardSerialStillLetsNoEmptyKeyRegister()
        Run(Sub()
                App.RegistrationForm.Show()
                App.RegistrationForm.Button1.PerformClick()
                Pump()
                Assert.Equal({"Serial Key Not Valid"}, Messages)
                ' Even when the board serial cannot be read, main is still written while enter
                ' stays empty after the refusal.
                Assert.NotEqual("", Scalar("select main from tbl_sr where id=1"))
                Assert.Equal("", Scalar("select enter from tbl_sr where id=1"))
            End Sub)
    End Sub
End Class
