Imports System.IO
Imports System.Threading
Imports mainForm.My.MyProject

''' <summary>
''' Starts the stand-in server in this process and points the client at it through http_proxy,
''' as the start command does, and runs the forms on one thread with its own message loop. All
''' tests share one collection: the forms are default instances.
''' </summary>
Public Class AppFixture
    Public Const Port As Integer = 18085
    Public Const Phone As String = "081234567890"
    Public Const Pin As String = "123456"
    Private Shared UiThread As Control

    Public Sub New()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & Port)
        Environment.SetEnvironmentVariable("MONO_IOMAP", "all")
        Server.Server.Start(Port)
        mainForm.My.Settings.kunciApp = False
        Dim ready As New ManualResetEvent(False)
        Dim loop_ As New Thread(Sub()
                                    UiThread = New Control()
                                    UiThread.CreateControl()
                                    ready.Set()
                                    System.Windows.Forms.Application.Run()
                                End Sub)
        loop_.SetApartmentState(ApartmentState.STA)
        loop_.IsBackground = True
        loop_.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs a test's steps on the thread that owns the forms.</summary>
    Public Shared Sub Ui(steps As Action)
        Dim failure As Exception = Nothing
        UiThread.Invoke(Sub()
                            Try
                                steps()
                            Catch ex As Exception
                                failure = ex
                            End Try
                        End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Public Shared Function Find(Of T As Control)(parent As Control, name As String) As T
        Return CType(parent.Controls.Find(name, True).First(), T)
    End Function

    Public Shared Sub Click(parent As Control, name As String)
        Find(Of Button)(parent, name).PerformClick()
    End Sub

    ''' <summary>Clicks a button whose handler waits 5 s for a purchase or top-up answer, and lets it finish.</summary>
    Public Shared Sub ClickAndWait(parent As Control, name As String)
        Click(parent, name)
        Pump(5600)
    End Sub

    ''' <summary>Clicks a tile (a user control with no button of its own).</summary>
    Public Shared Sub ClickTile(tile As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(tile, {EventArgs.Empty})
    End Sub

    ''' <summary>The first column of every row a query gives, from the program's local database.</summary>
    Public Shared Function Rows(query As String) As List(Of String)
        Dim db As New mainForm.ClassDB
        db.KoneksiSQLite(mainForm.PublicVar.koneksiLite)
        db.commandLite.CommandText = query
        Dim result As New List(Of String)
        Using reader = db.commandLite.ExecuteReader()
            While reader.Read()
                result.Add(reader(0).ToString())
            End While
        End Using
        db.connLite.Close()
        Return result
    End Function

    ''' <summary>When a form of the given type name shows (a modal dialog), runs an answer on it.</summary>
    Public Shared Sub WhenShown(typeName As String, answer As Action(Of Form))
        Dim watcher As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler watcher.Tick, Sub()
                                     Dim dialog = System.Windows.Forms.Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.GetType().Name = typeName)
                                     If dialog IsNot Nothing Then
                                         watcher.Stop()
                                         answer(dialog)
                                     End If
                                 End Sub
        watcher.Start()
    End Sub

    ''' <summary>Runs the message loop for a while, so timers tick and pictures load.</summary>
    Public Shared Sub Pump(milliseconds As Integer)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        While DateTime.Now < until
            System.Windows.Forms.Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>The last OTP the stand-in delivered to a phone.</summary>
    Public Shared Function LastOtp(phone As String) As String
        Return File.ReadAllLines(Server.Server.OtpFile).Last(Function(l) l.StartsWith(phone & " ")).Split(" "c)(1)
    End Function

    ''' <summary>Shows the login window on one of its panels: login, pilihanotp, verifOTP or daftar.</summary>
    Public Shared Function ShowPanel(name As String) As mainForm.loginFix
        Dim login = Forms.loginFix
        login.Show()
        For Each panel In {login.login, login.pilihanotp, login.verifOTP, login.daftar}
            panel.Visible = panel.Name = name
        Next
        Return login
    End Function

    ''' <summary>Login window: phone and PIN, Masuk; returns the window at the OTP step.</summary>
    Public Shared Function StartLogin(phone As String, pin As String) As mainForm.loginFix
        Dim login = ShowPanel("login")
        login.txUser.TextBox1.Text = phone
        login.txPass.TextBox1.Text = pin
        Click(login, "btnLogin")
        Return login
    End Function

    Public Shared Sub LogIn(phone As String, pin As String)
        Dim login = StartLogin(phone, pin)
        Click(login, "btnWhatsapp")
        login.txOtp.TextBox1.Text = LastOtp(phone)
        Click(login, "btnKonfirmasiotp")
    End Sub

    ''' <summary>The main window, logged in once as the seeded user.</summary>
    Public Shared Function MainWindow() As mainForm.transaksiFix
        If Not Forms.transaksiFix.Visible OrElse mainForm.My.Settings.Phone <> Phone Then LogIn(Phone, Pin)
        Dim menu = Forms.transaksiFix.UserControl101
        If Not menu.PanelMenu.Visible Then Click(menu, "btnPagemenu")
        Return Forms.transaksiFix
    End Function
End Class

<CollectionDefinition("app")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class
