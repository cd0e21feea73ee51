Imports Webdienstclient.WaehrungsrechnerWebdienst
Imports Xunit

Public Class WaehrungsrechnerTests
    Implements IClassFixture(Of StandInFixture)

    ''' <summary>
    ''' Turns the event-based call into a blocking one: the handler stores the event arguments and
    ''' sets the event, and the caller waits up to ten seconds before returning them.
    ''' </summary>
    Private Shared Function KonvertiereAsynchron(ByVal rechner As WaehrungsrechnerKlasse, ByVal euro As Double) As konvertiereWaehrungCompletedEventArgs
        Dim antwort As konvertiereWaehrungCompletedEventArgs = Nothing
        Dim fertig As New Threading.ManualResetEvent(False)
        ' The handler is attached before the call starts, so a completion that arrives at once is
        ' not missed.
        AddHandler rechner.konvertiereWaehrungCompleted, Sub(sender As Object, e As konvertiereWaehrungCompletedEventArgs)
                                                             antwort = e
                                                             fertig.Set()
                                                         End Sub
        rechner.konvertiereWaehrungAsync(euro)
        ' A timeout fails the test here, so the helper never returns Nothing just because no
        ' completion came.
        Assert.True(fertig.WaitOne(10000))
        Return antwort
    End Function

    ' J5: an amount converts through the service, synchronously and through the Completed event.
    <Fact>
    Public Sub KonvertiertSynchronUndAsynchron()
        Dim rechner As New WaehrungsrechnerKlasse()
        ' The last argument compares to six decimal places, so 100 must come back as 195.583 at
        ' that precision.
        Assert.Equal(195.583, CDbl(rechner.konvertiereWaehrung(100)), 6)
        Dim antwort As konvertiereWaehrungCompletedEventArgs = KonvertiereAsynchron(rechner, 100)
        Assert.IsType(Of Double)(antwort.Result)
        Assert.Equal(195.583, CDbl(antwort.Result), 6)
    End Sub

    ' A failed call reaches the event's Error, and reading Result throws instead of answering.
    <Fact>
    Public Sub FehlerKommtImEreignisAn()
        Dim rechner As New WaehrungsrechnerKlasse()
        ' With no service at this address the request fails, and the completion carries the error.
        rechner.Url = "http://localhost:80/KeinDienst.asmx"
        Dim antwort As konvertiereWaehrungCompletedEventArgs = KonvertiereAsynchron(rechner, 100)
        Assert.NotNull(antwort.Error)
        ' Reading Result rethrows the stored Error wrapped in TargetInvocationException instead of
        ' returning a value.
        Assert.Throws(Of Reflection.TargetInvocationException)(Function() antwort.Result)
    End Sub

End Class
