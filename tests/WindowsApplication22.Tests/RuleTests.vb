''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests
    Inherits ProgramTest

    <Theory>
    <InlineData("RadioButton1", "1520.81")>
    <InlineData("RadioButton3", "1641.62")>
    <InlineData("RadioButton5", "1630.25")>
    <InlineData("RadioButton6", "1668.63")>
    Public Sub FinishesScaleTheirSlopes(ByVal finish As String, ByVal total As String)
        Dim frm = StartWithPrices()
        ' Controls.Find searches nested containers. Single fails if the name is missing or
        ' repeated.
        DirectCast(frm.Controls.Find(finish, True).Single(), RadioButton).Checked = True
        ' Against the default 1400.00, each finish adds only its slope cost, e.g. RadioButton1
        ' adds 120.81.
        Assert.Equal(total, Calculate(frm, "1400", "1300"))
    End Sub

    <Theory>
    <InlineData("", "2000.00")>
    <InlineData("3", "2400.00")>
    <InlineData("dva", "2000.00")>
    Public Sub NetLimiterAndDeliveryAddToTheTotal(ByVal nets As String, ByVal total As String)
        Dim frm = StartWithPrices()
        frm.CheckBox1.Checked = True
        frm.CheckBox2.Checked = True
        frm.CheckBox4.Checked = True
        frm.TextBox12.Text = nets
        Assert.Equal(total, Calculate(frm, "1400", "1300"))
    End Sub

    <Fact>
    Public Sub CalculatesWhenTheNetPriceWasNeverSaved()
        ' With a net price of 0 and delivery ticked, the total is 1400+300 = 1700.00.
        WhenOpens(EnteringPrices("1400", "300", "0", "100"))
        Dim frm = Start()
        frm.CheckBox4.Checked = True
        Assert.Equal("1700.00", Calculate(frm, "1400", "1300"))
    End Sub

    <Fact>
    Public Sub TrialEndsWhenTheStartCountReachesSeventeen()
        ' From a count of 16, this start writes 17, disables Button1 and has the assistant ask for
        ' registration.
        Save("test.txt", 16)
        Dim frm = StartWithPrices()
        Assert.False(frm.Button1.Enabled)
        Assert.Equal("17", Saved("test.txt"))
        Assert.Contains("Кстати, время триал версии закончилось.Зарегистрируйтесь пожалуйста.", Output)
    End Sub

    <Fact>
    Public Sub SizeWithLettersIsCleared()
        Dim frm = StartWithPrices()
        ' A size typed with a letter empties the box as soon as the text changes.
        frm.TextBox1.Text = "14o0"
        Assert.Equal("", frm.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TwoWindowGroupWithoutTheSecondWindowIsRefused()
        Dim frm = StartWithPrices()
        ' A two-window group with the second window left blank is refused. The first four boxes
        ' are cleared and one message is shown.
        frm.RadioButton9.Checked = True
        frm.TextBox3.Text = "2100"
        frm.TextBox4.Text = "700"
        WhenOpens(AddressOf Dismiss)
        Calculate(frm, "1400", "1300")
        Assert.Equal({"Заполните все нужные поля данными. Выберете окно или балконная группа с 1 окном."}, Messages)
        Assert.All({frm.TextBox1, frm.TextBox2, frm.TextBox3, frm.TextBox4}, Sub(box) Assert.Equal("", box.Text))
    End Sub

    <Fact>
    Public Sub PriceMenuRefusesLetters()
        Dim frm = StartWithPrices()
        ' Two answers are queued: one types into the InputBox, and the other closes the message
        ' box that opens while the first answer is running.
        WhenOpens(Typing("триста"))
        WhenOpens(AddressOf Dismiss)
        frm.MenuItem20.PerformClick()
        Assert.Equal({"Введите цены, только целые числа без букв."}, Messages)
        ' The refused entry leaves the saved delivery price at 300.
        Assert.Equal("300", Saved("zenadostavka.txt"))
    End Sub

    <Fact>
    Public Sub PricesDialogRefusesAZeroInstallationPrice()
        ' A zero installation price is refused. zena.txt stays unwritten, yet the delivery price
        ' is still saved.
        WhenOpens(EnteringPrices("0", "300", "200", "100"))
        WhenOpens(AddressOf Dismiss)
        Start()
        Assert.Equal({"Введите все данные, заполните все поля."}, Messages)
        Assert.False(IO.File.Exists(Folder & "zena.txt"))
        Assert.Equal("300", Saved("zenadostavka.txt"))
    End Sub

    <Fact>
    Public Sub PricesDialogAsksAgainForAnEmptyPrice()
        ' One answer presses "Ввод" twice on the same dialog. The first press, with an empty
        ' delivery, raises the message that the second queued answer closes. The second press
        ' enters valid prices.
        WhenOpens(Sub(dialog)
                      EnteringPrices("1400", "", "200", "100")(dialog)
                      EnteringPrices("1400", "300", "200", "100")(dialog)
                  End Sub)
        WhenOpens(AddressOf Dismiss)
        Start()
        Assert.Equal({"Введите цены, только целые числа без букв."}, Messages)
        Assert.Equal("300", Saved("zenadostavka.txt"))
    End Sub
End Class
