''' <summary>One test a job, through Form1 as a user works it.</summary>
Public Class JobTests
    Inherits ProgramTest

    <Fact>
    Public Sub FirstStartAsksForThePricesAndSavesThem()
        ' The answer is queued before Start because, with no price files saved, Load opens the
        ' prices dialog modally. The timer answers it while Show is still running Load.
        WhenOpens(EnteringPrices("1400", "300", "200", "100"))
        Dim frm = Start()
        ' Each of the four prices must land in its own file.
        Assert.Equal({"1400", "300", "200", "100"}, {Saved("zena.txt"), Saved("zenadostavka.txt"), Saved("zenamoskitka.txt"), Saved("ogranichitel.txt")})
        Assert.Equal("300 руб. Цена доставки", frm.TextBox15.Text)
        ' test.txt holds the start count, which reads "2" after this first start.
        Assert.Equal("2", Saved("test.txt"))
        Assert.Contains("Притствую тябя, о воин оконного бизнеса...", Output)
        Assert.Contains("Зарегистрируйтесь. Стоимость программы в апреле всего 50 руб .", Output)
        Assert.True(frm.Visible)
    End Sub

    <Fact>
    Public Sub CalculatesEachKindOfOpening()
        Dim frm = StartWithPrices()
        ' Calculate fills the boxes in order: window, door, second window. A plain 1400×1300
        ' window with the default options gives 1400.00.
        Assert.Equal("1400.00", Calculate(frm, "1400", "1300"))
        frm.RadioButton8.Checked = True
        ' RadioButton8 also needs the door sizes (boxes 3 and 4). RadioButton9 further down also
        ' needs the second window (boxes 5 and 6).
        Assert.Equal("2308.11", Calculate(frm, "1400", "1300", "2100", "700"))
        frm.RadioButton9.Checked = True
        Assert.Equal("3000.93", Calculate(frm, "1400", "1300", "2100", "700", "1400", "900"))
    End Sub

    <Fact>
    Public Sub PriceMenusSaveWhatIsEntered()
        Dim frm = StartWithPrices()
        ' Each answer is queued just before the click whose InputBox it fills, so answers and
        ' dialogs pair up in order.
        WhenOpens(Typing("1500"))
        frm.MenuItem14.PerformClick()
        WhenOpens(Typing("350"))
        frm.MenuItem20.PerformClick()
        WhenOpens(Typing("250"))
        frm.MenuItem5.PerformClick()
        WhenOpens(Typing("150"))
        frm.MenuItem6.PerformClick()
        Assert.Equal({"1500", "350", "250", "150"}, {Saved("zena.txt"), Saved("zenadostavka.txt"), Saved("zenamoskitka.txt"), Saved("ogranichitel.txt")})
        ' After a menu change, the delivery label has no "руб." in it, unlike the text that first
        ' start shows.
        Assert.Equal("350 Цена доставки", frm.TextBox15.Text)
    End Sub

    <Fact>
    Public Sub ShowsThePricesPerElementOfTheLastCalculation()
        Dim frm = StartWithPrices()
        Calculate(frm, "1400", "1300")
        Dim rows As New List(Of String)
        ' The answer copies the rows while the modal dialog is open. It then closes the dialog so
        ' that PerformClick can return.
        WhenOpens(Sub(dialog)
                      For Each row As DataRow In DirectCast(DirectCast(dialog, ZenaElement).DataGrid1.DataSource, DataTable).Rows
                          rows.Add(row(0) & "=" & row(1))
                      Next
                      dialog.Close()
                  End Sub)
        frm.MenuItem15.PerformClick()
        ' Москитная сетка, Ограничитель, Доставка and Фурнитура read 0.00 because none of them was
        ' chosen. Итого must match TextBox9.
        Assert.Equal({"Монтаж окна=184.77", "Демонтаж окна=142.13", "Отлив=35.53", "Откосы наружные Пластик уголок 105=120.81",
                      "Уборка мусора=142.13", "Запенивание=106.60", "Откосы внутренние  Пластик стандарт=383.76", "Подоконник=120.81",
                      "Наличник=71.07", "Подподоконная планка=35.53", "Помыть окно=56.85", "Москитная сетка=0.00",
                      "Ограничитель открывания=0.00", "Доставка=0.00", "Фурнитура=0.00", "Итого=" & frm.TextBox9.Text}, rows)
    End Sub

    <Fact>
    Public Sub ResetClearsTheInputsAndTheResult()
        Dim frm = StartWithPrices()
        frm.CheckBox1.Checked = True
        frm.CheckBox4.Checked = True
        frm.TextBox12.Text = "2"
        Calculate(frm, "1400", "1300")
        ' MenuItem19 is the reset. It must clear the boxes, the check boxes and also Module1's
        ' total.
        frm.MenuItem19.PerformClick()
        Assert.All({frm.TextBox1, frm.TextBox2, frm.TextBox9, frm.TextBox12}, Sub(box) Assert.Equal("", box.Text))
        Assert.False(frm.CheckBox1.Checked Or frm.CheckBox4.Checked)
        Assert.Equal(0.0, Module1.Itog_summa_po_elementam)
    End Sub

    <Fact>
    Public Sub WrongActivationCodeRegistersNothing()
        ' Seeding the count at 16 makes this start end the trial, so Button1 is already disabled
        ' before the code is typed.
        Save("test.txt", 16)
        Dim frm = StartWithPrices()
        WhenOpens(Typing("12345"))
        frm.MenuItem1.PerformClick()
        Assert.False(frm.Button1.Enabled)
        Assert.False(IO.File.Exists(Folder & "reg.txt"))
        ' A refused code writes no reg.txt and leaves reg at Nothing.
        Assert.Null(Module2.reg)
    End Sub

    <Fact>
    Public Sub AssistantCommentsOnTheDelivery()
        Dim frm = StartWithPrices()
        frm.CheckBox4.Checked = True
        ' Ticking the box alone makes the assistant speak. EndsWith checks that this was its
        ' latest line.
        Assert.EndsWith("В расчеты добавлена доставка." & Environment.NewLine, Output)
        frm.CheckBox4.Checked = False
        Assert.EndsWith("Из расчётов удолена доставка." & Environment.NewLine, Output)
    End Sub
End Class
