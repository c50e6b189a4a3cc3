' Declares a Windows Forms form whose controls are held in WithEvents fields, together with a set
' of per-instance string fields and a Boolean flag. The constructor calls InitializeComponent
' before anything else, and Dispose releases the component container before the base Form disposes
' itself.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class upsValidation
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from any code in the assembly, and WithEvents lets
    ''' methods of this class handle their events through Handles clauses.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtAcct As System.Windows.Forms.TextBox
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents txtInvoiceNum As System.Windows.Forms.TextBox
    Friend WithEvents dtInvoiceDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtInvoiceAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtContrID As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label

    ''' <summary>
    ''' Class-level Dim fields are Private; each string starts as String.Empty rather than Nothing,
    ''' so a new form can read or compare them without a null check.
    ''' </summary>
    Dim blnLoading As Boolean = False
    Dim strAcctNum As String = String.Empty
    Dim strZipCode As String = String.Empty
    Dim strInvNum As String = String.Empty
    Dim strInvDate As String = String.Empty
    Dim strInvAmount As String = String.Empty
    Dim strCurrency As String = String.Empty
    Dim strCheckID As String = String.Empty
    Dim strUserName As String = String.Empty
    Dim strUPS As String = String.Empty
    Dim strDb As String = String.Empty
    Dim strCountry As String = String.Empty
    Dim strZipState As String = String.Empty

    ''' <summary>
    ''' The control fields stay Nothing until assigned, so InitializeComponent has to run before any
    ''' code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally guarantees MyBase.Dispose runs even if disposing the container throws.
        Try
            ' When disposing is False the call comes from the finalizer, where managed objects
            ' must not be touched; components may also be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
