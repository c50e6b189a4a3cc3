' Declares the main form's controls and the per-instance state it keeps: a menu, three tab pages
' of FedEx and UPS option controls, a background worker, a timer and an updater control, along
' with many lists, decimal and string fields that start empty or zero. Constructing the form runs
' the field initializers first, so every ArrayList and DataTable exists before InitializeComponent
' builds the controls. Only after that is the certificate policy replaced. None of the fields are
' Shared, so two open frmMain instances keep separate values. Dispose releases the designer's
' component container before handing off to the base form.
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Threading
Imports Microsoft.Win32
Imports System.Diagnostics
Imports System.Management


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even if disposing the component container
        ' throws, so the window handle and child controls are still released.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be gone, so the container is only touched on an explicit
            ' Dispose; the Nothing check guards the case where the container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If

        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods attach through Handles clauses; if one of these fields is
    ''' reassigned, VB unhooks the handlers from the old control and hooks them to the new one.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' ShowDialog on this dialog returns a DialogResult, and its FileName is only meaningful when
    ''' that result is OK; on Cancel it keeps whatever it held before.
    ''' </summary>
    Friend WithEvents OpenFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' As with the file dialog, SelectedPath should only be read after ShowDialog returns OK.
    ''' </summary>
    Friend WithEvents FBD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Render_Button As System.Windows.Forms.Button
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, so code there must not read or set these controls
    ''' directly; ProgressChanged and RunWorkerCompleted are raised back on the UI thread when
    ''' RunWorkerAsync is called from it.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' RadioButtons exclude each other only within the same parent container, so which of these
    ''' options can be chosen together depends on the group box each one is placed in, not on its
    ''' name.
    ''' </summary>
    Friend WithEvents radioOff As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents radioBoth As System.Windows.Forms.RadioButton
    Friend WithEvents radioAcct As System.Windows.Forms.RadioButton
    Friend WithEvents radioList As System.Windows.Forms.RadioButton
    Friend WithEvents txtFedexHandling As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioTube As System.Windows.Forms.RadioButton
    Friend WithEvents RadioEnvelope As System.Windows.Forms.RadioButton
    Friend WithEvents RadioPackage As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents radioAuto As System.Windows.Forms.RadioButton
    Friend WithEvents radioResidential As System.Windows.Forms.RadioButton
    Friend WithEvents radioCommercial As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComResOnly As System.Windows.Forms.CheckBox
    Friend WithEvents FedexPriorityOvernight As System.Windows.Forms.CheckBox
    Friend WithEvents FedexEuropePriortiy As System.Windows.Forms.CheckBox
    Friend WithEvents Fedex2day As System.Windows.Forms.CheckBox
    Friend WithEvents FedexIntlPrio As System.Windows.Forms.CheckBox
    Friend WithEvents FedexExpressSaver As System.Windows.Forms.CheckBox
    Friend WithEvents FedexIntlEcon As System.Windows.Forms.CheckBox
    Friend WithEvents FedexGround As System.Windows.Forms.CheckBox
    Friend WithEvents FedexStdOvernight As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ConfigureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents upsNextDayAirEarlyAM As System.Windows.Forms.CheckBox
    Friend WithEvents upsWorldwideSaver As System.Windows.Forms.CheckBox
    Friend WithEvents upsWorldwideExpedited As System.Windows.Forms.CheckBox
    Friend WithEvents upsWorldwideExpress As System.Windows.Forms.CheckBox
    Friend WithEvents upsStandardInternational As System.Windows.Forms.CheckBox
    Friend WithEvents upsGround As System.Windows.Forms.CheckBox
    Friend WithEvents ups3DaySelect As System.Windows.Forms.CheckBox
    Friend WithEvents ups2ndDayAir As System.Windows.Forms.CheckBox
    Friend WithEvents upsNextDayAirSaver As System.Windows.Forms.CheckBox
    Friend WithEvents upsNextDayAir As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupUPSPackaging As System.Windows.Forms.GroupBox
    Friend WithEvents RadioUPSLarge As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUPSMedium As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUPSSmall As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUPSPallet As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUPS25Kg As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUPS10kg As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUPSExpressBox As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUPSTube As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUPSPackage As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUPSLetter As System.Windows.Forms.RadioButton
    Friend WithEvents ups2ndDayAirAM As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents upsHandlingBoth As System.Windows.Forms.RadioButton
    Friend WithEvents upsHandlingAcctOnly As System.Windows.Forms.RadioButton
    Friend WithEvents upsHandlingListOnly As System.Windows.Forms.RadioButton
    Friend WithEvents upsHandlingOff As System.Windows.Forms.RadioButton
    Friend WithEvents txtUpsHandling As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents radioBox As System.Windows.Forms.RadioButton
    Friend WithEvents radioPak As System.Windows.Forms.RadioButton
    Friend WithEvents CheckSaturday As System.Windows.Forms.CheckBox
    Friend WithEvents fedexFirstOvernight As System.Windows.Forms.CheckBox
    Friend WithEvents FedexInternationalGround As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents upsAuto As System.Windows.Forms.RadioButton
    Friend WithEvents upsResidential As System.Windows.Forms.RadioButton
    Friend WithEvents upsCommercial As System.Windows.Forms.RadioButton
    Friend WithEvents upsCOMRES As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioOccasionialPickup As System.Windows.Forms.RadioButton
    Friend WithEvents radioRegularPickup As System.Windows.Forms.RadioButton
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents checkExceed100 As System.Windows.Forms.CheckBox
    Friend WithEvents txtCODCollect As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents checkCOD As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtDimensionHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtDimensionWidth As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDimensionLength As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents checkDimensions As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents radioSignature As System.Windows.Forms.RadioButton
    Friend WithEvents radioAdultSignature As System.Windows.Forms.RadioButton
    Friend WithEvents radioNoSignature As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handler
    ''' may touch controls, but a slow handler freezes the window and ticks never overlap.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' ToolStripMenuItem1 is a ToolStripSeparator despite its name, so it has no Click to handle
    ''' and only splits the menu visually.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RenewSubscriptionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A DateTimePicker's Value starts at the current date and time when the control is created and
    ''' stays there until the user or code changes it.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ContactSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents radioUPSRetail As System.Windows.Forms.RadioButton
    Friend WithEvents radioUPSOccasional As System.Windows.Forms.RadioButton
    Friend WithEvents radioUPSDaily As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioUPSUnkown As System.Windows.Forms.RadioButton
    Friend WithEvents radioUPSPak As System.Windows.Forms.RadioButton
    Friend WithEvents checkAdditionalHandling As System.Windows.Forms.CheckBox
    Friend WithEvents EnterSerialKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fedex2DayAM As System.Windows.Forms.CheckBox
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' AutomaticUpdater1 is the only field whose type comes from outside the System namespaces, so
    ''' loading the form needs the wyDay.Controls assembly present.
    ''' </summary>
    Friend WithEvents AutomaticUpdater1 As wyDay.Controls.AutomaticUpdater
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboUPSAcct As System.Windows.Forms.ComboBox
    Friend WithEvents upsWorldwideExpressPlus As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

#Region "Init"

    ''' <summary>
    ''' DBOK starts False on each new form and reads as False until some code sets it True.
    ''' </summary>
    Private DBOK As Boolean = False

    ''' <summary>
    ''' InitDT is created empty, with no columns or rows, before the constructor body runs, so
    ''' reading it before it is filled gives zero rows instead of a null reference.
    ''' </summary>
    Private InitDT As New DataTable

    ''' <summary>
    ''' JustReOpened also starts False per instance; being an instance field, its value does not
    ''' survive the form being closed and recreated.
    ''' </summary>
    Private JustReOpened As Boolean = False

    ''' <summary>
    ''' InitializeComponent has to come first because it creates the controls that the WithEvents
    ''' fields refer to; setup placed before it would find those fields still Nothing.
    ''' ServicePointManager.CertificatePolicy is process-wide, so the ServiceCertificatePolicy set
    ''' afterwards applies to every later HTTPS connection in the application, not just this form's.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        System.Net.ServicePointManager.CertificatePolicy = New ServiceCertificatePolicy()

    End Sub

#End Region

    ''' <summary>
    ''' SheetName1 to SheetName3 have no initializer, so they are Nothing rather than empty strings
    ''' until assigned; String.IsNullOrEmpty covers both states, while a Length call on them would
    ''' throw.
    ''' </summary>
    Dim SheetName1 As String
    Dim SheetName2 As String
    Dim SheetName3 As String

    ''' <summary>
    ''' Both tables are created empty per form instance; they gain columns only when filled, so code
    ''' indexing a column by name must run after that fill or it throws.
    ''' </summary>
    Dim SheetTableA As New System.Data.DataTable
    Dim SheetTableB As New System.Data.DataTable

#Region "UPS Global Settings"
    ''' <summary>
    ''' Fourteen UPS lists, each an empty ArrayList created with the form; ArrayList stores Object,
    ''' so items read back need a cast or conversion to their real type, and a wrong type surfaces
    ''' only at run time.
    ''' </summary>
    Dim UpsList01 As New System.Collections.ArrayList
    Dim UpsList02 As New System.Collections.ArrayList
    Dim UpsList03 As New System.Collections.ArrayList
    Dim UpsList04 As New System.Collections.ArrayList
    Dim UpsList05 As New System.Collections.ArrayList
    Dim UpsList06 As New System.Collections.ArrayList
    Dim UpsList07 As New System.Collections.ArrayList
    Dim UpsList08 As New System.Collections.ArrayList
    Dim UpsList09 As New System.Collections.ArrayList
    Dim UpsList10 As New System.Collections.ArrayList
    Dim UpsList11 As New System.Collections.ArrayList
    Dim UpsList12 As New System.Collections.ArrayList
    Dim UpsList13 As New System.Collections.ArrayList
    Dim UpsList14 As New System.Collections.ArrayList

    ''' <summary>
    ''' Without initializers these two Decimals still start at 0D, the same as the explicitly zeroed
    ''' Cost fields below.
    ''' </summary>
    Dim UpsAmountA As Decimal
    Dim UpsAmountB As Decimal

#End Region

    ''' <summary>
    ''' RateList01 to RateList52 follow the same pattern as the UPS lists: 52 empty ArrayLists per
    ''' instance holding untyped items, created before InitializeComponent runs.
    ''' </summary>
    Dim RateList01 As New System.Collections.ArrayList
    Dim RateList02 As New System.Collections.ArrayList
    Dim RateList03 As New System.Collections.ArrayList
    Dim RateList04 As New System.Collections.ArrayList
    Dim RateList05 As New System.Collections.ArrayList
    Dim RateList06 As New System.Collections.ArrayList
    Dim RateList07 As New System.Collections.ArrayList
    Dim RateList08 As New System.Collections.ArrayList
    Dim RateList09 As New System.Collections.ArrayList
    Dim RateList10 As New System.Collections.ArrayList
    Dim RateList11 As New System.Collections.ArrayList
    Dim RateList12 As New System.Collections.ArrayList
    Dim RateList13 As New System.Collections.ArrayList
    Dim RateList14 As New System.Collections.ArrayList
    Dim RateList15 As New System.Collections.ArrayList
    Dim RateList16 As New System.Collections.ArrayList
    Dim RateList17 As New System.Collections.ArrayList
    Dim RateList18 As New System.Collections.ArrayList
    Dim RateList19 As New System.Collections.ArrayList
    Dim RateList20 As New System.Collections.ArrayList
    Dim RateList21 As New System.Collections.ArrayList
    Dim RateList22 As New System.Collections.ArrayList
    Dim RateList23 As New System.Collections.ArrayList
    Dim RateList24 As New System.Collections.ArrayList
    Dim RateList25 As New System.Collections.ArrayList
    Dim RateList26 As New System.Collections.ArrayList
    Dim RateList27 As New System.Collections.ArrayList
    Dim RateList28 As New System.Collections.ArrayList
    Dim RateList29 As New System.Collections.ArrayList
    Dim RateList30 As New System.Collections.ArrayList
    Dim RateList31 As New System.Collections.ArrayList
    Dim RateList32 As New System.Collections.ArrayList
    Dim RateList33 As New System.Collections.ArrayList
    Dim RateList34 As New System.Collections.ArrayList
    Dim RateList35 As New System.Collections.ArrayList
    Dim RateList36 As New System.Collections.ArrayList
    Dim RateList37 As New System.Collections.ArrayList
    Dim RateList38 As New System.Collections.ArrayList
    Dim RateList39 As New System.Collections.ArrayList
    Dim RateList40 As New System.Collections.ArrayList
    Dim RateList41 As New System.Collections.ArrayList
    Dim RateList42 As New System.Collections.ArrayList
    Dim RateList43 As New System.Collections.ArrayList
    Dim RateList44 As New System.Collections.ArrayList
    Dim RateList45 As New System.Collections.ArrayList
    Dim RateList46 As New System.Collections.ArrayList
    Dim RateList47 As New System.Collections.ArrayList
    Dim RateList48 As New System.Collections.ArrayList
    Dim RateList49 As New System.Collections.ArrayList
    Dim RateList50 As New System.Collections.ArrayList
    Dim RateList51 As New System.Collections.ArrayList
    Dim RateList52 As New System.Collections.ArrayList

    'Costs
    Dim Cost01 As Decimal = 0
    ''' <summary>
    ''' Cost01 through Cost46 are Decimal, so sums and differences keep exact base-ten fractions;
    ''' for example 0.10 + 0.20 gives exactly 0.30, where Double would give 0.30000000000000004.
    ''' </summary>
    Dim Cost02 As Decimal = 0
    Dim Cost03 As Decimal = 0
    Dim Cost04 As Decimal = 0
    Dim Cost05 As Decimal = 0
    Dim Cost06 As Decimal = 0
    Dim Cost07 As Decimal = 0
    Dim Cost08 As Decimal = 0
    Dim Cost09 As Decimal = 0
    Dim Cost10 As Decimal = 0
    Dim Cost11 As Decimal = 0
    Dim Cost12 As Decimal = 0
    Dim Cost13 As Decimal = 0
    Dim Cost14 As Decimal = 0
    Dim Cost15 As Decimal = 0
    Dim Cost16 As Decimal = 0
    Dim Cost17 As Decimal = 0
    Dim Cost18 As Decimal = 0
    Dim Cost19 As Decimal = 0
    Dim Cost20 As Decimal = 0
    Dim Cost21 As Decimal = 0
    Dim Cost22 As Decimal = 0
    Dim Cost23 As Decimal = 0
    Dim Cost24 As Decimal = 0
    Dim Cost25 As Decimal = 0
    Dim Cost26 As Decimal = 0
    Dim Cost27 As Decimal = 0
    Dim Cost28 As Decimal = 0
    Dim Cost29 As Decimal = 0
    Dim Cost30 As Decimal = 0
    Dim Cost31 As Decimal = 0
    Dim Cost32 As Decimal = 0
    Dim Cost33 As Decimal = 0
    Dim Cost34 As Decimal = 0
    Dim Cost35 As Decimal = 0
    Dim Cost36 As Decimal = 0
    Dim Cost37 As Decimal = 0
    Dim Cost38 As Decimal = 0
    Dim Cost39 As Decimal = 0
    Dim Cost40 As Decimal = 0
    Dim Cost41 As Decimal = 0
    Dim Cost42 As Decimal = 0
    Dim Cost43 As Decimal = 0
    Dim Cost44 As Decimal = 0
    Dim Cost45 As Decimal = 0
    Dim Cost46 As Decimal = 0


    ''' <summary>
    ''' Three more empty ArrayLists with the same untyped-item rules as the lists above.
    ''' </summary>
    Dim ExtraList1 As New System.Collections.ArrayList
    Dim ExtraList2 As New System.Collections.ArrayList
    Dim ExtraList3 As New System.Collections.ArrayList

    ''' <summary>
    ''' ResultText starts as String.Empty, not Nothing, so reading its Length or calling its methods
    ''' works before any result is written.
    ''' </summary>
    Dim ResultText As String = String.Empty

#Region "Fedex Costs - Global"

    ''' <summary>
    ''' FedexCost01 to FedexCost06 are zeroed only by field initialization when a form is created,
    ''' so values carry over between uses of the same form unless assigned again.
    ''' </summary>
    Dim FedexCost01 As Decimal = 0
    Dim FedexCost02 As Decimal = 0
    Dim FedexCost03 As Decimal = 0
    Dim FedexCost04 As Decimal = 0
    Dim FedexCost05 As Decimal = 0
    Dim FedexCost06 As Decimal = 0

    ''' <summary>
    ''' FedexCost07 to FedexCost12 follow the same rule: zero on a new form, otherwise holding their
    ''' last assigned value.
    ''' </summary>
    Dim FedexCost07 As Decimal = 0
    Dim FedexCost08 As Decimal = 0
    Dim FedexCost09 As Decimal = 0
    Dim FedexCost10 As Decimal = 0
    Dim FedexCost11 As Decimal = 0
    Dim FedexCost12 As Decimal = 0


    ''' <summary>
    ''' StampDate has no initializer, so it holds DateTime.MinValue until assigned; being a
    ''' Structure it can never be Nothing, so an unset stamp is recognized by comparing with
    ''' DateTime.MinValue.
    ''' </summary>
    Dim StampDate As DateTime

#End Region


    ''' <summary>
    ''' TextValue01 to TextValue42 all start as String.Empty rather than Nothing, unlike the
    ''' SheetName fields, so string methods on them can be called before assignment without a null
    ''' reference.
    ''' </summary>
    Dim TextValue01 As String = String.Empty
    Dim TextValue02 As String = String.Empty
    Dim TextValue03 As String = String.Empty
    Dim TextValue04 As String = String.Empty
    Dim TextValue05 As String = String.Empty
    Dim TextValue06 As String = String.Empty
    Dim TextValue07 As String = String.Empty
    Dim TextValue08 As String = String.Empty
    Dim TextValue09 As String = String.Empty
    Dim TextValue10 As String = String.Empty
    Dim TextValue11 As String = String.Empty
    Dim TextValue12 As String = String.Empty
    Dim TextValue13 As String = String.Empty
    Dim TextValue14 As String = String.Empty
    Dim TextValue15 As String = String.Empty
    Dim TextValue16 As String = String.Empty
    Dim TextValue17 As String = String.Empty
    Dim TextValue18 As String = String.Empty
    Dim TextValue19 As String = String.Empty
    Dim TextValue20 As String = String.Empty
    Dim TextValue21 As String = String.Empty
    Dim TextValue22 As String = String.Empty
    Dim TextValue23 As String = String.Empty
    Dim TextValue24 As String = String.Empty
    Dim TextValue25 As String = String.Empty
    Dim TextValue26 As String = String.Empty
    Dim TextValue27 As String = String.Empty
    Dim TextValue28 As String = String.Empty
    Dim TextValue29 As String = String.Empty
    Dim TextValue30 As String = String.Empty
    Dim TextValue31 As String = String.Empty
    Dim TextValue32 As String = String.Empty
    Dim TextValue33 As String = String.Empty
    Dim TextValue34 As String = String.Empty
    Dim TextValue35 As String = String.Empty
    Dim TextValue36 As String = String.Empty
    Dim TextValue37 As String = String.Empty
    Dim TextValue38 As String = String.Empty
    Dim TextValue39 As String = String.Empty
    Dim TextValue40 As String = String.Empty
    Dim TextValue41 As String = String.Empty
    Dim TextValue42 As String = String.Empty

End Class
