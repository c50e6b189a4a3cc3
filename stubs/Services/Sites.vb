' The activation site, which always refuses an extension, and the trailer rental registration site,
' which records a registration and thanks the sender.
Imports System.Collections.Specialized
Imports System.IO

Public Module Sites

    ''' <summary>
    ''' The activation (licence) server: it grants nothing.
    ''' </summary>
    Public Function Extension(query As NameValueCollection) As String
        Return "Extension refused for " & query("idc") & " (" & query("emailid") & "): free extensions already exceeded."
    End Function

    ''' <summary>
    ''' The fields the registration form sends: shipper (B*), receiver (R*) and the sender's own.
    ''' </summary>
    Private ReadOnly RegistrationFields As String() = {"BL", "BC", "BCity", "BP", "BPhone", "BEmail", "RS", "RC", "RCity", "RP", "RPhone", "REmail", "sctext7", "sctext8", "sname", "sphone", "semail", "scompany", "Instruction"}

    Public Function Registration(query As NameValueCollection) As String
        Dim missing = RegistrationFields.Where(Function(f) query(f) Is Nothing).ToList()
        If missing.Count > 0 Then Return "<html><body>Registration not recorded: missing " & String.Join(", ", missing) & ".</body></html>"
        If String.IsNullOrWhiteSpace(query("sname")) OrElse Not query("semail").Contains("@") Then Return "<html><body>Registration not recorded: a name and an e-mail address are needed.</body></html>"
        Dim record = String.Join(vbTab, RegistrationFields.Select(Function(f) f & "=" & query(f)))
        File.AppendAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "registrations.txt"), record & Environment.NewLine)
        Return "<html><body>Thank you, " & Net.WebUtility.HtmlEncode(query("sname")) & ". Your registration is recorded.</body></html>"
    End Function

End Module
