''' <summary>
''' Starts the web-service stand-in (stubs/Services) in this process on the port that the program's
''' settings point at, once for every test class of the "StandIn" collection, and stops it after them.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Private ReadOnly listener As Net.HttpListener

    Public Sub New()
        listener = ElnoLin.Services.Program.Start(New Uri(My.MySettings.Default.ElnoLin_FedExWebReference_RateService).Port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
        listener.Close()
    End Sub

    ''' <summary>
    ''' A private field of a screen, as the screen's own code left it.
    ''' </summary>
    Public Shared Function Field(screen As Object, name As String) As Object
        Return screen.GetType().GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(screen)
    End Function
End Class

<CollectionDefinition("StandIn")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandIn)
End Class
