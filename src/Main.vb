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
End Class
