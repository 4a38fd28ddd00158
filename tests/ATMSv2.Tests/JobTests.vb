' Each test works the screens as a user does: it raises the event that a key, click or
' double-click raises, then checks the shared state and which screen is open.
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so resetting the module's shared fields here
    ''' keeps one test's balance, PIN or action from leaking into the next; the values match
    ''' Module1's initial ones.
    ''' </summary>
    Public Sub New()
        Module1.act = Nothing
        Module1.enteredPin = Nothing
        Module1.pcode = "1234"
        Module1.pcode1 = Nothing
        Module1.pcode2 = Nothing
        Module1.cash = 10000
        Module1.wcash = 0
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing every form still open leaves OpenForms empty for the next test, so Screen's
        ' single-form check sees only that test's screens; ToList copies the collection first
        ' because disposing removes forms from it during the loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    Private Shared Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        ' Control's protected On methods are reached by reflection; invoking one raises the event,
        ' so the forms' Handles subs run as they do on real input.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    ' The one screen open now, which must be of type T.
    Private Shared Function Screen(Of T As Form)() As T
        ' Assert.Single fails when no form or more than one is open, so each call also proves the
        ' previous screen closed itself.
        Return Assert.IsType(Of T)(Assert.Single(Application.OpenForms.Cast(Of Form)()))
    End Function

    Private Shared Sub Enter(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        ' Text is set first so the KeyDown handler reads the typed value when Enter arrives.
        Raise(box, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    Private Shared Sub ClickOn(ByVal control As Control)
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    Private Shared Sub DoubleClickOn(ByVal form As Form)
        Raise(form, "OnDoubleClick", EventArgs.Empty)
    End Sub

    ' Starts at intro with a PIN and goes through menus to the screen that the button opens.
    Private Shared Sub Begin(ByVal pin As String, ByVal button As Func(Of menus, PictureBox))
        ' Show puts intro's default instance into OpenForms, which the first Screen call needs.
        Global.ATMSv2.My.MyProject.Forms.intro.Show()
        Enter(Screen(Of intro)().txt_pin, pin)
        ClickOn(button(Screen(Of menus)()))
    End Sub

    ' From account: the cash card button, an amount in withdraw and Enter, then double-click at processed.
    Private Shared Sub WithdrawAmount(ByVal amount As String)
        ClickOn(Screen(Of account)().PictureBox8)
        Enter(Screen(Of withdraw)().TextBox1, amount)
        DoubleClickOn(Screen(Of processed)())
    End Sub

    ' Starts at intro with a PIN and asks for the balance: account's cash card button, then double-click at processed.
    Private Shared Sub AskBalance(ByVal pin As String)
        Begin(pin, Function(m) m.PictureBox2)
        ClickOn(Screen(Of account)().PictureBox8)
        DoubleClickOn(Screen(Of processed)())
    End Sub

    <Fact>
    Public Sub StartOpensIntroAndOutlivesIt()
        Dim app As New Global.ATMSv2.My.MyApplication()
        Dim base As Type = GetType(Global.Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
        ' Invoking OnCreateMainForm directly sets MainForm without starting a message loop.
        base.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Assert.IsType(Of intro)(base.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app))
        ' AfterAllFormsClose lets intro close itself on Enter while menus keeps the application
        ' running.
        Assert.Equal(Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose,
                     base.GetProperty("ShutdownStyle", BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).GetValue(app))
    End Sub

    <Fact>
    Public Sub PinEntryOpensMenus()
        Begin("1234", Function(m) m.PictureBox1)
        Assert.Equal("1234", Module1.enteredPin)
        Assert.Equal("withdraw", Module1.act)
    End Sub

    <Fact>
    Public Sub WithdrawalReducesTheBalance()
        Begin("1234", Function(m) m.PictureBox1)
        WithdrawAmount("500")
        ' 10000 less 500 leaves 9500.
        Assert.Equal(9500.0, Module1.cash)
        DoubleClickOn(Screen(Of completed)())
        DoubleClickOn(Screen(Of please)())
        Screen(Of intro)()
    End Sub

    <Fact>
    Public Sub WithdrawalOfTheWholeBalancePaysOut()
        ' A balance equal to the amount checks the boundary: 500 less 500 must pay out and leave
        ' 0, not go to greater.
        Module1.cash = 500
        Begin("1234", Function(m) m.PictureBox1)
        WithdrawAmount("500")
        Screen(Of completed)()
        Assert.Equal(0.0, Module1.cash)
    End Sub

    <Fact>
    Public Sub OverTheBalanceOffersAnotherAmountOrCancel()
        Begin("1234", Function(m) m.PictureBox1)
        ' 10001 is one more than the 10000 balance, so processed is expected to open greater and
        ' leave cash untouched.
        WithdrawAmount("10001")
        Dim over As greater = Screen(Of greater)()
        Assert.Equal(10000.0, Module1.cash)
        over.TextBox1.Text = "100"
        ClickOn(over.PictureBox5)
        DoubleClickOn(Screen(Of processed)())
        Screen(Of completed)()
        Assert.Equal(9900.0, Module1.cash)

        ' Disposing completed empties OpenForms so greater can be shown again and found by Screen
        ' for the cancel path.
        Screen(Of completed)().Dispose()
        Global.ATMSv2.My.MyProject.Forms.greater.Show()
        ClickOn(Screen(Of greater)().PictureBox6)
        DoubleClickOn(Screen(Of cancelled)())
        Screen(Of intro)()
        Assert.Equal(9900.0, Module1.cash)
    End Sub

    <Fact>
    Public Sub BalanceInquiryShowsTheBalance()
        Module1.cash = 9500
        AskBalance("1234")
        Dim balance As inquiry = Screen(Of inquiry)()
        ' The Double 9500 shows as "9500" because the implicit conversion drops the zero fraction.
        Assert.Equal("9500", balance.TextBox1.Text)
        DoubleClickOn(balance)
        DoubleClickOn(Screen(Of completed)())
        Screen(Of intro)()
    End Sub

    ' Goes from menus' PIN change button to processed with a new PIN and its confirmation.
    Private Shared Sub ChangePin(ByVal pin As String, ByVal newPin As String, ByVal confirmation As String)
        Begin(pin, Function(m) m.PictureBox3)
        ClickOn(Screen(Of pinchange)().PictureBox1)
        Enter(Screen(Of penter)().TextBox1, newPin)
        Enter(Screen(Of reenter)().TextBox1, confirmation)
        DoubleClickOn(Screen(Of processed)())
    End Sub

    <Fact>
    Public Sub PinChangeTakesTheNewPin()
        ChangePin("1234", "4321", "4321")
        DoubleClickOn(Screen(Of completed)())
        Assert.Equal("4321", Module1.pcode)

        ' The old PIN now fails: processed is expected to open sorry, which is disposed so the
        ' next AskBalance starts with no screen open.
        AskBalance("1234")
        Screen(Of sorry)().Dispose()

        AskBalance("4321")
        Screen(Of inquiry)()
    End Sub

    <Fact>
    Public Sub DifferentNewPinsKeepTheOldPin()
        ChangePin("1234", "1111", "2222")
        DoubleClickOn(Screen(Of mismatch)())
        Screen(Of intro)()
        Assert.Equal("1234", Module1.pcode)
    End Sub

    <Fact>
    Public Sub WrongPinIsRetypedAtSorry()
        ' 9999 passes intro unchecked; the wrong PIN surfaces only after processed, at sorry.
        Begin("9999", Function(m) m.PictureBox1)
        WithdrawAmount("500")
        Enter(Screen(Of sorry)().TextBox1, "1234")
        ' Retyping the right PIN at sorry returns to menus without paying, so the balance is still
        ' 10000.
        Assert.Equal(10000.0, Module1.cash)
        ClickOn(Screen(Of menus)().PictureBox1)
        WithdrawAmount("500")
        Screen(Of completed)()
        Assert.Equal(9500.0, Module1.cash)
    End Sub

    <Fact>
    Public Sub ClosingReenterCancels()
        ' Closing reenter without a confirmation is expected to open cancelled instead.
        Global.ATMSv2.My.MyProject.Forms.reenter.Show()
        Screen(Of reenter)().Close()
        Screen(Of cancelled)()
    End Sub
End Class
