' The UPS terms service that the terms screen (upsAgreement) posts its access request to: the terms
' are written for the country and language of the request (its xml:lang, such as en-US).
Public Module UpsTerms

    Private ReadOnly Topics As String() = {"the shipping software", "rates and quotes", "tracking data", "labels printed with it",
        "the shipper's account", "charges and payment", "late payment and default", "claims for loss or damage", "the end of this agreement"}

    Public Function Answer(body As String) As String
        Dim request As XDocument
        Try
            request = XDocument.Parse(body)
        Catch ex As Xml.XmlException
            Return Refusal("The access request is not well formed XML.")
        End Try
        Dim lang = request.Root.Attribute(XNamespace.Xml + "lang")
        If request.Root.Name.LocalName <> "AccessRequest" OrElse lang Is Nothing Then Return Refusal("An AccessRequest with xml:lang is needed.")
        Dim parts = lang.Value.Split("-"c)
        Dim language = New Globalization.CultureInfo(parts(0)).EnglishName
        Dim country = If(parts.Length > 1, New Globalization.RegionInfo(parts(1)).EnglishName, "any country")

        Dim terms As New Text.StringBuilder
        terms.AppendLine("UPS Technology Agreement for shippers in " & country & ", in " & language & ".")
        Dim clause = 0
        For round = 1 To 20
            For Each topic In Topics
                clause += 1
                terms.AppendLine()
                terms.AppendLine(clause & ". As to " & topic & ": the shipper in " & country & " uses " & topic & " only for its own shipments, keeps the access licence, user id and password to itself, and reads every notice about " & topic & " in " & language & ". This clause is part " & round & " of the agreement.")
            Next
        Next
        terms.AppendLine()
        terms.Append("End of the agreement for " & country & ".")
        Return New XElement("RatingServiceSelectionResponse",
            New XElement("Response", New XElement("ResponseStatusCode", "1")),
            New XElement("OptionsForRate", terms.ToString())).ToString(SaveOptions.DisableFormatting)
    End Function

    Private Function Refusal(message As String) As String
        Return New XElement("RatingServiceSelectionResponse",
            New XElement("Fault", New XElement("faultcode", "Client"), New XElement("faultstring", message))).ToString(SaveOptions.DisableFormatting)
    End Function

End Module
