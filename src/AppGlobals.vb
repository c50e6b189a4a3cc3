''' <summary>
''' What the main window's licence check (CheckFirstTime) works out at start-up.
''' </summary>
Public Class AppGlobals
    ''' <summary>
    ''' This machine's id, "aaaa-bbbb-cccc": the last four characters of the processor, disk and
    ''' board ids. Nothing until CheckFirstTime has run.
    ''' </summary>
    Public Shared MachineId As String
    ''' <summary>
    ''' The trial or licence expiry.
    ''' </summary>
    Public Shared ExpiryDate As Date
    Public Shared SysCode As String
    Public Shared MailAddress As String
    Public Shared MailServer As String
End Class
