' Edits four integer prices kept in shared module fields and saves each one as a one-line text
' file in a fixed folder. On load, the boxes are filled from the fields and all four files are
' rewritten unless the first price is zero. The button converts the boxes back into the fields,
' then rewrites only the files whose box is non-zero.
Partial Public Class Form3

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Each assignment converts the box text to Integer; empty or non-numeric text shows a message
    ''' and keeps the dialog open before any file is written.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'naznajenie konstant
        Try
            ' If a conversion fails partway, the fields assigned before it keep their new values
            ' even though the handler exits.
            ogranichitel = TextBox4.Text
            dostavka = TextBox2.Text
            moskitka = TextBox3.Text
            Summarinok = TextBox1.Text
        Catch
            MsgBox("Введите цены, только целые числа без букв.", 0)
            Exit Sub
        End Try
        ' The text is compared numerically with 0, so a zero total only shows the message, and
        ' execution continues on to the remaining files.
        If TextBox1.Text = 0 Then
            MsgBox("Введите все данные, заполните все поля.")
        Else
            ' Each file is recreated, which replaces its previous content with the single number.
            Dim wstr As New StreamWriter("c:\WINDOWS\NewFolder\zena.txt")
            wstr.WriteLine(Summarinok)
            wstr.Close()
        End If
        'Запись в файл новой цены
        If TextBox2.Text = 0 Then
            ' Closing frm, the form passed to Application.Run, ends the application's message
            ' loop.
            frm.Close()
        Else
            Dim wstr As New StreamWriter("c:\WINDOWS\NewFolder\zenadostavka.txt")
            wstr.WriteLine(dostavka)
            wstr.Close()
        End If
        If TextBox3.Text = 0 Then
        Else
            Dim wstr As New StreamWriter("c:\WINDOWS\NewFolder\zenamoskitka.txt")
            wstr.WriteLine(moskitka)
            wstr.Close()
        End If
        If TextBox4.Text = 0 Then
            frm.Close()
        Else
            Dim wstr As New StreamWriter("c:\WINDOWS\NewFolder\ogranichitel.txt")
            wstr.WriteLine(ogranichitel)
            wstr.Close()
        End If
        Me.Close()
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = Summarinok
        TextBox2.Text = dostavka
        TextBox3.Text = moskitka
        TextBox4.Text = ogranichitel
        ' The files are rewritten only when the total is non-zero, so a zero total leaves all four
        ' files as they were.
        If TextBox1.Text = 0 Then
            frmForm3.Close()
        Else
            Dim wstr As New StreamWriter("c:\WINDOWS\NewFolder\zena.txt")
            wstr.WriteLine(Summarinok)
            wstr.Close()
            Dim wstr1 As New StreamWriter("c:\WINDOWS\NewFolder\zenadostavka.txt")
            wstr1.WriteLine(dostavka)
            wstr1.Close()

            Dim wstr2 As New StreamWriter("c:\WINDOWS\NewFolder\zenamoskitka.txt")
            wstr2.WriteLine(moskitka)
            wstr2.Close()
            Dim wstr3 As New StreamWriter("c:\WINDOWS\NewFolder\ogranichitel.txt")
            wstr3.WriteLine(ogranichitel)
            wstr3.Close()
        End If

    End Sub
End Class
