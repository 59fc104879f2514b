' Stand-in for the desktop speaking-character ActiveX control and its interop assemblies
' (AxAgentObjects, AgentObjects), which need COM and can't be had here. It is not a rebuild:
' it only lets Form1's own code run, and writes one line to standard output for each thing the
' character is told to do, so that a run shows what the assistant says.

Namespace AxAgentObjects

    ''' <summary>The control that Form1.Designer.vb places on the form as AxAgent1.</summary>
    Public Class AxAgent
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event ActivateInput(ByVal sender As Object, ByVal e As _AgentEvents_ActivateInputEvent)

        Public Property OcxState As System.Windows.Forms.AxHost.State

        Public ReadOnly Property Characters As New AgentCharacters

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The characters that the control has loaded, by their id.</summary>
    Public Class AgentCharacters
        Private ReadOnly loaded As New System.Collections.Generic.Dictionary(Of String, AgentObjects.IAgentCtlCharacterEx)

        Public Sub Load(ByVal characterId As String)
            loaded(characterId) = New AgentObjects.AgentCharacter(characterId)
        End Sub

        ''' <summary>Fails with KeyNotFoundException for an id that was never loaded.</summary>
        Public Function Item(ByVal characterId As String) As AgentObjects.IAgentCtlCharacterEx
            Return loaded(characterId)
        End Function
    End Class

    Public Class _AgentEvents_ActivateInputEvent
    End Class

End Namespace

Namespace AgentObjects

    Public Interface IAgentCtlCharacterEx
        Property LanguageID As Integer
        Sub Show()
        Sub Speak(ByVal text As String)
        Sub Play(ByVal animation As String)
        Sub MoveTo(ByVal x As Integer, ByVal y As Integer)
    End Interface

    ''' <summary>A loaded character: each call prints one line that names it.</summary>
    Public Class AgentCharacter
        Implements IAgentCtlCharacterEx

        Private ReadOnly id As String

        Public Sub New(ByVal characterId As String)
            id = characterId
        End Sub

        Public Property LanguageID As Integer Implements IAgentCtlCharacterEx.LanguageID

        Public Sub Show() Implements IAgentCtlCharacterEx.Show
            Console.WriteLine(id & " shows")
        End Sub

        Public Sub Speak(ByVal text As String) Implements IAgentCtlCharacterEx.Speak
            Console.WriteLine(id & " says: " & text)
        End Sub

        Public Sub Play(ByVal animation As String) Implements IAgentCtlCharacterEx.Play
            Console.WriteLine(id & " plays: " & animation)
        End Sub

        Public Sub MoveTo(ByVal x As Integer, ByVal y As Integer) Implements IAgentCtlCharacterEx.MoveTo
            Console.WriteLine(id & " moves to " & x & ", " & y)
        End Sub
    End Class

End Namespace
