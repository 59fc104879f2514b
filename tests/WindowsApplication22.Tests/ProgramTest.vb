''' <summary>
''' Each test starts the program in a new empty working folder, as a new user would, reads what
''' the assistant prints, and answers the program's modal dialogs from a WinForms timer.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    Protected Const Folder As String = "c:\WINDOWS\NewFolder\"
    Private ReadOnly home As String = Environment.CurrentDirectory
    Private ReadOnly work As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly standardOutput As IO.TextWriter = System.Console.Out
    Private ReadOnly printed As New IO.StringWriter
    Private ReadOnly timers As New List(Of Timer)
    Private answered As Integer
    Private failure As Exception
    ''' <summary>The texts of the message boxes that Dismiss closed, in order.</summary>
    Protected ReadOnly Messages As New List(Of String)

    Protected Sub New()
        IO.Directory.CreateDirectory(work)
        Environment.CurrentDirectory = work
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        System.Console.SetOut(printed)
        AddHandler Application.ThreadException, AddressOf Failed
        ' A new process starts with these empty; here the tests share one.
        Module1.Summarinok = 0 : Module1.dostavka = 0 : Module1.moskitka = 0 : Module1.ogranichitel = 0
        Module2.reg = Nothing : Module2.SummaZapusk1 = Nothing
    End Sub

    ''' <summary>Starts the program's shared Form1 as Sub Main does; its Load runs now.</summary>
    Protected Function Start() As Form1
        Module2.frm = New Form1
        Module2.frm.Show()
        Return Module2.frm
    End Function

    ''' <summary>Starts it as a user who entered the four prices at an earlier start.</summary>
    Protected Function StartWithPrices() As Form1
        Save("zena.txt", 1400) : Save("zenadostavka.txt", 300) : Save("zenamoskitka.txt", 200) : Save("ogranichitel.txt", 100)
        Return Start()
    End Function

    ''' <summary>Types the sizes into the boxes in order (window, door, second window), presses
    ''' "Вычислить" and returns the result that TextBox9 shows.</summary>
    Protected Shared Function Calculate(ByVal frm As Form1, ByVal ParamArray sizes() As String) As String
        Dim boxes = {frm.TextBox1, frm.TextBox2, frm.TextBox3, frm.TextBox4, frm.TextBox5, frm.TextBox6}
        For i = 0 To sizes.Length - 1
            boxes(i).Text = sizes(i)
        Next
        frm.Button1.PerformClick()
        Return frm.TextBox9.Text
    End Function

    ''' <summary>Writes a data file as the program does, in the folder that Form1_Load makes.</summary>
    Protected Sub Save(ByVal name As String, ByVal value As Object)
        IO.Directory.CreateDirectory(Folder.TrimEnd("\"c))
        Dim file As New IO.StreamWriter(Folder & name)
        file.WriteLine(value)
        file.Close()
    End Sub

    Protected Function Saved(ByVal name As String) As String
        Return IO.File.ReadAllText(Folder & name).Trim()
    End Function

    Protected ReadOnly Property Output As String
        Get
            Return printed.ToString()
        End Get
    End Property

    ''' <summary>
    ''' Hands the next modal dialog that opens to answer. Answers given in a row go to the dialogs
    ''' in the order they open, also to one that opens while an earlier answer runs.
    ''' </summary>
    Protected Sub WhenOpens(ByVal answer As Action(Of Form))
        Dim turn As Integer = timers.Count
        Dim t As New Timer With {.Interval = 50}
        timers.Add(t)
        AddHandler t.Tick, Sub()
                               Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                               If answered <> turn OrElse dialog Is Nothing OrElse dialog.Tag IsNot Nothing Then Return
                               t.Stop()
                               dialog.Tag = turn
                               answered += 1
                               answer(dialog)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Types text into an InputBox and presses OK.</summary>
    Protected Shared Function Typing(ByVal text As String) As Action(Of Form)
        Return Sub(dialog)
                   dialog.Controls.OfType(Of TextBox).Single().Text = text
                   dialog.AcceptButton.PerformClick()
               End Sub
    End Function

    ''' <summary>Enters the four prices into Form3 and presses "Ввод".</summary>
    Protected Shared Function EnteringPrices(ByVal montach As String, ByVal dostavka As String, ByVal moskitka As String, ByVal ogranichitel As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim prices = DirectCast(dialog, Form3)
                   prices.TextBox1.Text = montach
                   prices.TextBox2.Text = dostavka
                   prices.TextBox3.Text = moskitka
                   prices.TextBox4.Text = ogranichitel
                   prices.Button1.PerformClick()
               End Sub
    End Function

    ''' <summary>Notes a MsgBox's text (Mono's message box keeps it in msgbox_text) and closes it.</summary>
    Protected Sub Dismiss(ByVal dialog As Form)
        Messages.Add(CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)))
        dialog.Close()
    End Sub

    Private Sub Failed(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        failure = e.Exception
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timers.ForEach(Sub(t) t.Dispose())
        RemoveHandler Application.ThreadException, AddressOf Failed
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        System.Console.SetOut(standardOutput)
        Environment.CurrentDirectory = home
        IO.Directory.Delete(work, True)
        If failure IsNot Nothing Then Throw New Exception("A dialog's answer failed", failure)
        Assert.Equal(timers.Count, answered)
    End Sub
End Class
