Imports RestSharp
Imports Newtonsoft.Json
Imports Newtonsoft
''' <summary>
''' Runs a login window with four panels, login, pilihanotp, verifOTP and daftar, which the handlers
''' switch between as the user moves from sign-in or registration through OTP delivery to OTP
''' verification. Each text box shows a grey hint set in the Load handler. Focus or a click clears
''' the hint and turns the text black, and leaving an empty box puts the hint back. Enter moves
''' focus along a fixed chain or clicks the panel's submit button. Requests are built as JObject
''' bodies inside a MyParameters object and sent through fungsiAuth (awaited) or fungsiAuth2, and
''' the JSON replies are read with late-bound GetValue calls. The OTP id returned by login is kept
''' in idOtp and reused by the OTP send and verify handlers, and a verify reply with a token leads
''' to storing the token and claims in My.Settings before the next form opens.
''' </summary>
Public Class loginFix
    ''' <summary>
    ''' True only between a MouseDown and a MouseUp on header or nameForm; MouseMove moves the form
    ''' only while it is set.
    ''' </summary>
    Dim drag As Boolean = False
    ''' <summary>
    ''' Cursor position in the pressed control's coordinates, captured at MouseDown and subtracted
    ''' on every move so the form keeps the same offset under the cursor.
    ''' </summary>
    Dim start_point As New Point(0, 0)
    ''' <summary>
    ''' The three drag handlers are shared by nameForm and header, so either one can be used to grab
    ''' the window.
    ''' </summary>
    Private Sub header_MouseDown(sender As Object, e As MouseEventArgs) Handles nameForm.MouseDown, header.MouseDown
        drag = True
        start_point = New Point(e.X, e.Y)
    End Sub

    Private Sub header_MouseMove(sender As Object, e As MouseEventArgs) Handles nameForm.MouseMove, header.MouseMove
        If drag Then
            ' The event point is converted to screen coordinates and the grab offset is
            ' subtracted. For example, grabbed at (40,10) with p now at (540,310), the form moves
            ' to (500,300).
            Dim p As Point = PointToScreen(e.Location)
            Me.Location = New Point(p.X - start_point.X, p.Y - start_point.Y)
        End If
    End Sub

    Private Sub header_MouseUp(sender As Object, e As MouseEventArgs) Handles nameForm.MouseUp, header.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' The hint is recognised by substring, not equality: any text containing "Nomor" counts as the
    ''' hint and is wiped. Typed text can't contain it, because txUser_KeyPress only lets digits,
    ''' '.', backspace and Enter through.
    ''' </summary>
    Private Sub txUser_MouseClick(sender As Object, e As MouseEventArgs) Handles txUser.MouseClick
        If (Me.txUser.TextBox1.Text.Trim().Contains("Nomor")) Then
            Me.txUser.TextBox1.Text = ""
            Me.txUser.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txUser_Click(sender As Object, e As EventArgs) Handles txUser.Click
        If (Me.txUser.TextBox1.Text.Trim().Contains("Nomor")) Then
            Me.txUser.TextBox1.Text = ""
            Me.txUser.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txUser_Leave(sender As Object, e As EventArgs) Handles txUser.Leave
        ' Restores the grey hint when the box is left empty or still holds the hint, so the field
        ' does not stay blank and uncoloured.
        If (Me.txUser.TextBox1.Text = "" Or Me.txUser.TextBox1.Text.Trim.Contains("Nomor")) Then
            Me.txUser.TextBox1.Text = "Nomor Handphone"
            Me.txUser.TextBox1.ForeColor = Color.Silver

        End If
    End Sub
    Private Sub txUser_KeyDown(sender As Object, e As KeyEventArgs) Handles txUser.KeyDown
        ' Enter moves focus to the PIN box, whose Enter handler then clears its hint and turns on
        ' masking.
        If e.KeyCode = Keys.Enter Then

            Me.txPass.TextBox1.Select()

        End If
    End Sub
    Private Sub txUser_Enter(sender As Object, e As EventArgs) Handles txUser.Enter
        ' This checks the full hint text, while the click handlers only check for "Nomor"; both
        ' match the hint set at load.
        If (Me.txUser.TextBox1.Text.Trim.Contains("Nomor Handphone")) Then
            Me.txUser.TextBox1.Text = ""
            Me.txUser.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    '---------Pass --------
    Private Sub txPass_MouseClick(sender As Object, e As MouseEventArgs) Handles txPass.MouseClick
        ' Unlike the other click handlers, this one also fires on an empty box, so '*' masking is
        ' switched on even when no hint is present.
        If (Me.txPass.TextBox1.Text.Trim().Contains("Pin") Or Me.txPass.TextBox1.Text = "") Then
            Me.txPass.TextBox1.Text = ""
            Me.txPass.TextBox1.PasswordChar = "*"
            Me.txPass.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txPass_Click(sender As Object, e As EventArgs) Handles txPass.Click
        If (Me.txPass.TextBox1.Text.Trim().Contains("Pin")) Then
            Me.txPass.TextBox1.Text = ""
            Me.txPass.TextBox1.PasswordChar = "*"
            Me.txPass.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txPass_Leave(sender As Object, e As EventArgs) Handles txPass.Leave
        ' Setting PasswordChar to Nothing gives the null char, which turns masking off so the
        ' "Pin" hint is readable. The Enter and click handlers switch '*' back on when they clear
        ' it.
        If (Me.txPass.TextBox1.Text = "" Or Me.txPass.TextBox1.Text.Trim.Contains("Pin")) Then
            Me.txPass.TextBox1.PasswordChar = Nothing
            Me.txPass.TextBox1.Text = "Pin"
            Me.txPass.TextBox1.ForeColor = Color.Silver
        End If
    End Sub
    Private Sub txPass_Enter(sender As Object, e As EventArgs) Handles txPass.Enter
        If (Me.txPass.TextBox1.Text.Trim().Contains("Pin")) Then
            Me.txPass.TextBox1.Text = ""
            Me.txPass.TextBox1.PasswordChar = "*"
            Me.txPass.TextBox1.ForeColor = Color.Black
        End If

    End Sub
    '--------------------------------pillihan otp 
    Private Sub txotp_Enter(sender As Object, e As EventArgs) Handles txOtp.Enter
        ' The OTP box is cleared when its text contains any "X", which matches the "XXXXXX" hint
        ' set at load. No Leave handler restores that hint.
        If (Me.txOtp.TextBox1.Text.Trim().Contains("X")) Then
            Me.txOtp.TextBox1.Text = ""
            Me.txOtp.TextBox1.ForeColor = Color.Black

        End If
    End Sub
    'side code
    Private Sub txPass_KeyDown(sender As Object, e As KeyEventArgs) Handles txPass.KeyDown
        ' Enter in the PIN box submits the login through btnLogin, and Handled stops the text box
        ' from processing the key any further.
        If (e.KeyCode = Keys.Enter) Then
            btnLogin.PerformClick()
            e.Handled = True

        End If
    End Sub

    Private Sub txUlangi_MouseClick(sender As Object, e As MouseEventArgs) Handles txUlangi.MouseClick
        ' The registration boxes follow the same hint pattern as the login boxes, each with its
        ' own hint string from the Load handler.
        If (Me.txUlangi.TextBox1.Text.Trim().Contains("Ulangi PIN anda")) Then
            Me.txUlangi.TextBox1.Text = ""
            Me.txUlangi.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txUlangi_Click(sender As Object, e As EventArgs) Handles txUlangi.Click
        If (Me.txUlangi.TextBox1.Text.Trim().Contains("Ulangi PIN anda")) Then
            Me.txUlangi.TextBox1.Text = ""
            Me.txUlangi.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txUlangi_Leave(sender As Object, e As EventArgs) Handles txUlangi.Leave
        If (Me.txUlangi.TextBox1.Text = "" Or Me.txUlangi.TextBox1.Text.Trim.Contains("Ulangi PIN anda")) Then
            Me.txUlangi.TextBox1.Text = "Ulangi PIN anda"
            Me.txUlangi.TextBox1.ForeColor = Color.Silver

        End If
    End Sub
    Private Sub txUlangi_KeyDown(sender As Object, e As KeyEventArgs) Handles txUlangi.KeyDown
        ' This is the last box of the registration Enter chain txUsaha → txAlamat → txHape → txPin
        ' → txUlangi, and Enter here submits through btnDaftar.
        If e.KeyCode = Keys.Enter Then
            btnDaftar.PerformClick()
        End If
    End Sub
    Private Sub txUlangi_Enter(sender As Object, e As EventArgs) Handles txUlangi.Enter
        If (Me.txUlangi.TextBox1.Text.Trim.Contains("Ulangi PIN anda")) Then
            Me.txUlangi.TextBox1.Text = ""
            Me.txUlangi.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    '-------------------pin-------------
    Private Sub txPin_MouseClick(sender As Object, e As MouseEventArgs) Handles txPin.MouseClick
        If (Me.txPin.TextBox1.Text.Trim().Contains("PIN anda")) Then
            Me.txPin.TextBox1.Text = ""
            Me.txPin.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txPin_Click(sender As Object, e As EventArgs) Handles txPin.Click
        If (Me.txPin.TextBox1.Text.Trim().Contains("PIN anda")) Then
            Me.txPin.TextBox1.Text = ""
            Me.txPin.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txPin_Leave(sender As Object, e As EventArgs) Handles txPin.Leave
        If (Me.txPin.TextBox1.Text = "" Or Me.txPin.TextBox1.Text.Trim.Contains("PIN anda")) Then
            Me.txPin.TextBox1.Text = "PIN anda"
            Me.txPin.TextBox1.ForeColor = Color.Silver

        End If
    End Sub
    Private Sub txPin_KeyDown(sender As Object, e As KeyEventArgs) Handles txPin.KeyDown
        ' Enter hands focus to the repeat-PIN box in the registration chain.
        If e.KeyCode = Keys.Enter Then
            Me.txUlangi.TextBox1.Select()
        End If
    End Sub
    Private Sub txPin_Enter(sender As Object, e As EventArgs) Handles txPin.Enter
        If (Me.txPin.TextBox1.Text.Trim.Contains("PIN anda")) Then
            Me.txPin.TextBox1.Text = ""
            Me.txPin.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    '------------Nomor Hape  ---------------
    Private Sub txHape_MouseClick(sender As Object, e As MouseEventArgs) Handles txHape.MouseClick
        If (Me.txHape.TextBox1.Text.Trim().Contains("Masukan nomor HP anda")) Then
            Me.txHape.TextBox1.Text = ""
            Me.txHape.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txHape_Click(sender As Object, e As EventArgs) Handles txHape.Click
        If (Me.txHape.TextBox1.Text.Trim().Contains("Masukan nomor HP anda")) Then
            Me.txHape.TextBox1.Text = ""
            Me.txHape.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txHape_Enter(sender As Object, e As EventArgs) Handles txHape.Enter
        If (Me.txHape.TextBox1.Text.Trim.Contains("Masukan nomor HP anda")) Then
            Me.txHape.TextBox1.Text = ""
            Me.txHape.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txHape_Leave(sender As Object, e As EventArgs) Handles txHape.Leave
        If (Me.txHape.TextBox1.Text = "" Or Me.txHape.TextBox1.Text.Trim.Contains("Masukan nomor HP anda")) Then
            Me.txHape.TextBox1.Text = "Masukan nomor HP anda"
            Me.txHape.TextBox1.ForeColor = Color.Silver

        End If
    End Sub
    Private Sub txHape_KeyDown(sender As Object, e As KeyEventArgs) Handles txHape.KeyDown
        ' Enter moves on to the PIN box; txAlamat's KeyDown leads here and txPin's leads onward.
        If e.KeyCode = Keys.Enter Then
            Me.txPin.TextBox1.Select()
        End If
    End Sub

    '--------usaha---------
    Private Sub txUsaha_MouseClick(sender As Object, e As MouseEventArgs) Handles txUsaha.MouseClick
        If (Me.txUsaha.TextBox1.Text.Trim().Contains("Masukan nama usaha anda")) Then
            Me.txUsaha.TextBox1.Text = ""
            Me.txUsaha.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txUsaha_Enter(sender As Object, e As EventArgs) Handles txUsaha.Enter
        If (Me.txUsaha.TextBox1.Text.Trim.Contains("Masukan nama usaha anda")) Then
            Me.txUsaha.TextBox1.Text = ""
            Me.txUsaha.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txUsaha_Click(sender As Object, e As EventArgs) Handles txUsaha.Click
        If (Me.txUsaha.TextBox1.Text.Trim().Contains("Masukan nama usaha anda")) Then
            Me.txUsaha.TextBox1.Text = ""
            Me.txUsaha.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txUsaha_Leave(sender As Object, e As EventArgs) Handles txUsaha.Leave
        If (Me.txUsaha.TextBox1.Text = "" Or Me.txUsaha.TextBox1.Text.Trim.Contains("Masukan nama usaha anda")) Then
            Me.txUsaha.TextBox1.Text = "Masukan nama usaha anda"
            Me.txUsaha.TextBox1.ForeColor = Color.Silver

        End If
    End Sub
    Private Sub txUsaha_KeyDown(sender As Object, e As KeyEventArgs) Handles txUsaha.KeyDown
        ' This is the first step of the registration Enter chain.
        If e.KeyCode = Keys.Enter Then
            Me.txAlamat.TextBox1.Select()
        End If
    End Sub
    '--------alamat---------
    Private Sub txAlamat_MouseClick(sender As Object, e As MouseEventArgs) Handles txAlamat.MouseClick
        If (Me.txAlamat.TextBox1.Text.Trim().Contains("Masukan alamat anda")) Then
            Me.txAlamat.TextBox1.Text = ""
            Me.txAlamat.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txAlamat_Click(sender As Object, e As EventArgs) Handles txAlamat.Click
        If (Me.txAlamat.TextBox1.Text.Trim().Contains("Masukan alamat anda")) Then
            Me.txAlamat.TextBox1.Text = ""
            Me.txAlamat.TextBox1.ForeColor = Color.Black
        End If
    End Sub
    Private Sub txAlamat_Leave(sender As Object, e As EventArgs) Handles txAlamat.Leave
        If (Me.txAlamat.TextBox1.Text = "" Or Me.txAlamat.TextBox1.Text.Trim.Contains("Masukan alamat anda")) Then
            Me.txAlamat.TextBox1.Text = "Masukan alamat anda"
            Me.txAlamat.TextBox1.ForeColor = Color.Silver

        End If
    End Sub
    Private Sub txAlamat_KeyDown(sender As Object, e As KeyEventArgs) Handles txAlamat.KeyDown
        ' Enter moves focus from the address box to the phone box.
        If e.KeyCode = Keys.Enter Then
            Me.txHape.TextBox1.Select()
        End If
    End Sub
    'Control Program
    Private Sub minimizeIcon_MouseClick(sender As Object, e As MouseEventArgs) Handles minimizeIcon.MouseClick
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub CloseIcon_MouseClick(sender As Object, e As MouseEventArgs) Handles CloseIcon.MouseClick
        Me.Close()
    End Sub

    Private Sub CloseIcon_MouseHover(sender As Object, e As EventArgs) Handles CloseIcon.MouseHover
        ' Hover and leave work as a pair. Leave restores a fixed RGB colour rather than a saved
        ' original, so a designer change to the icons' BackColor must be mirrored in both
        ' MouseLeave handlers.
        CloseIcon.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub CloseIcon_MouseLeave(sender As Object, e As EventArgs) Handles CloseIcon.MouseLeave
        CloseIcon.BackColor = Color.FromArgb(167, 204, 237)
    End Sub

    Private Sub minimizeIcon_MouseHover(sender As Object, e As EventArgs) Handles minimizeIcon.MouseHover
        minimizeIcon.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub minimizeIcon_MouseLeave(sender As Object, e As EventArgs) Handles minimizeIcon.MouseLeave
        minimizeIcon.BackColor = Color.FromArgb(167, 204, 237)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)
        ' Each panel switch sets all four Visible flags, so exactly one panel shows. Button1,
        ' Button2 and Button3 differ only in which panel that is.
        login.Visible = False
        pilihanotp.Visible = False
        verifOTP.Visible = True
        daftar.Visible = False
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        login.Visible = False
        pilihanotp.Visible = True
        verifOTP.Visible = False
        daftar.Visible = False
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)
        login.Visible = False
        pilihanotp.Visible = False
        verifOTP.Visible = True
        daftar.Visible = False
    End Sub
    'Method Program
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The link on the login panel opens the registration panel.
        login.Visible = False
        pilihanotp.Visible = False
        verifOTP.Visible = False
        daftar.Visible = True
    End Sub
    'cegah kode wrong input

    Private Sub txUser_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txUser.KeyPress
        ' IsNumeric on a single character passes the digits. The characters '.', backspace and
        ' carriage return are let through too, so editing and the Enter key still work. Any other
        ' key shows a message, and Handled=True drops the character.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Or e.KeyChar = vbCr) Then
            callMsgbox("Nomor Handphone hanya menerima  input dalam bentuk angka !", "Informasi", "info", "OKE")
            e.Handled = True

        End If

    End Sub
    Private Sub txPass_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txPass.KeyPress
        ' Same filter as txUser_KeyPress, applied to the login PIN box.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Or e.KeyChar = vbCr) Then
            callMsgbox("Pin hanya menerima input   dalam bentuk angka !", "PeringInformasiatan", "info", "OKE")
            e.Handled = True

        End If
    End Sub
    Private Sub txHape_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txHape.KeyPress
        ' Same filter as txUser_KeyPress, applied to the registration phone box.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Or e.KeyChar = vbCr) Then
            callMsgbox("Nomor Handphone hanya menerima  input dalam bentuk angka !", "Informasi", "info", "OKE")
            e.Handled = True

        End If
    End Sub
    Private Sub txPin_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txPin.KeyPress
        ' Same filter as txUser_KeyPress, applied to the registration PIN box.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Or e.KeyChar = vbCr) Then
            callMsgbox("Pin hanya menerima input   dalam bentuk angka !", "Informasi", "info", "OKE")
            e.Handled = True

        End If
    End Sub
    Private Sub txUlangi_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txUlangi.KeyPress
        ' Same filter as txUser_KeyPress, applied to the repeat-PIN box.
        If Not (IsNumeric(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = vbBack Or e.KeyChar = vbCr) Then
            callMsgbox("Pin hanya menerima input   dalam bentuk angka !", "Informasi", "info", "OKE")
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Sends the five registration fields to the register path and reports the server's message. On
    ''' status 200 it returns the user to the login panel; otherwise the daftar panel stays open.
    ''' </summary>
    Private Sub btnDaftar_Click(sender As Object, e As EventArgs) Handles btnDaftar.Click
        Dim data As Newtonsoft.Json.Linq.JObject
        Dim myparam As MyParameters
        Dim jsonHasil As Object

        Try
            ' The button is disabled while the request runs. It is re-enabled after the Try on
            ' every path, because the Catch swallows every exception.
            Me.btnDaftar.Enabled = False
            ' Field values are sent as they stand, so an untouched box sends its hint text. PIN
            ' and repeat PIN are not compared before sending.
            data = New Newtonsoft.Json.Linq.JObject(New Newtonsoft.Json.Linq.JProperty("NamaUsaha", Me.txUsaha.TextBox1.Text), New Newtonsoft.Json.Linq.JProperty("Alamat", Me.txAlamat.TextBox1.Text), New Newtonsoft.Json.Linq.JProperty("NoHandphone", Me.txHape.TextBox1.Text), New Newtonsoft.Json.Linq.JProperty("Pin", Me.txPin.TextBox1.Text), New Newtonsoft.Json.Linq.JProperty("UlangiPin", Me.txUlangi.TextBox1.Text))
            myparam = New MyParameters()
            myparam.path = "/api/v1/auth/register"
            myparam.url = AuthSvc
            myparam.body = JsonConvert.SerializeObject(data)
            myparam.aksi = "daftar"
            ' fungsiAuth2 is called without Await, and its string result is parsed into a JObject
            ' that is then read through late binding.
            jsonHasil = JsonConvert.DeserializeObject(fungsiAuth2(myparam))
            ' Success means the reply's statusCode, as text, equals "200". A reply without
            ' statusCode makes GetValue return Nothing and ToString throw, which lands in the
            ' Catch with the generic maintenance message.
            If (jsonHasil.GetValue("statusCode").ToString = "200") Then
                ' On success the login panel is shown so the new number can sign in; the server's
                ' own message text is shown in both branches.
                Me.login.Visible = True
                Me.daftar.Visible = False
                callMsgbox(jsonHasil.GetValue("message").ToString(), "Registrasi berhasil", "info", "OKE")
            Else
                callMsgbox(jsonHasil.GetValue("message").ToString(), "Peringatan registrasi error ", "info", "OKE")
            End If
        Catch ex1 As Exception
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Peringatan registrasi error ", "info", "OKE")
        End Try
        Me.btnDaftar.Enabled = True
    End Sub
    Private Async Sub loginFix_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every exception in this handler is swallowed, so a failure part way through leaves the
        ' later hints unset with no message.
        Try

            Me.PictureBox3.Select()
            ' The title keeps its designer text and gets " - " plus nameApp appended.
            Me.nameForm.Text = Me.nameForm.Text + " - " & nameApp
            ' These hint strings are what the focus and click handlers match with Contains.
            ' Changing one here needs the matching test changed too; for example, the phone hint
            ' must still contain "Nomor".
            Me.txUser.TextBox1.Text = "Nomor Handphone"
            Me.txPass.TextBox1.Text = "Pin"
            Me.txPass.TextBox1.ForeColor = Color.Silver
            Me.txUser.TextBox1.ForeColor = Color.Silver
            ' The OTP box gets a large, bold, centred font, and its grey "XXXXXX" hint is cleared
            ' by txotp_Enter.
            Me.txOtp.TextBox1.Font = New Font("Arial", 26, FontStyle.Bold)
            Me.txOtp.TextBox1.ForeColor = Color.Silver
            Me.txOtp.TextBox1.Text = "XXXXXX"
            Me.txOtp.TextBox1.TextAlign = HorizontalAlignment.Center
            'registrasi setting
            Me.txUsaha.TextBox1.Text = "Masukan nama usaha anda"
            Me.txAlamat.TextBox1.Text = "Masukan alamat anda"
            Me.txHape.TextBox1.Text = "Masukan nomor HP anda"
            Me.txPin.TextBox1.Text = "PIN anda"
            Me.txUlangi.TextBox1.Text = "Ulangi PIN anda"

            Me.txUsaha.TextBox1.ForeColor = Color.Silver
            Me.txAlamat.TextBox1.ForeColor = Color.Silver
            Me.txHape.TextBox1.ForeColor = Color.Silver
            Me.txPin.TextBox1.ForeColor = Color.Silver
            Me.txUlangi.TextBox1.ForeColor = Color.Silver
        Catch ex As Exception

        End Try
    End Sub

    Private Async Sub btnKonfirmasiotp_ClickAsync(sender As Object, e As EventArgs)
        Try

        Catch ex As Exception

        End Try
    End Sub
    '===========================================================================================================================================================================================-
    Private Async Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        Dim data As Newtonsoft.Json.Linq.JObject
        Dim myparam As MyParameters
        Dim returns As String
        Dim jsonHasil As Object
        Dim dataOtp As Object
        Dim msg As String
        Dim otpId As String
        Dim pesanotp As String
        Dim requireOTP As Object

        ' Posts the phone number and PIN to the login path. A 200 reply that asks for an OTP moves
        ' to the pilihanotp panel, and any other reply is turned into a user message.
        Try
            ' The button is disabled during the awaited request, so repeated Enter presses in
            ' txPass don't post again until the reply is handled.
            Me.btnLogin.Enabled = False
            data = New Newtonsoft.Json.Linq.JObject(New Newtonsoft.Json.Linq.JProperty("NoHandphone", Me.txUser.TextBox1.Text), New Newtonsoft.Json.Linq.JProperty("Pin", Me.txPass.TextBox1.Text))
            myparam = New MyParameters()
            myparam.path = "/api/v1/auth/login"
            myparam.url = AuthSvc
            myparam.body = JsonConvert.SerializeObject(data)
            myparam.aksi = "login"
            returns = Await fungsiAuth(myparam)
            jsonHasil = JsonConvert.DeserializeObject(returns)
            ' statusCode is compared as text; a missing field throws and is caught by the outer
            ' Catch.
            If (jsonHasil.GetValue("statusCode").ToString = "200") Then
                ' The "data" field is a nested object. Its ToString gives JSON text, which is
                ' parsed again so that otpId and requireOTP can be read.
                pesanotp = jsonHasil.GetValue("data").ToString()
                dataOtp = JsonConvert.DeserializeObject(pesanotp)
                otpId = dataOtp.GetValue("otpId").ToString()
                requireOTP = dataOtp.GetValue("requireOTP")

                ' The OTP step happens only when otpId is non-empty and requireOTP is true. A 200
                ' reply that fails either test changes no panel and shows no message, leaving the
                ' login panel with the button re-enabled.
                If (Not otpId = "" And Not IsDBNull(otpId)) And requireOTP = True Then
                    ' On the OTP path the typed PIN is also copied into PinTransaksi.
                    Me.login.Visible = False
                    Me.pilihanotp.Visible = True
                    Me.verifOTP.Visible = False
                    Me.daftar.Visible = False
                    ' idOtp keeps the OTP id for btnWhatsapp_Click, btnSMS_Click and
                    ' btnKonfirmasiotp_Click, which send it as OTPId.
                    Me.idOtp.Text = otpId
                    'additional aksi
                    PinTransaksi = Me.txPass.TextBox1.Text
                End If

            Else
                ' Error replies are classified by case-insensitive substrings of message, tested
                ' in order, so text containing "invalid" wins over the later checks. Unmatched
                ' text gets the fallback message. A reply with no message throws on ToString and
                ' shows the connection message instead.
                Try
                    msg = jsonHasil.GetValue("message").ToString()
                    If (msg.ToLower().Contains("invalid")) Then
                        callMsgbox("Mohon priksa kembali nomor handphone dan pin anda !", "Peringatan login error ", "info", "OKE")
                    ElseIf (msg.ToLower().Contains("not registered")) Then
                        callMsgbox("Nomor belum terdaftar  ,pada sistem kami!", "Peringatan login error ", "info", "OKE")
                    ElseIf (msg.ToLower().Contains("pin does not match")) Then
                        callMsgbox("Pin yang anda masukan salah!", "Peringatan login error ", "info", "OKE")
                    Else
                        callMsgbox("Silahkan hubungi CS Sellezo Pulsa!", "Peringatan login error ", "info", "OKE")
                    End If
                Catch ex As Exception
                    callMsgbox("Mohon periksa koneksi internet anda!", "Sellezo error ", "info", "OKE")

                End Try

            End If
        Catch ex1 As Exception
            ' Reached when fungsiAuth throws, the reply is not JSON, or statusCode or the 200
            ' reply's otpId is missing.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Peringatan login error ", "info", "OKE")
        End Try
        ' Runs on every path, because both Catch blocks swallow their exceptions.
        Me.btnLogin.Enabled = True

    End Sub

    ''' <summary>
    ''' Asks the server to deliver the OTP for the id in idOtp. Only status 200 moves to the
    ''' verifOTP panel, and any other status shows the fallback message. The button stays enabled
    ''' while the request is awaited.
    ''' </summary>
    Private Async Sub btnWhatsapp_Click(sender As Object, e As EventArgs) Handles btnWhatsapp.Click
        Dim data As Newtonsoft.Json.Linq.JObject
        Dim myparam As MyParameters
        Dim returns As String
        Dim jsonHasil As Object

        Try
            data = New Newtonsoft.Json.Linq.JObject(New Newtonsoft.Json.Linq.JProperty("OTPId", Me.idOtp.Text), New Newtonsoft.Json.Linq.JProperty("Method", "WhatsApp"))
            myparam = New MyParameters()
            myparam.path = "/api/v1/auth/sendotp"
            myparam.url = AuthSvc
            myparam.body = JsonConvert.SerializeObject(data)
            myparam.aksi = "selectsender"
            returns = Await fungsiAuth(myparam)
            jsonHasil = JsonConvert.DeserializeObject(returns)
            If (jsonHasil.GetValue("statusCode").ToString = "200") Then
                Me.login.Visible = False
                Me.pilihanotp.Visible = False
                Me.verifOTP.Visible = True
                Me.daftar.Visible = False
            Else
                callMsgbox("Silahkan hubungi CS Sellezo Pulsa!", "Peringatan  login error ", "info", "OKE")
            End If
        Catch ex1 As Exception
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Peringatan login error ", "info", "OKE")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same sendotp flow as btnWhatsapp_Click: status 200 moves to verifOTP, and
    ''' anything else shows the fallback message under its own captions.
    ''' </summary>
    Private Async Sub btnSMS_Click(sender As Object, e As EventArgs) Handles btnSMS.Click
        Dim data As Newtonsoft.Json.Linq.JObject
        Dim myparam As MyParameters
        Dim returns As String
        Dim jsonHasil As Object

        Try
            data = New Newtonsoft.Json.Linq.JObject(New Newtonsoft.Json.Linq.JProperty("OTPId", Me.idOtp.Text), New Newtonsoft.Json.Linq.JProperty("Method", "WhatsApp"))
            myparam = New MyParameters()
            myparam.path = "/api/v1/auth/sendotp"
            myparam.url = AuthSvc
            myparam.body = JsonConvert.SerializeObject(data)
            myparam.aksi = "selectsender"
            returns = Await fungsiAuth(myparam)
            jsonHasil = JsonConvert.DeserializeObject(returns)
            If (jsonHasil.GetValue("statusCode").ToString = "200") Then
                Me.login.Visible = False
                Me.pilihanotp.Visible = False
                Me.verifOTP.Visible = True
                Me.daftar.Visible = False
            Else
                callMsgbox("Silahkan hubungi CS Sellezo Pulsa!", "Sellezo error ", "info", "OKE")
            End If
        Catch ex1 As Exception
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Sellezo error ", "info", "OKE")
        End Try
    End Sub

    ''' <summary>
    ''' Verifies the typed OTP against the id in idOtp. When the reply carries a token, it stores
    ''' the token, fetches the claims, saves them to My.Settings and opens the next form; otherwise
    ''' it explains the failure from the reply's status and message.
    ''' </summary>
    Private Async Sub btnKonfirmasiotp_Click(sender As Object, e As EventArgs) Handles btnKonfirmasiotp.Click
        Dim data As Newtonsoft.Json.Linq.JObject
        Dim myparam As MyParameters
        Dim verifyreceived As String
        Dim verifycode As Object
        Dim valueclaim As MyParameters
        Dim myclaim As String
        Dim listobject As Object
        Dim datas As String
        Dim objectdatas As Object
        Try

            ' Both the id and the code are trimmed, so stray spaces around the typed OTP don't
            ' reach the server.
            data = New Newtonsoft.Json.Linq.JObject(New Newtonsoft.Json.Linq.JProperty("OTPId", Me.idOtp.Text.Trim), New Newtonsoft.Json.Linq.JProperty("OTP", Me.txOtp.TextBox1.Text.Trim))
            myparam = New MyParameters()
            myparam.path = "/api/v1/auth/verifyotp"
            myparam.url = AuthSvc
            myparam.body = JsonConvert.SerializeObject(data)
            myparam.aksi = "verify"
            verifyreceived = Await fungsiAuth(myparam)
            verifycode = JsonConvert.DeserializeObject(verifyreceived)
            ' pinTersimpan takes the login PIN box's text before the reply is checked, so it is
            ' set even when verification fails.
            pinTersimpan = Me.txPass.TextBox1.Text
            Try
                ' Success is detected by the token field alone. When it is missing, GetValue
                ' returns Nothing, ToString throws and control moves to the Catch below, which
                ' reads statusCode and message.
                My.Settings.token = verifycode.GetValue("token").ToString
                ' The token is stored in both settings and bearerToken before the claims request
                ' is made.
                bearerToken = verifycode.GetValue("token").ToString
                Try
                    'claim request value
                    valueclaim = New MyParameters()
                    valueclaim.path = "/api/v1/auth/claims"

                    valueclaim.url = AuthSvc
                    valueclaim.body = "GET"
                    valueclaim.aksi = "claim"
                    myclaim = Await fungsiAuth(valueclaim)
                    listobject = JsonConvert.DeserializeObject(myclaim)
                    ' A reply that parses to Nothing shows the network message, and Return then
                    ' leaves before either My.Settings.Save, so the token assigned above is not
                    ' saved on this path.
                    If IsNothing(listobject) Then
                        callMsgbox("Mohon periksa kembali koneksi jaringan internet anda", "Sellezo Display Error", "info", "OKE")
                        Return
                    End If

                    ' claims is itself an object, so its JSON text is parsed again and each key is
                    ' copied into My.Settings. A missing key throws into the ex2 Catch, keeping
                    ' the values copied so far, which the Save after that Catch still persists.
                    datas = listobject.GetValue("claims").ToString
                    objectdatas = JsonConvert.DeserializeObject(datas)

                    My.Settings.Phone = objectdatas.GetValue("sellezo:Phone").ToString
                    My.Settings.Name = objectdatas.GetValue("sellezo:Name").ToString
                    My.Settings.Id = objectdatas.GetValue("sellezo:Id").ToString
                    My.Settings.KodeReseller = objectdatas.GetValue("sellezo:KodeReseller").ToString
                    My.Settings.Level = objectdatas.GetValue("sellezo:Level").ToString
                    My.Settings.SessionId = objectdatas.GetValue("sellezo:SessionId").ToString
                    My.Settings.exp = objectdatas.GetValue("exp").ToString
                    My.Settings.iss = objectdatas.GetValue("iss").ToString
                    My.Settings.Save()
                    ' kunciApp picks which form comes next, and this form is hidden rather than
                    ' closed once that form is shown.
                    If My.Settings.kunciApp Then
                        Form1.Show()
                        Me.Hide()
                    Else
                        transaksiFix.Show()
                        Me.Hide()
                    End If

                Catch ex2 As Exception
                    callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Peringatan login error ", "info", "OKE")
                End Try
                ' Runs after both a full success and a failed claims step, so the token is saved
                ' even when the claims could not be read.
                My.Settings.Save()
            Catch ex3 As Exception
                Try
                    ' Only a 400 reply gets a specific message. Exactly "Wrong OTP" means a wrong
                    ' code, and any other 400 message is treated as no OTP having been requested.
                    ' Other status codes show nothing.
                    If (verifycode.GetValue("statusCode").ToString = "400") Then
                        If (verifycode.GetValue("message").ToString = "Wrong OTP") Then
                            callMsgbox("OTP yang anda masukan salah !", "Peringatan login error ", "info", "OKE")

                        Else
                            callMsgbox("Anwa belum melakukan request OTP !", "Peringatan login error ", "info", "OKE")
                        End If
                    End If
                Catch ex4 As Exception
                    ' Reached when the reply lacks statusCode or message, or did not parse into an
                    ' object.
                    callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Peringatan login error ", "info", "OKE")
                End Try

            End Try
        Catch ex As Exception
            ' Reached when the verify request itself throws or its reply fails to deserialize.
            callMsgbox("Sistem masih dalam maintenance /cek koneksi internet anda", "Peringatan login error ", "info", "OKE")
        End Try
    End Sub
End Class
