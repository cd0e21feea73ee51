Imports Webdienstclient.WaehrungsrechnerWebdienst

' Converts the euro amounts named on the command line (100 and 250 if none) through the currency
' service, synchronously and again through konvertiereWaehrungCompleted, and prints the results.
Module Program

    Sub Main(ByVal args() As String)
        Dim betraege() As String = If(args.Length > 0, args, {"100", "250"})
        Dim rechner As New WaehrungsrechnerKlasse()
        Dim fertig As New Threading.AutoResetEvent(False)
        AddHandler rechner.konvertiereWaehrungCompleted,
            Sub(sender As Object, e As konvertiereWaehrungCompletedEventArgs)
                Console.WriteLine("asynchron: " & e.UserState.ToString() & " EUR = " & e.Result.ToString() & " DM")
                fertig.Set()
            End Sub
        For Each betrag As String In betraege
            Dim euro As Double = Double.Parse(betrag, Globalization.CultureInfo.InvariantCulture)
            Console.WriteLine("synchron:  " & betrag & " EUR = " & rechner.konvertiereWaehrung(euro).ToString() & " DM")
            rechner.konvertiereWaehrungAsync(euro, betrag)
            fertig.WaitOne()
        Next
    End Sub

End Module
