Imports mainForm.My.MyProject

''' <summary>
''' Drives the login window through the fixture's helpers: opening it, the full login with PIN and
''' WhatsApp OTP, the error messages, the key filter on the phone field, and registration followed
''' by login. Every step runs on the form thread through AppFixture.Ui. Messages are read from the
''' shared popUp form, so each assertion sees the text that the step just before it left there.
''' </summary>
<Collection("app")>
Public Class LoginTests
    ''' <summary>
    ''' Reads the text last put into the shared popUp default instance.
    ''' </summary>
    Private Shared Function Message() As String
        Return Forms.popUp.TextBox1.Text
    End Function

    <Fact>
    Public Sub StartOpensTheLoginWindow()
        AppFixture.Ui(Sub()
            Dim login = Forms.loginFix
            login.Show()
            Assert.True(login.Visible)
            Assert.Contains("Sellezo Desktop V1.0.0", login.nameForm.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub LoginWithWhatsAppOtpSavesTheClaims()
        AppFixture.Ui(Sub()
            Dim login = AppFixture.StartLogin(AppFixture.Phone, AppFixture.Pin)
            Assert.True(login.pilihanotp.Visible)
            AppFixture.Click(login, "btnWhatsapp")
            Assert.True(login.verifOTP.Visible)
            login.txOtp.TextBox1.Text = AppFixture.LastOtp(AppFixture.Phone)
            AppFixture.Click(login, "btnKonfirmasiotp")
            ' After the OTP is confirmed, settings hold the user's phone, reseller code and name.
            ' The stored PIN differs from the typed one, while pinTersimpan keeps the typed PIN,
            ' and a bearer token is set.
            Assert.Equal(AppFixture.Phone, mainForm.My.Settings.Phone)
            Assert.Equal("SZ0001", mainForm.My.Settings.KodeReseller)
            Assert.Equal("Toko Maju", mainForm.My.Settings.Name)
            Assert.NotEqual(AppFixture.Pin, mainForm.My.Settings.pin)
            Assert.Equal(AppFixture.Pin, mainForm.PublicVar.pinTersimpan)
            Assert.False(String.IsNullOrEmpty(mainForm.PublicVar.bearerToken))
                      End Sub)
    End Sub

    <Fact>
    Public Sub WrongPinUnknownNumberAndWrongOtpShowTheirMessages()
        AppFixture.Ui(Sub()
            ' StartLogin reuses the same window each time. A wrong PIN or an unknown number stops
            ' the flow before the OTP step.
            AppFixture.StartLogin(AppFixture.Phone, "999999")
            Assert.Equal("Pin yang anda masukan salah!", Message())
            AppFixture.StartLogin("089999999999", AppFixture.Pin)
            Assert.Equal("Nomor belum terdaftar  ,pada sistem kami!", Message())
            Dim login = AppFixture.StartLogin(AppFixture.Phone, AppFixture.Pin)
            AppFixture.Click(login, "btnWhatsapp")
            ' A code made of letters cannot equal any delivered OTP.
            login.txOtp.TextBox1.Text = "XXXXXX"
            AppFixture.Click(login, "btnKonfirmasiotp")
            Assert.Equal("OTP yang anda masukan salah !", Message())
                      End Sub)
    End Sub

    <Fact>
    Public Sub NonDigitKeyInPhoneFieldIsRefused()
        AppFixture.Ui(Sub()
            Dim login = Forms.loginFix
            Dim key As New KeyPressEventArgs("a"c)
            ' The protected OnKeyPress is invoked through reflection, so the field's handler runs
            ' as if a letter were typed. Handled being true means the character is dropped.
            login.txUser.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(login.txUser, {key})
            Assert.True(key.Handled)
            Assert.Equal("Nomor Handphone hanya menerima  input dalam bentuk angka !", Message())
                      End Sub)
    End Sub

    <Fact>
    Public Sub RegisteredNumberCanLogIn()
        AppFixture.Ui(Sub()
            Dim login = AppFixture.ShowPanel("daftar")
            login.txUsaha.TextBox1.Text = "Warung Baru"
            login.txAlamat.TextBox1.Text = "Jl. Baru 2"
            login.txHape.TextBox1.Text = "085700001111"
            login.txPin.TextBox1.Text = "654321"
            login.txUlangi.TextBox1.Text = "654321"
            AppFixture.Click(login, "btnDaftar")
            Assert.Equal("Registrasi berhasil, silahkan login", Message())
            ' ShowPanel only switches which panel is visible, so the fields keep their values and
            ' the same number is sent again.
            AppFixture.ShowPanel("daftar")
            AppFixture.Click(login, "btnDaftar")
            Assert.Equal("Nomor sudah terdaftar", Message())
            ' The new account logs in with its own PIN and the OTP delivered to its number.
            AppFixture.LogIn("085700001111", "654321")
            Assert.Equal("Warung Baru", mainForm.My.Settings.Name)
                      End Sub)
    End Sub
End Class
