''' <summary>
''' Program-wide switches that the splash screens read.
''' </summary>
Public Class Main
    ''' <summary>
    ''' True on development builds, which show their own splash image.
    ''' </summary>
    Public Shared dev As Boolean = False
    ''' <summary>
    ''' Copies monitored, shown on the splash screen.
    ''' </summary>
    Public Shared cCount As Integer = 0
    Public Shared ReadOnly Property Instance As New Main
    ''' <summary>
    ''' The sign-out screen and the desktop, which the UPS registration screen brings forward as it
    ''' closes.
    ''' </summary>
    Public ReadOnly Property SAOut As New SAOut
    Public ReadOnly Property SADesktop As New SADesktop
End Class
