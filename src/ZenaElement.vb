Partial Public Class ZenaElement

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' When the dialog loads, it builds a two-column table of prices per element and binds it to
    ''' DataGrid1. Each price comes from a shared field in Module1, so the grid shows whatever the
    ''' most recent calculation left in those fields at the moment the dialog opens.
    ''' </summary>
    Private Sub ZenaElement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Сведения по элементам из последнего расчёта (кнопка Вычислить)
        Dim tabl As New System.Data.DataTable("Цены по элементам")
        tabl.Columns.Add("Элемент")
        tabl.Columns.Add("Цена, руб.")
        ' Format with "F" gives a fixed-point number. Under the invariant culture the tests set,
        ' this has two decimals, e.g. "184.77".
        tabl.Rows.Add("Монтаж окна", Format(Module1.ocnomontach, "F"))
        tabl.Rows.Add("Демонтаж окна", Format(Module1.ocnodemontach, "F"))
        tabl.Rows.Add("Отлив", Format(Module1.otlif, "F"))
        ' The label adds the outer finish name from Module2, so the row text changes with the
        ' selected finish, e.g. "Откосы наружные Пластик уголок 105".
        tabl.Rows.Add("Откосы наружные " & Module2.strOtdelcaNaruchnaya, Format(Module1.otcosinaruchie, "F"))
        tabl.Rows.Add("Уборка мусора", Format(Module1.uborcamusora, "F"))
        tabl.Rows.Add("Запенивание", Format(Module1.zapenitabris, "F"))
        tabl.Rows.Add("Откосы внутренние " & Module2.strOtdelcaWnutrenaya, Format(Module1.otcjsivnutrennie, "F"))
        tabl.Rows.Add("Подоконник", Format(Module1.podoconnik, "F"))
        tabl.Rows.Add("Наличник", Format(Module1.nalichnic_Zavorit, "F"))
        tabl.Rows.Add("Подподоконная планка", Format(Module1.Podpodoconnaya_Planca, "F"))
        tabl.Rows.Add("Помыть окно", Format(Module1.Pomit_Ocno, "F"))
        tabl.Rows.Add("Москитная сетка", Format(Module1.moskitka, "F"))
        tabl.Rows.Add("Ограничитель открывания", Format(Module1.ogranichitel, "F"))
        tabl.Rows.Add("Доставка", Format(Module1.dostavka, "F"))
        tabl.Rows.Add("Фурнитура", Format(Module1.FURNITURA, "F"))
        ' The total row reads its own field and does not sum the rows above.
        tabl.Rows.Add("Итого", Format(Module1.Itog_summa_po_elementam, "F"))
        DataGrid1.DataSource = tabl
    End Sub
End Class
