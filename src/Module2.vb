''' <summary>
''' Holds shared form instances and strings, and Main starts the message loop on the single Form1
''' instance.
''' </summary>
Module Module2
    Public SummaZapusk As Integer
    Public SummaZapusk1 As String
    Public reg As String
    Public strOtdelcaNaruchnaya As String
    Public strOtdelcaWnutrenaya As String
    Public strOgranichtel As String
    Public frm As New Form1
    Public frmForm3 As New Form3

    Public Sub Main()
        Application.Run(frm)
    End Sub
End Module
