''' <summary>
''' Session-wide state shared by every form; values live until the process exits, and nothing here
''' resets them.
''' </summary>
Module Globals
    ''' <summary>
    ''' Has no initializer, so this reads DateTime.MinValue until assigned.
    ''' </summary>
    Friend startTime As DateTime
    ''' <summary>
    ''' Strings start empty rather than Nothing, so concatenation and comparisons work before any
    ''' form fills them.
    ''' </summary>
    Friend text1 As String = String.Empty
    Friend text2 As String = String.Empty
    Friend text3 As String = String.Empty
    Friend text4 As String = String.Empty
    Friend text5 As String = String.Empty
    Friend text6 As String = String.Empty
    Friend text7 As String = String.Empty
    Friend text8 As String = String.Empty
    Friend text9 As String = String.Empty
    Friend text10 As String = String.Empty
    Friend text11 As String = String.Empty
    Friend text12 As String = String.Empty
    Friend text13 As String = String.Empty
    Friend text14 As String = String.Empty
    Friend text15 As String = String.Empty
    Friend text16 As String = String.Empty
    Friend text17 As String = String.Empty
    Friend text18 As String = String.Empty
    Friend text19 As String = String.Empty
    Friend text20 As String = String.Empty
    Friend text21 As String = String.Empty
    Friend text22 As String = String.Empty
    Friend text23 As String = String.Empty
    Friend text24 As String = String.Empty
    Friend text25 As String = String.Empty
    Friend text26 As String = String.Empty
    Friend text27 As String = String.Empty
    Friend text28 As String = String.Empty
    Friend text29 As String = String.Empty
    Friend text30 As String = String.Empty
    Friend flag1 As Boolean = False
    Friend text31 As String = String.Empty
    Friend text32 As String = String.Empty
    Friend text33 As String = String.Empty
    Friend text34 As String = String.Empty
    Friend text35 As String = String.Empty
    Friend text36 As String = String.Empty
    Friend text37 As String = String.Empty
    Friend text38 As String = String.Empty
    Friend text39 As String = String.Empty
    Friend text40 As String = String.Empty
    Friend text41 As String = String.Empty
    Friend text42 As String = String.Empty
    Friend text43 As String = String.Empty
    ''' <summary>
    ''' ArrayList holds Object items, so readers must cast; each list is created once, when the
    ''' module is first used.
    ''' </summary>
    Friend list1 As New ArrayList
    Friend flag2 As Boolean = False
    Friend text44 As String = String.Empty
    Friend text45 As String = String.Empty
    Friend text46 As String = String.Empty
    Friend flag3 As Boolean = False
    Friend text47 As String = String.Empty
    Friend list2 As New ArrayList
    Friend list3 As New ArrayList
    Friend list4 As New ArrayList
    Friend list5 As New ArrayList
    Friend list6 As New ArrayList
    Friend list7 As New ArrayList
    Friend list8 As New ArrayList
    Friend list9 As New ArrayList
    Friend list10 As New ArrayList
    Friend list11 As New ArrayList
    Friend list12 As New ArrayList
    Friend list13 As New ArrayList
    Friend list14 As New ArrayList
    Friend list15 As New ArrayList
    ''' <summary>
    ''' Created with no columns; columns must exist before any row is added.
    ''' </summary>
    Friend table1 As New DataTable
    ''' <summary>
    ''' Export file column chosen for each shipping field (NewFields), and the columns of the
    ''' export file the main window last read.
    ''' </summary>
    Friend Name As String = String.Empty
    Friend Company As String = String.Empty
    Friend Street1 As String = String.Empty
    Friend Street2 As String = String.Empty
    Friend City As String = String.Empty
    Friend State As String = String.Empty
    Friend Zip As String = String.Empty
    Friend Country As String = String.Empty
    Friend Weight As String = String.Empty
    Friend Len As String = String.Empty
    Friend Wid As String = String.Empty
    Friend Height As String = String.Empty
    Friend ExportNames As New ArrayList
    ''' <summary>
    ''' The version shown and checked on the activation screen (Form3): this machine's id.
    ''' </summary>
    Friend ReadOnly Property cversion As String
        Get
            Return AppGlobals.MachineId
        End Get
    End Property
    Friend file_contents As String = String.Empty
    ''' <summary>
    ''' The registration screen's (frmSetup2) licence expiry and edition: the expiry and machine
    ''' id that the main window's licence check works out.
    ''' </summary>
    Friend ReadOnly Property CurrentExpiration As Date
        Get
            Return AppGlobals.ExpiryDate
        End Get
    End Property
    Friend ReadOnly Property EditionType As String
        Get
            Return AppGlobals.MachineId
        End Get
    End Property
    ''' <summary>
    ''' The folder the progress dialog (Dialog1) opens.
    ''' </summary>
    Friend DB_PATH As String = String.Empty
    ''' <summary>
    ''' The id the extension request (frmExtension) sends and checks: this machine's id.
    ''' </summary>
    Friend ReadOnly Property CName As String
        Get
            Return AppGlobals.MachineId
        End Get
    End Property
    ''' <summary>
    ''' The two halves of the UPS accounts' connection string (upsAccessLic), around the start-up
    ''' path: UPSTable and UPSNewTable are in codb030.mdb.
    ''' </summary>
    Friend metroCon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="
    Friend metroConEnd As String = "\codb030.mdb"
    ''' <summary>
    ''' The customer the UPS registration (upsValidation) sends, and its outcome.
    ''' </summary>
    Friend customerName As String = String.Empty
    Friend customerPosition As String = String.Empty
    Friend customerEmail As String = String.Empty
    Friend customerAddress As String = String.Empty
    Friend customerSuburb As String = String.Empty
    Friend customerState As String = String.Empty
    Friend customerPostcode As String = String.Empty
    Friend customerPhone As String = String.Empty
    Friend CountryCode As String = String.Empty
    Friend accountExistsError As Boolean
    ''' <summary>
    ''' An existing UPS account manager's login; while it is empty the registration adds a user.
    ''' </summary>
    Friend existingAcctUsername As String = String.Empty
    Friend existingAcctPassword As String = String.Empty
    ''' <summary>
    ''' The UPS terms screen's (upsAgreement) country and language, and the terms text it showed.
    ''' </summary>
    Friend CurrentCountry As String = String.Empty
    Friend CurrentLanguage As String = String.Empty
    Friend CurrentText As String = String.Empty
End Module
