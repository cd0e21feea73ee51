' Stand-in for the currency-converter web service (namespace http://tempuri.org/), which cannot be
' reached here. It answers konvertiereWaehrung: the euro amount in Deutsche Mark at the fixed
' rate 1.95583, typed as xsd:double so that the proxy's Object result arrives as a Double.
Module CurrencyStandIn

    Private Const Ns As String = "http://tempuri.org/"
    Private Const DeutscheMarkProEuro As Double = 1.95583

    Public Function Handle(ByVal operation As XmlElement, ByVal header As XmlElement, ByRef responseHeader As String) As String
        If operation.LocalName <> "konvertiereWaehrung" Then Throw New SoapFault("NotSupported", "Operation " & operation.LocalName & " is not served.")
        Dim euro As Double = XmlConvert.ToDouble(Arg(operation, "euro"))
        Return "<konvertiereWaehrungResponse xmlns=""" & Ns & """><konvertiereWaehrungResult xsi:type=""xsd:double"">" &
            XmlConvert.ToString(euro * DeutscheMarkProEuro) & "</konvertiereWaehrungResult></konvertiereWaehrungResponse>"
    End Function

End Module
