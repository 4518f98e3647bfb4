' Stand-in for the sound output device that the program plays to. Its outputs are named in the
' environment variable AUDIO_OUTPUTS, separated by ';'. It keeps the output that plays and the
' left and right volume (0 to 100).
Namespace Audio

    Public Class Player
        Private LeftVolume As Integer = 50
        Private RightVolume As Integer = 50

        ' The index in Outputs of the output that plays; -1 for none.
        Public Property OutputDevice As Integer = -1

        Public ReadOnly Property Outputs As String()
            Get
                Dim Names As String = If(Environment.GetEnvironmentVariable("AUDIO_OUTPUTS"), "")
                Return Names.Split({";"c}, StringSplitOptions.RemoveEmptyEntries)
            End Get
        End Property

        Public Sub SetPlayerVolume(ByVal Left As Integer, ByVal Right As Integer)
            LeftVolume = Left
            RightVolume = Right
        End Sub

        Public Sub GetPlayerVolume(ByRef Left As Integer, ByRef Right As Integer)
            Left = LeftVolume
            Right = RightVolume
        End Sub
    End Class

End Namespace
