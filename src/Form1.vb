''' <summary>
''' Main window of an installation-cost calculator for windows and balcony groups. It runs an agent
''' character that speaks hints, keeps a registration flag and a launch counter, and turns typed
''' dimensions into a priced breakdown. On load it reads the registration flag, the trial counter
''' and the installation, delivery, mosquito-net and opening-limiter prices from text files in one
''' folder, and asks for the installation price through Form3 if none was loaded. The dimension
''' boxes convert millimetres to metres into form fields as they are typed, and the layout radio
''' buttons choose which boxes apply. Button1 combines those fields with the prices held in Module1
''' and Module2 and writes the total to TextBox9, while menu items change the four prices (each
''' saved back to its file), reset inputs, register, or open help and web pages.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Text the character speaks on every timer tick.
    ''' </summary>
    Dim R As String = "В мае программа подорожает в 2 раза , спешите купить по старой цене."
    Dim I As String
    Dim I2 As String
    ''' <summary>
    ''' Character loaded in Form1_Load; every handler that speaks or plays an animation uses it, so
    ''' they all depend on Load having set it first.
    ''' </summary>
    Dim MyChar As AgentObjects.IAgentCtlCharacterEx

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    ''' <summary>
    ''' Order matters here: the data folder is created before any file in it is read, the character
    ''' is loaded before anything speaks, and registration and the counter are settled before the
    ''' prices are read. Each file read sits in its own Try, so a missing or non-numeric file leaves
    ''' the matching Module value as it was and loading goes on.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Помощник агента реклама 
        Timer1.Enabled = True
        Try
            ' Starting the browser is wrapped in Try so that a failure to open the page doesn't
            ' stop the form from loading.
            System.Diagnostics.Process.Start("http://www.windowcalc.example")
        Catch
        End Try
        ' Здерсь мы организовали наш маленький мирок для файлов которые будем создавать
        System.IO.Directory.CreateDirectory("c:\WINDOWS\NewFolder")
        'Говорительный агент .
        AxAgent1.Characters.Load("Character ID")
        ' Characters.Load must succeed before Item can return the character. All reads and writes
        ' in this form use the folder created just above, and CreateDirectory doesn't fail when
        ' that folder already exists.
        MyChar = AxAgent1.Characters.Item("Character ID")
        MyChar.Show()
        Try
            ' If setting the language throws, the Catch lets the character keep its default and
            ' loading continues.
            MyChar.LanguageID = 65
        Catch
        End Try

        MyChar.Speak("Притствую тябя, о воин оконного бизнеса...")
        ' Показ анимации
        MyChar.Play("Greet")
        ' The greeting, the three Greet gestures and the idle, rest and pointing animations are
        ' requested in this order, one call after another.
        MyChar.Play("Greet")
        MyChar.Play("Greet")
        MyChar.Play("Idle2_2")
        MyChar.Play("RestPose")
        MyChar.Play("GestureUp")
        MyChar.Speak("Введите  размеры окон в миллиметрах и нажмите  кнопку вычислить.") ' Speak (звучание)
        MyChar.Play("GestureLeft")


        ' Здесь мы проверяем \\ Записываем номер регистрации на компьютер пользователя , если этот 
        ' Номер регистрации введен то мы разрешаем расчёт если не - введен то будем проверять триал версию
        Try
            Dim reg As String
            ' MenuItem1_Click_1 writes reg.txt when the right activation code is entered. If the
            ' file can't be opened, the Catch leaves Module2.reg as it was and the trial branch
            ' below decides.
            Dim MyFile As System.IO.StreamReader = _
              New System.IO.StreamReader("c:\WINDOWS\NewFolder\reg.txt")
            reg = MyFile.ReadToEnd()
            MyFile.Close()
            Module2.reg = reg
        Catch
        End Try

        Try
            ' Registered branch: Button1 is enabled, and the launch counter is neither read nor
            ' advanced.
            If Module2.reg = 1 Then
                MyChar.Speak("Спасибо за регистрацию. Зайдите на сайт автора. Вам будет сделана скидка 50 руб., при покупке других программ.")

                Button1.Enabled = True
            Else
                '
                ' Проверка на количество запусков ,это триал версия
                ' Отладка запуска счётчик 
                Try
                    Dim m As String
                    ' test.txt holds the launch count that the previous unregistered run wrote.
                    Dim n As System.IO.StreamReader = _
                      New System.IO.StreamReader("c:\WINDOWS\NewFolder\test.txt")
                    m = n.ReadToEnd()
                    n.Close()
                    ' Наш суммарный счетчик программы по расчёту смет
                    Module2.SummaZapusk1 = m
                Catch
                End Try
                ' Если Reg=0 то проводим проверку кол-во запусков и число в 
                ' ограниченном рамках то позволяем работать а если выходит за рамки то выдаём приглашение
                ' зарегистрироваться но при этом программа работает
                If Module2.reg = 1 Then

                    R = "Спасибо за покупку программы."

                End If
                Dim c As Integer = 1
                ' When the counter text is empty it is taken as 1, so the first stored count is 2.
                ' A file holding 16 becomes 17, the first value that disables Button1.
                If Module2.SummaZapusk1 = "" Then
                    Module2.SummaZapusk1 = "1"
                End If
                Module2.SummaZapusk = CInt(Module2.SummaZapusk1)
                Module2.SummaZapusk = Module2.SummaZapusk + c
                ' The new count is written back before the limit check, so every unregistered
                ' launch advances it by one, including launches past the limit.
                Dim MyFile2 As System.IO.StreamWriter = _
                New System.IO.StreamWriter("c:\WINDOWS\NewFolder\test.txt")
                MyFile2.WriteLine(Module2.SummaZapusk) ' Записываем результат на файл 
                MyFile2.Close()
                ' Below 17 the user is only reminded to register. From 17 on, Button1 is disabled,
                ' so no calculation can run until MenuItem1_Click_1 enables it again.
                Select Case Module2.SummaZapusk
                    Case Is < 17
                        MyChar.Speak("Зарегистрируйтесь. Стоимость программы в апреле всего 50 руб .")
                    Case Is >= 17
                        MyChar.Speak("Кстати, время триал версии закончилось.Зарегистрируйтесь пожалуйста.")
                        Button1.Enabled = False
                End Select


            End If

        Catch
        End Try
        ' zena.txt holds the installation price for the reference window, written by
        ' MenuItem14_Click; a non-numeric file leaves Module1.Summarinok unchanged.
        Try
            'Проверка на получение цены и её запись на диск
            Dim zena As System.IO.StreamReader = _
              New System.IO.StreamReader("c:\WINDOWS\NewFolder\zena.txt")
            Dim z As String = zena.ReadToEnd()
            zena.Close()
            Module1.Summarinok = CInt(z)
        Catch
        End Try

        ' Both the area rate and the length rate in Button1_Click are derived from this price.
        ' While it is still 0, Form3 is shown modally to get it before the user continues.
        If Module1.Summarinok = 0 Then
            Dim f As New Form3 ' Первым делом нужно узнать цену монтажа , иначе будим просить это сделать 
            f.ShowDialog()
        End If
        'Прочитаем с диска 
        ' Цена доставки
        ' Москитная сетка
        ' Ограничитель открывания
        Try
            ' The delivery, net and limiter prices are read the same way. Button1_Click reads them
            ' again on every click.
            Dim zb As System.IO.StreamReader = _
              New System.IO.StreamReader("c:\WINDOWS\NewFolder\zenadostavka.txt")
            Dim zbk As String = zb.ReadToEnd()
            zb.Close()
            Module1.dostavka = CInt(zbk)
        Catch
        End Try

        Try
            Dim zb2 As System.IO.StreamReader = _
              New System.IO.StreamReader("c:\WINDOWS\NewFolder\zenamoskitka.txt")
            Dim zbk2 As String = zb2.ReadToEnd()
            zb2.Close()
            Module1.moskitka = CInt(zbk2)
        Catch
        End Try

        Try
            Dim zb3 As System.IO.StreamReader = _
              New System.IO.StreamReader("c:\WINDOWS\NewFolder\ogranichitel.txt")
            Dim zbk3 As String = zb3.ReadToEnd()
            zb3.Close()
            Module1.ogranichitel = CInt(zbk3)
        Catch
        End Try

        ' Создаем экземпляр объекта подсказки
        Dim toolVisota As New ToolTip
        ' задаём текст подсказки для указанного элемента управления
        toolVisota.SetToolTip(TextBox1, "Введите высоту окна в милимметрах")

        Dim toolShirina2 As New ToolTip
        toolShirina2.SetToolTip(TextBox6, "Введите ширину второго окна в милимметрах")
        ' Shows the delivery price loaded above, or the value Module1.dostavka already had if its
        ' file couldn't be read.
        TextBox15.Text = Module1.dostavka & " руб. Цена доставки" ' Выводим цену доставки 
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Количество москитной сетки 
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Outer window height in metres, taken from TextBox1; Button1_Click uses it in all three
    ''' layouts.
    ''' </summary>
    Dim hoc1 As Double
    ''' <summary>
    ''' Runs on every keystroke, so typing 1400 passes through 0.001, 0.014 and 0.14 before settling
    ''' at 1.4. Text that CDbl can't convert is cleared, and the field keeps its last converted
    ''' value; that is why the reset menu zeroes the fields itself.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        Try 'Высота наружняя окна в миллиметрах
            hoc1 = CDbl(TextBox1.Text)
            hoc1 = hoc1 / 1000
        Catch
            ' Если введена величина не допустимая то  будим сбрасывать
            TextBox1.Text = ""
        End Try

    End Sub
    ''' <summary>
    ''' Window width in metres from TextBox2, converted the same way as hoc1.
    ''' </summary>
    Dim boc1 As Double
    ''' <summary>
    ''' Same millimetre-to-metre conversion as TextBox1_TextChanged: 1300 becomes 1.3, and invalid
    ''' text is cleared while boc1 keeps its old value.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Try
            boc1 = CDbl(TextBox2.Text)
            boc1 = boc1 / 1000
        Catch
            ' Если введена величина не допустимая то  будим сбрасывать
            TextBox2.Text = ""
        End Try

    End Sub
    ''' <summary>
    ''' Second window height in metres from TextBox5; only the two-window balcony layout reads it.
    ''' </summary>
    Dim hoc2 As Double
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        Try
            hoc2 = CDbl(TextBox5.Text)
            hoc2 = hoc2 / 1000
        Catch
            ' Если введена величина не допустимая то  будим сбрасывать
            TextBox5.Text = ""
        End Try

    End Sub
    ''' <summary>
    ''' Second window width in metres from TextBox6; only the two-window balcony layout reads it.
    ''' </summary>
    Dim boc2 As Double
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        Try
            boc2 = CDbl(TextBox6.Text)
            boc2 = boc2 / 1000
        Catch
            ' Если введена величина не допустимая то  будим сбрасывать
            TextBox6.Text = ""
        End Try

    End Sub
    ''' <summary>
    ''' Height in metres from TextBox3, used by both balcony layouts.
    ''' </summary>
    Dim hdvr As Double
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Try
            hdvr = CDbl(TextBox3.Text)
            hdvr = hdvr / 1000
        Catch
            ' Если введена величина не допустимая то  будим сбрасывать
            TextBox3.Text = ""
        End Try

    End Sub
    ''' <summary>
    ''' Width in metres from TextBox4, used by both balcony layouts.
    ''' </summary>
    Dim bdvr As Double
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        Try
            bdvr = CDbl(TextBox4.Text)
            bdvr = bdvr / 1000
        Catch
            ' Если введена величина не допустимая то  будим сбрасывать
            TextBox4.Text = ""
        End Try

    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Opens the per-element price form modally, so Form1 waits until it is closed.
    ''' </summary>
    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        ' смотрим цены и материалы по элементам
        Dim tz As New ZenaElement

        tz.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cancel or a non-integer answer makes CInt throw. The message is shown, but the file is still
    ''' rewritten with the unchanged Module1.Summarinok, so the saved price stays what it was.
    ''' </summary>
    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        ' Узнаем установочную стоимость цену 
        Dim MessText As String = "Введите рыночную стоимость установки окна в вашем регионе,размер высота  окна 1400 ширина 1300,без стоимости доставки и материалов.Например**** рублей"
        Dim Messcap As String = "Рыночная цена монтажа"
        Try
            Module1.Summarinok = CInt(InputBox(MessText, Messcap))
        Catch
            MsgBox("Введите цены, только целые числа без букв.", 0)
        End Try
        Dim MyFile As System.IO.StreamWriter = _
      New System.IO.StreamWriter("c:\WINDOWS\NewFolder\zena.txt")
        MyFile.WriteLine(Module1.Summarinok)
        MyFile.Close()


    End Sub


    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Unchecking the options makes the character announce the removal of any option that was
    ''' checked. Clearing the dimension boxes fires their TextChanged handlers, which fail on empty
    ''' text and leave the fields untouched, so the fields are zeroed explicitly at the end.
    ''' </summary>
    Private Sub MenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem19.Click
        ' сброс всех параметров 
        MyChar.Speak("Верно надо почисть поля ввода и вывода данных.")
        ' Очищаем  опции
        TextBox12.Text = ""
        CheckBox2.Checked = False
        CheckBox1.Checked = False
        CheckBox4.Checked = False
        'Очищаем ввод данных
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox9.Text = ""
        'Обнуляем переменные
        Module1.Ocnodver = 0
        Module1.Ocno2dver = 0
        Module1.Ocno1 = 0
        Module1.OcnodverS = 0
        Module1.OcnodverP = 0
        Module1.Ocno2dverS = 0
        Module1.Ocno2dverP = 0
        Module1.Itog_summa_po_elementam = 0
        'обрабатываем данные
        hoc1 = 0 'Готовим Высоту наружняя окна в миллиметрах
        boc1 = 0 'Готовим 
        hdvr = 0
        bdvr = 0
        hoc2 = 0
        boc2 = 0

    End Sub

    ''' <summary>
    ''' Same prompt-and-save pattern as MenuItem14_Click. TextBox15 is then refreshed with the price
    ''' followed by the caption text.
    ''' </summary>
    Private Sub MenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem20.Click
        ' Цена доставки
        Dim Messcap As String = " Цена доставки"
        Dim MessText As String = "Введите стандартную цену доставки,целое число в рублях"
        Try

            Module1.dostavka = CInt(InputBox(MessText, Messcap))

        Catch
            MsgBox("Введите цены, только целые числа без букв.", 0)
        End Try
        Dim MyFile As System.IO.StreamWriter = _
            New System.IO.StreamWriter("c:\WINDOWS\NewFolder\zenadostavka.txt")
        MyFile.WriteLine(Module1.dostavka)
        MyFile.Close()
        TextBox15.Text = Module1.dostavka & Messcap

    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Ввод кода активации
    End Sub

    ''' <summary>
    ''' Opens the help file through the shell from a fixed install path.
    ''' </summary>
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        ' Справка на русском
        System.Diagnostics.Process.Start("C://Program files/As/Монтажный калькулятор 1.1/SS.chm")
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Splitter3_SplitterMoved(ByVal sender As System.Object, ByVal e As System.Windows.Forms.SplitterEventArgs)

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox7_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Подробнее на сайте'Ссылка на сайт 
        System.Diagnostics.Process.Start("http://www.windowcalc.example")
    End Sub

    Private Sub MenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem18.Click
        'Здесь мы арегистрируем программу из меню на сайте 
        System.Diagnostics.Process.Start("http://windowcalc.example/index/0-5")
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        'Здесь мы оставляем пож автору
        System.Diagnostics.Process.Start("http://windowcalc.example/index/0-3")
    End Sub

    ''' <summary>
    ''' Stores the price of one net. Button1_Click multiplies it by the quantity in TextBox12 when
    ''' CheckBox1 is checked.
    ''' </summary>
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        'Получаем стоимость москитной сетки 
        Dim Messcap As String = "Цена установки москитной сетки"
        Dim MessText As String = "Введите цену, целое число."
        Try

            Module1.moskitka = CInt(InputBox(MessText, Messcap))

        Catch
            MsgBox("Введите цену, только целые числа без букв.", 0)
        End Try
        Dim MyFile As System.IO.StreamWriter = _
            New System.IO.StreamWriter("c:\WINDOWS\NewFolder\zenamoskitka.txt")
        MyFile.WriteLine(Module1.moskitka)
        MyFile.Close()

    End Sub

    ''' <summary>
    ''' Same prompt-and-save pattern for the opening limiter. Button1_Click adds it only while
    ''' CheckBox2 is checked.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        'цена установки ограничителя открывания
        Dim Messcap As String = "Цена ограничителя открывания"
        Dim MessText As String = "Введите цену монтажа ограничителя открывания, целое число"
        Try

            Module1.ogranichitel = CInt(InputBox(MessText, Messcap))

        Catch
            MsgBox("Введите цену, только целые числа без букв.", 0)
        End Try
        Dim MyFile As System.IO.StreamWriter = _
            New System.IO.StreamWriter("c:\WINDOWS\NewFolder\ogranichitel.txt")
        MyFile.WriteLine(Module1.ogranichitel)
        MyFile.Close()
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        ' Номер версии программы
    End Sub

    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        ' Справка по меню 
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

    Private Sub GroupBox3_Enter_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Balcony with one window: TextBox1 to TextBox4 feed hoc1, boc1, hdvr and bdvr. The
    ''' second-window boxes are disabled but keep any text and values they already had.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        Label10.Text = "Балконная группа с1 окном"
        TextBox1.Enabled = True
        TextBox2.Enabled = True
        TextBox3.Enabled = True
        TextBox4.Enabled = True
        TextBox5.Enabled = False
        TextBox6.Enabled = False

    End Sub

    ''' <summary>
    ''' Plain window: only TextBox1 and TextBox2 (hoc1 and boc1) enter Button1_Click's formula for
    ''' this layout.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        ' Окно
        Label10.Text = "Окно"
        TextBox1.Enabled = True
        TextBox2.Enabled = True
        TextBox3.Enabled = False
        TextBox4.Enabled = False
        TextBox5.Enabled = False
        TextBox6.Enabled = False
    End Sub

    ''' <summary>
    ''' Two-window balcony: all six boxes are enabled, and Button1_Click refuses to calculate if
    ''' TextBox5 or TextBox6 is empty.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        'Вставляем Балконная группа с 2 окнами.
        Label10.Text = "Балконная группа с 2 окнами"
        TextBox1.Enabled = True
        TextBox2.Enabled = True
        TextBox3.Enabled = True
        TextBox4.Enabled = True
        TextBox5.Enabled = True
        TextBox6.Enabled = True

    End Sub

    Private Sub TextBox9_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only speaks. Button1_Click reads CheckBox4.Checked itself to decide whether delivery is
    ''' added.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            MyChar.Play("Announce")
            MyChar.Speak("В расчеты добавлена доставка.")
        Else
            MyChar.Play("Suggest")
            MyChar.Speak("Из расчётов удолена доставка.")
        End If
    End Sub

    Private Sub Label12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox11_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        'Подробнее на сайте'Ссылка на сайт 
        System.Diagnostics.Process.Start("http://www.windowcalc.example")
    End Sub

    ''' <summary>
    ''' Button1_Click takes its outer-finish coefficient from the Checked state of RadioButton1 to
    ''' RadioButton3, not from this string.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Устанавливаем тип стены уголок
        Module2.strOtdelcaNaruchnaya = "Оштукатуривание"

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Устанавливаем тип стены уголок
        Module2.strOtdelcaNaruchnaya = "Пластик уголок 105"

    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Устанавливаем тип стены уголок
        Module2.strOtdelcaNaruchnaya = "Жесть белая"

    End Sub

    Private Sub TextBox10_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox9_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox7_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox17_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox8_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DataGrid1_Navigate(ByVal sender As System.Object, ByVal ne As System.Windows.Forms.NavigateEventArgs)

    End Sub

    Private Sub MenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Результаты просмотра цен по элементам 
        ' смотрим цены и материалы по элементам
        Dim tz As New ZenaElement

        tz.ShowDialog()
    End Sub

    Private Sub MenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Выход 
        Close()
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Only speaks. Button1_Click checks CheckBox2 to include the limiter price and to set
    ''' Module2.strOgranichtel.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            MyChar.Play("Write")
            MyChar.Speak("В расчеты добавлен ограничитель открывания.")
        Else
            MyChar.Play("Suggest")
            MyChar.Speak("Из расчетов убран ограничитель открывания.")
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        ' Деревяные
        Module2.strOtdelcaWnutrenaya = " Пластик стандарт"

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' Кирпич 
        Module2.strOtdelcaWnutrenaya = "Сэндвичпанель"

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' Бетон
        Module2.strOtdelcaWnutrenaya = " Пластик стандарт"

    End Sub

    Private Sub TextBox15_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        ' Отрисовал цену доставки
    End Sub

    Private Sub TextBox13_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox11_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Only speaks. Button1_Click uses the net quantity in TextBox12 only while this box is
    ''' checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            MyChar.Play("Write")
            MyChar.Speak("В расчеты добавлена москитная сетка. Укажите количество. ")
        Else
            MyChar.Play("Suggest")
            MyChar.Speak("Из вычислений удалена москитная сетка. ")
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    'Здесь всё сложно начинается 
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Вставляем в таблицу сведения по элементам от высоты и ширины
        Module1.Szena1mk = (Module1.Summarinok * 0.45) / 1.82
        ' 45% of the installation price is spread over the area and 55% over the perimeter of the
        ' reference 1400 by 1300 mm window, whose area is 1.82 m² and perimeter 5.4 m. Example: a
        ' price of 9100 gives 2250 per m² and about 926.85 per m, and a 1.4 by 1.3 window then
        ' costs 2250 × 1.82 + 926.85 × 5.4 = 9100 again.
        Module1.Pzena1mp = (Module1.Summarinok * 0.55) / 5.4
        ' Only one layout branch runs. If no layout button is checked, Itogo keeps whatever value
        ' it already had.
        If RadioButton7.Checked Then

            ' Area times the area rate plus perimeter times the length rate, with both dimensions
            ' in metres.
            Module1.Ocno1 = Module1.Szena1mk * (hoc1 * boc1) + Module1.Pzena1mp * ((hoc1 + boc1) * 2)
            Module1.Itogo = Module1.Ocno1
        ElseIf RadioButton8.Checked Then
            'Следующее условие проверяет на 1 окно
            Module1.OcnodverS = hoc1 * boc1 * Module1.Szena1mk + hdvr * bdvr * Module1.Szena1mk
            ' Both areas are priced at the area rate, and the length term is hdvr + boc1 + bdvr
            ' doubled. Example: hoc1 1.4, boc1 1.3, hdvr 2.1 and bdvr 0.7 give 1.82 + 1.47 = 3.29
            ' m² and (2.1 + 1.3 + 0.7) × 2 = 8.2 m.
            Module1.OcnodverP = (hdvr + boc1 + bdvr) * 2 * Module1.Pzena1mp
            Module1.Ocnodver = Module1.OcnodverS + Module1.OcnodverP
            Module1.Itogo = Module1.Ocnodver

        ElseIf RadioButton9.Checked Then
            ' Empty second-window boxes stop the calculation: the first four fields and all boxes
            ' are cleared, and the sub returns before Itogo or the breakdown is touched.
            If ((TextBox5.Text = "") Or (TextBox6.Text = "")) Then ' Проверка на пустоту переменных для проверки окна
                MsgBox("Заполните все нужные поля данными. Выберете окно или балконная группа с 1 окном.")
                'Очищаем если заполнено только 1 поле
                hoc1 = 0 'Готовим Высоту наружняя окна в миллиметрах
                boc1 = 0 'Готовим 
                hdvr = 0
                bdvr = 0
                TextBox1.Text = ""
                TextBox2.Text = ""
                TextBox3.Text = ""
                TextBox4.Text = ""
                TextBox5.Text = ""
                TextBox6.Text = ""
                TextBox9.Text = ""
                Exit Sub
            End If
            ' Three areas at the area rate; the length term adds boc1, bdvr, boc2 and hdvr, then
            ' doubles them.
            Module1.Ocno2dverS = ((hoc1 * boc1) + (hdvr * bdvr) + (hoc2 * boc2)) * Module1.Szena1mk
            Module1.Ocno2dverP = (boc1 + bdvr + boc2 + hdvr) * 2 * Module1.Pzena1mp
            Module1.Ocno2dver = Module1.Ocno2dverS + Module1.Ocno2dverP
            Module1.Itogo = Module1.Ocno2dver
        End If

        ' Пересчитываем по элементам нам приходят как проценты , берем y - сумму и x-процент от неё
        ' вычисляем и сохраняем
        Module1.ocnomontach = Module1.PoElementam(Module1.Itogo, Module1.Const_ocnomontach)
        ' Each breakdown part is Module1.PoElementam applied to the same Itogo with that part's
        ' own Const_ factor, so every part scales with the layout total.
        Module1.ocnodemontach = Module1.PoElementam(Module1.Itogo, Module1.Const_ocnodemontach)
        Module1.otlif = Module1.PoElementam(Module1.Itogo, Module1.Const_otlif)
        Module1.otcosinaruchie = Module1.PoElementam(Module1.Itogo, Module1.Const_otcosinaruchie)
        ' Outer-finish coefficient: ×1 for RadioButton2, ×2 for RadioButton1, ×3 for RadioButton3,
        ' and unscaled if none is checked. A part of 400 becomes 800 with RadioButton1.
        If RadioButton2.Checked Then 'Коэффицент от типа стены
            Module1.otcosinaruchie = Module1.otcosinaruchie * 1
        ElseIf RadioButton1.Checked Then
            Module1.otcosinaruchie = Module1.otcosinaruchie * 2
        ElseIf RadioButton3.Checked Then
            Module1.otcosinaruchie = Module1.otcosinaruchie * 3
        End If
        Module1.uborcamusora = Module1.PoElementam(Module1.Itogo, Module1.Const_uborcamusora)
        Module1.zapenitabris = Module1.PoElementam(Module1.Itogo, Module1.Const_zapenitabris)
        Module1.otcjsivnutrennie = Module1.PoElementam(Module1.Itogo, Module1.Const_otcjsivnutrennie)
        ' Inner-finish coefficient: ×1.0, ×1.6 or ×1.7 for RadioButton4, 5 or 6. A part of 500
        ' becomes 800 with RadioButton5.
        If RadioButton4.Checked Then ' Ccылка на тип стены коэффицент
            Module1.otcjsivnutrennie = Module1.otcjsivnutrennie * 1.0
        ElseIf RadioButton5.Checked Then
            Module1.otcjsivnutrennie = Module1.otcjsivnutrennie * 1.6
        ElseIf RadioButton6.Checked Then 'Ccылка на тип стены коэффицент
            Module1.otcjsivnutrennie = Module1.otcjsivnutrennie * 1.7
        End If
        Module1.podoconnik = Module1.PoElementam(Module1.Itogo, Module1.Const_podoconnik)
        Module1.nalichnic_Zavorit = Module1.PoElementam(Module1.Itogo, Module1.Const_nalichnic_Zavorit)
        Module1.Podpodoconnaya_Planca = Module1.PoElementam(Module1.Itogo, Module1.Const_Podpodoconnaya_Planca)
        Module1.Pomit_Ocno = Module1.PoElementam(Module1.Itogo, Module1.Const_Pomit_Ocno)

        ' Считывание цены доставки
        Try
            ' The three extra prices are read again on every click because the code below zeroes
            ' them when their box is unchecked and multiplies the net price by the quantity.
            ' Without this, a net price of 500 with quantity 3 would become 1500 on one click and
            ' 4500 on the next. If a file can't be read, the value left by the previous click is
            ' used.
            Dim zb4 As New System.IO.StreamReader("c:\WINDOWS\NewFolder\zenadostavka.txt")
            Dim zbk4 As String = zb4.ReadToEnd()
            zb4.Close()
            Module1.dostavka = CInt(zbk4)
        Catch
        End Try
        'Конец считывания 
        ' Начало о считывания москитной сетки
        Try
            Dim zb5 As New System.IO.StreamReader("c:\WINDOWS\NewFolder\zenamoskitka.txt")
            Dim zbk5 As String = zb5.ReadToEnd()
            zb5.Close()
            Module1.moskitka = CInt(zbk5)
        Catch
        End Try
        'Конец считывания москитная сетка
        ' Начало считывания ограничителя открывания
        Try
            Dim zb6 As New System.IO.StreamReader("c:\WINDOWS\NewFolder\ogranichitel.txt")
            Dim zbk6 As String = zb6.ReadToEnd()
            zb6.Close()
            Module1.ogranichitel = CInt(zbk6)
        Catch
        End Try
        'Конец считывания ограничителя открывания 
        '
        ' На этом уровне данные по элементам уже есть , осталось только добавить цены
        If TextBox9.Text = "0" Then
            ' This warning doesn't stop the calculation; the new total below overwrites TextBox9.
            MsgBox("Заполните все нужные поля данными или перейдите в другие типы окон или балконная группа с 1 окном.")

        End If
        Dim strChtukMoskitka As String
        ' The quantity is captured before TextBox12 may be cleared just below.
        strChtukMoskitka = TextBox12.Text
        If CheckBox1.Checked Then
            TextBox12.Enabled = True
        ElseIf CheckBox1.Checked = False Then
            TextBox12.Text = ""
        End If
        ' Сумма количество + Цена элементов
        Try
            ' Net price: 0 when unchecked, the price of one net when no quantity is given,
            ' otherwise price × quantity. A non-numeric quantity throws in the comparison or in
            ' CInt; the Catch then clears TextBox12, and the net price stays at one unit.
            If CheckBox1.Checked = False Then
                Module1.moskitka = 0
            ElseIf ((CheckBox1.Checked = True) And (strChtukMoskitka = "")) Then
                Module1.moskitka = Module1.moskitka * 1
            ElseIf ((CheckBox1.Checked = True) And (strChtukMoskitka <> 0)) Then
                Module1.moskitka = Module1.moskitka * CInt(strChtukMoskitka)
            End If
        Catch
            ' Если введено количество не числом, то сбрасываем
            TextBox12.Text = ""
        End Try
        ' An unchecked limiter or delivery contributes nothing to the total.
        If CheckBox2.Checked = False Then
            Module1.ogranichitel = 0
        End If
        If CheckBox4.Checked = False Then
            Module1.dostavka = 0
        End If

        ' Sum of the eleven breakdown parts plus the net, limiter and delivery amounts. Format
        ' with "F" then shows it in fixed-point notation with the culture's default number of
        ' decimals.
        Module1.Itog_summa_po_elementam = Module1.ocnomontach + Module1.ocnodemontach + Module1.otlif + Module1.otcosinaruchie + Module1.uborcamusora + Module1.zapenitabris + Module1.otcjsivnutrennie + Module1.podoconnik + Module1.nalichnic_Zavorit + Module1.Podpodoconnaya_Planca + Module1.Pomit_Ocno + Module1.moskitka + Module1.ogranichitel + Module1.dostavka
        ' Holds only the net and limiter amounts, after the quantity and checkbox rules above.
        Module1.FURNITURA = Module1.moskitka + Module1.ogranichitel
        TextBox9.Text = Format(Module1.Itog_summa_po_elementam, "F")
        ' Module2.strOgranichtel is updated only when TextBox1 has text; otherwise it keeps its
        ' earlier value.
        If TextBox1.Text <> "" Then


            If CheckBox2.Checked Then
                Module2.strOgranichtel = 1
            Else
                Module2.strOgranichtel = 0
            End If
        End If
        MyChar.Speak("Нажмите сброс и введите данные снова, если есть потребность пересчитать монтаж с другими размерами.")
        MyChar.Play("Announce")


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' сброс всех параметров 
        ' Очищаем  опции
        TextBox12.Text = ""
        CheckBox2.Checked = False
        CheckBox1.Checked = False
        'Очищаем ввод данных
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox9.Text = ""
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The entered code is compared with one fixed string. On a match, Button1 is enabled and
    ''' Module2.reg is written to reg.txt, which Form1_Load reads on the next start so that it skips
    ''' the trial counter. A mismatch or Cancel changes nothing.
    ''' </summary>
    Private Sub MenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click

        ' окошко для введения кода регистрации

        ' Помощник радости!!!!!!!!!!
        MyChar.Play("Announce")
        MyChar.Speak("Хвала тебе, о честнейший из людей!!! Гимн в твою честь!!")


        ' Сообщение в окошке
        MyChar.Play("Announce")
        MyChar.Speak("Введите код, о щедрейший..")
        Dim reg As String
        Dim MessText As String = _
         "Введите код активации, предварительно полученный вами. Почта автора  author@mail.example."
        Dim Messcap As String = "Регистрация программы."
        reg = InputBox(MessText, Messcap)
        If reg = "ACTIVATION-CODE-PLACEHOLDER" Then
            Button1.Enabled = True
            Module2.reg = 1
            Dim MyFile As System.IO.StreamWriter = _
            New System.IO.StreamWriter("c:\WINDOWS\NewFolder\reg.txt")
            MyFile.WriteLine(Module2.reg) ' Записываем результат на файл reg
            MyFile.Close()

        End If

    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click

    End Sub

    Private Sub AxAgent1_ActivateInput(ByVal sender As Object, ByVal e As AxAgentObjects._AgentEvents_ActivateInputEvent) Handles AxAgent1.ActivateInput

    End Sub

    ''' <summary>
    ''' On each tick the character is moved to (600, 500), speaks R, and is moved back to (50, 50).
    ''' Form1_Load enables the timer as its first step, and the handler relies on MyChar already
    ''' being loaded.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'Таймер
        MyChar.MoveTo(600, 500)
        MyChar.Speak(R)
        MyChar.MoveTo(50, 50)


    End Sub

    Private Sub Label8_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
