' Shared helpers for a dive log: they read dive items and track points from a password-protected
' Jet database, turn one raw dive row into the typed dsBRAVANIA DIVE and DIVE_GEAR tables, and
' feed that either to a ReportViewer form or to placeholder substitution in an HTML template. Both
' PrintReport and Print2HTML first call MakeMyBRAVANIADiveRow, so it is the one place where raw
' column values are converted, rounded and defaulted. Each database call fills the connection
' string template, opens its own connection and closes it in Finally, so no connection outlives a
' call. Other members total the dive time, upload a dive to a web portal using a session cookie,
' keep settings under a current-user registry key, locate the database file, and read or write
' text files in the system ANSI encoding.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Web
Imports System.Net

''' <summary>
''' Every member is Shared, so the class is used without an instance; database and upload calls
''' report status through L_RET_OK/L_RET_ERR plus a ByRef error text, while report and export
''' failures surface only as LogError dialogs.
''' </summary>
Public Class CUtils
    ' jméno souboru s databází BRAVANIA
    Private Const DEFAULT_DB_NAME As String = "D9.mdb"
    ' connection string pro databázi Suunto
    Private Const DEFAULT_CONNSTR As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=%MDB_PATH%;" _
                                                  & "Persist Security Info=True;" _
                                                  & "Jet OLEDB:Database Password=%MDB_PWD%"

    ' definice adresy pro export ponoru do portálu www.stranypotapecske.cz
    Public Const DEFAULT_REP2SP_URL As String = "http://www.stranypotapecske.cz"
    ' část URL
    Public Const DEFAULT_REP2SP_FILENAME As String = "/lokality/lokstfrm.asp?"

    ' definice jména index souboru HTML
    Public Const DEFAULT_INDEX_FILE As String = "index.htm"
    ' definice jména hlavního HTML souboru 
    Public Const DEFAULT_MAIN_FILE As String = "main.htm"
    ' definice jména menu HTML souboru 
    Public Const DEFAULT_MENU_FILE As String = "menu.htm"

    ' definice jména výstupního adresáře
    Public Const DEFAULT_EXPORT_DIR As String = "Export"

    ' registry key programu 
    Private Const PGM_REG_KEY As String = "Software\SolsaVex"

    ' definice uninstall klíče v registry
    Private Const BRAVANIA_UNINST_REG_KEY As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
    ' definice klíče ve bravania uninstall klíči, kde je ulovena instalační cesta Suunto 
    Private Const REG_KEY_BRAVANIA_INSTALL_LOCATION As String = "InstallLocation"
    ' název klíče cesty do BRAVANIA databáze v registry
    Public Const REG_KEY_DB_PATH As String = "BRAVANIA_DB_Path"
    ' název klíče cesty pro uložení generovaných reportů
    Public Const REG_KEY_REPORT_PATH As String = "Report_Path"
    ' název klíče adresáře s html templaty
    Public Const REG_KEY_HTML_TEMPLATES_PATH As String = "HTML_Templates_Path"
    ' jak se má čísllovat od 1 
    Public Const REG_KEY_DIVE_NUM_ADD As String = "DiveNum_Add"
    ' jak se má zvýšit doba ponoru
    Public Const REG_KEY_TOTAL_DIVE_TIME_ADD As String = "TotalDiveTime_Add"
    ' název klíče s posledním vybraným divrem z lookupu
    Public Const REG_KEY_SELECTED_DIVER_IX As String = "SelDiver_Index"
    ' název klíče s posledně vybraným reportem v combu na formu
    Public Const REG_KEY_SELECTED_REPORT As String = "SelReport_Index"
    ' jestli se po výběru potápěče automat načítají ponory
    Public Const REG_KEY_LOAD_DIVES_AUTOMAT As String = "LoadDives_Automatically"
    ' jestli se po exportu otevírá automatik okno browseru s vyexportovaným html 
    Public Const REG_KEY_OPEN_HTML_IE As String = "OpenHTMLExportIE"
    ' jeslti se mohou vybrat ponory najednou a hromadně exportovat 
    Public Const REG_KEY_MULTIPLE_DIVE_SELECTION As String = "MultipleDiveSelection"

    ' návratové hodnoty funkcí 
    Public Const L_RET_OK As Int32 = 0
    ''' <summary>
    ''' Each Int32-returning method here returns this on failure and puts the exception or HTTP
    ''' status text into its ByRef error string; on L_RET_OK that string is left as the caller
    ''' passed it.
    ''' </summary>
    Public Const L_RET_ERR As Int32 = -1

    ' typy bravania záznamů 
    ' počátek a konec ponoru 
    Public Const TYPE_DIVE_START As Int32 = 33
    Public Const TYPE_DIVE_END As Int32 = 55
    Public Const TYPE_USER As Int32 = 0

    Public Const TYPE_DIVE_GEAR As Int32 = 35

    ''' <summary>
    ''' Members take their values from the constants above, so an Items.type filter written as
    ''' ItemTypeEnum.ITEM_TYPE_OBJECT_DIVESTART or as TYPE_DIVE_START selects the same rows.
    ''' </summary>
    Public Enum ItemTypeEnum
        ITEM_TYPE_OBJECT_DIVESTART = TYPE_DIVE_START
        ITEM_TYPE_OBJECT_GEAR = TYPE_DIVE_GEAR
    End Enum

    ' sloupce tabulek
    ' Items
    Public Const COL_ITEM_ID As String = "ItemID"
    ''' <summary>
    ''' These map dive fields onto generic columns of the Items table; MakeMyBRAVANIADiveRow,
    ''' ReportDive2SP and GetFileName read rows only through these names, so changing one mapping
    ''' changes the report, the HTML export, the upload and file naming together.
    ''' </summary>
    Public Const COL_STARTTIME As String = "StartTime"
    Public Const COL_ENDTIME As String = "EndTime"
    ''' <summary>
    ''' The locality may be DBNull; every reader substitutes an empty string, and GetFileName then
    ''' leaves it out of the file name.
    ''' </summary>
    Public Const COL_LOKALITA As String = "t_custom3"
    Public Const COL_NAME As String = "Name"
    Public Const COL_DIVE_NUM As String = "i_custom11"
    ''' <summary>
    ''' Both depths are read as Decimal and rounded to one place with Decimal.Round's default
    ''' to-even rule, so 12.34 becomes 12.3 and 12.25 becomes 12.2.
    ''' </summary>
    Public Const COL_MAX_DEPTH As String = "d_custom9"
    Public Const COL_AVG_DEPTH As String = "d_custom10"
    Public Const COL_COMMENTS As String = "Memo"
    Public Const COL_TEMP_START_DIVE As String = "i_custom13"
    Public Const COL_TEMP_MAX_DEPTH As String = "i_custom14"
    Public Const COL_TEMP_END_DIVE As String = "i_custom15"
    Public Const COL_DIVE_BUDDY As String = "t_custom8"
    Public Const COL_WEATHER As String = "t_custom11"
    ''' <summary>
    ''' Despite its name this column holds the dive length in seconds; CalcTotalDiveTime sums it
    ''' into a TimeSpan and MakeMyBRAVANIADiveRow copies it into DIVE_TIME_SEC.
    ''' </summary>
    Public Const COL_DIVE_TIME_SEC As String = "Distance"
    Public Const COL_TIMER_INTERVAL As String = "i_custom4"
    Public Const COL_USER_ID As String = "UserID"
    Public Const COL_VISIBILITY As String = "t_custom10"
    ''' <summary>
    ''' A missing weight becomes 0 rather than an empty string, unlike the text fields.
    ''' </summary>
    Public Const COL_WEIGHT As String = "d_custom5"
    Public Const COL_PO2_MAX As String = "d_custom6"
    Public Const COL_CYLINDER_SIZE As String = "d_custom11"
    ''' <summary>
    ''' Pressures are stored in units 1000 times smaller than bar, and MakeMyBRAVANIADiveRow divides them
    ''' back.
    ''' </summary>
    Public Const COL_CYLINDER_START_PRESSURE As String = "d_custom13"
    ''' <summary>
    ''' Start, end and working pressure are all converted the same way, and a DBNull in any of them
    ''' gives 0.
    ''' </summary>
    Public Const COL_CYLINDER_END_PRESSURE As String = "d_custom14"
    Public Const COL_CYLINDER_WORK_PRESSURE As String = "d_custom12"
    ''' <summary>
    ''' Surface time is read as whole seconds and wrapped in a TimeSpan, so 5400 prints as 01:30:00.
    ''' </summary>
    Public Const COL_SURFACE_TIME As String = "d_custom1"

    Public Const COL_USER_EMAIL As String = "t_custom7"
    Public Const COL_USER_PWD As String = "t_custom1"

    ' sloupce pro gear tabulku
    Public Const COL_GEAR_ID As String = "ItemID"
    ''' <summary>
    ''' Gear rows are read with the same column names as dive rows for ID and name; only the name
    ''' and manufacturer are copied into DIVE_GEAR.
    ''' </summary>
    Public Const COL_GEAR_NAME As String = "Name"
    Public Const COL_GEAR_MANUFACTURER As String = "t_custom2"


    ' konstanty parametrů do html
    Public Const HTML_PAR_NAME As String = "<%NAME%>"
    ''' <summary>
    ''' Print2HTML replaces each token with one field of the built dive row; because every token is
    ''' wrapped in &lt;% and %&gt;, none is a substring of another and the order of replacement does
    ''' not change the result.
    ''' </summary>
    Public Const HTML_PAR_STARTTIME As String = "<%STARTTIME%>"
    Public Const HTML_PAR_ENDTIME As String = "<%ENDTIME%>"
    Public Const HTML_PAR_LOKALITA As String = "<%LOKALITA%>"
    Public Const HTML_PAR_DIVE_DATE As String = "<%DIVE_DATE%>"
    Public Const HTML_PAR_DIVE_NUM As String = "<%DIVE_NUM%>"
    Public Const HTML_PAR_MAX_DEPTH As String = "<%MAX_DEPTH%>"
    Public Const HTML_PAR_AVG_DEPTH As String = "<%AVG_DEPTH%>"
    Public Const HTML_PAR_DIVETIME As String = "<%DIVETIME%>"
    Public Const HTML_PAR_COMMENTS As String = "<%COMMENTS%>"
    Public Const HTML_PAR_TEMP_START_DIVE As String = "<%TEMP_START_DIVE%>"
    Public Const HTML_PAR_TEMP_MAX_DEPTH As String = "<%TEMP_MAX_DEPTH%>"
    Public Const HTML_PAR_TEMP_END_DIVE As String = "<%TEMP_END_DIVE%>"
    Public Const HTML_PAR_DIVE_BUDDY As String = "<%DIVE_BUDDY%>"
    Public Const HTML_PAR_WEATHER As String = "<%WEATHER%>"
    Public Const HTML_PAR_DIVE_TIME_SEC As String = "<%DIVE_TIME_SEC%>"
    ''' <summary>
    ''' Filled from the vtTotalDiveTime the caller passes in, not from a column of the dive row.
    ''' </summary>
    Public Const HTML_PAR_DIVE_TIME_TOTAL As String = "<%DIVE_TIME_TOTAL%>"
    Public Const HTML_PAR_TIMER_INTERVAL As String = "<%TIMER_INTERVAL%>"
    ''' <summary>
    ''' Receives all gear names of the dive joined with ", ".
    ''' </summary>
    Public Const HTML_PAR_GEAR_SIMPLE As String = "<%GEAR_SIMPLE%>"

    Public Const HTML_PAR_VISIBILITY As String = "<%VISIBILITY%>"
    Public Const HTML_PAR_WEIGHT As String = "<%WEIGHT%>"
    Public Const HTML_PAR_PO2_MAX As String = "<%PO2_MAX%>"
    Public Const HTML_PAR_CYLINDER_SIZE As String = "<%CYLINDER_SIZE%>"
    Public Const HTML_PAR_CYLINDER_START_PRESSURE As String = "<%CYLINDER_START_PRESSURE%>"
    Public Const HTML_PAR_CYLINDER_END_PRESSURE As String = "<%CYLINDER_END_PRESSURE%>"
    Public Const HTML_PAR_CYLINDER_WORK_PRESSURE As String = "<%CYLINDER_WORK_PRESSURE%>"
    Public Const HTML_PAR_SURFACE_TIME As String = "<%SURFACE_TIME%>"

    ''' <summary>
    ''' Replaced with a complete img element from GetImgTag, not with a bare path.
    ''' </summary>
    Public Const HTML_PAR_PROFIL_IMG As String = "<%PROFIL_IMG%>"

    Public Const HTML_PAR_USER_NAME As String = "<%USER_NAME%>"

    ' konstanty parametrů z menu
    Public Const HTML_PAR_REPORT_PATH As String = "<%HTML_REPORT_PATH%>"
    Public Const HTML_PAR_REPORT_NAME As String = "<%HTML_REPORT_NAME%>"
    Public Const HTML_PAR_BEGIN_REPORTS As String = "<%BEGIN_REPORTS%>"
    Public Const HTML_PAR_END_REPORTS As String = "<%END_REPORTS%>"

    ' konsty pro html-adx heslo 
    Public Const DEFAULT_PWD As String = "(Default)"
    Public Const DEFAULT_BRAVANIA_PWD As String = "<BRAVANIA_DB_PASSWORD>"

    ' function for getting dive starts data from database 
    Public Shared Function GetItemsByType(ByVal vsMDBPath As String, ByVal vsMDBPwd As String _
                                          , ByVal viIDType As Int32 _
                                          , ByVal viUserID As Int32 _
                                          , ByRef rdtItems As DataTable _
                                          , ByRef rsErrDesc As String _
                                          ) As Int32

        ' Declared outside Try so Finally can close it whichever way the query ends.
        Dim oConnection As OleDbConnection = Nothing

        Try
            'set up a connection to the database and connect 
            Dim sConnStr As String = DEFAULT_CONNSTR.Replace("%MDB_PATH%", vsMDBPath)
            ' Both placeholders are plain string replacements, so the path and password go into
            ' the connection string exactly as given.
            sConnStr = sConnStr.Replace("%MDB_PWD%", vsMDBPwd)
            oConnection = New OleDbConnection(sConnStr)
            oConnection.Open()
            ' select all dives
            Dim sSql As String = "Select * from Items where type = " + viIDType.ToString _
                                  + " and UserID = " + viUserID.ToString + " order by StartTime"
            ' tady vytáhni vlastní data
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sSql, oConnection)
            ' The type and user filters are Int32 values, so their ToString yields digits only;
            ' rows come back ordered by StartTime, so the first N rows are the N earliest dives
            ' when CalcTotalDiveTime sums a prefix of such a table.
            Dim dsRowsItems As DataSet = New DataSet
            da.Fill(dsRowsItems)
            ' Fill puts a single SELECT into one table, so Tables(0) is the result; no matching
            ' rows gives an empty table with its schema, not an error.
            rdtItems = dsRowsItems.Tables(0)
            Return L_RET_OK
        Catch ex As Exception
            ' A wrong path, wrong password or missing table all land here; rdtItems then keeps
            ' whatever the caller passed in.
            rsErrDesc = ex.Message
            Return L_RET_ERR
        Finally
            ' Closing only when the state is Open skips a connection whose Open call threw.
            If oConnection IsNot Nothing AndAlso oConnection.State = ConnectionState.Open Then
                oConnection.Close()
            End If
            oConnection = Nothing
        End Try
    End Function

    ' funkce pro tvorbu pdf/html reportu 
    Public Shared Sub PrintReport(ByVal vsReportTemplateName As String _
                                  , ByVal vtTotalDiveTime As TimeSpan _
                                  , ByRef rdrData As DataRow _
                                  , ByRef rdtBRAVANIATrackPoints As BRAVANIADataSet.TrackPointsDataTable _
                                  , ByRef rdtDiveGear As DataTable _
                                  )

        ' sestav data do datasetu
        Dim ds As dsBRAVANIA = New dsBRAVANIA
        ' na začátek si naplň tabulku DIVE 
        Dim tblDIVE As dsBRAVANIA.DIVEDataTable = ds.DIVE
        Dim rowMyDiveRow As dsBRAVANIA.DIVERow = Nothing
        ' pak tabulku DIVE_GEAR
        Dim tblDIVE_GEAR As dsBRAVANIA.DIVE_GEARDataTable = ds.DIVE_GEAR

        Try
            ' The builder makes the row in its own separate dataset and returns it without adding
            ' it to any table; on failure it returns Nothing, and the next statement then throws
            ' into this method's catch.
            rowMyDiveRow = MakeMyBRAVANIADiveRow(rdrData, vtTotalDiveTime, rdtDiveGear)
            ' v této metodě se data z tabulky DIVE a DIVE_GEAR naplní v požadované podobě do datasetu
            tblDIVE.LoadDataRow(rowMyDiveRow.ItemArray, True)
            ' LoadDataRow with True copies the dive values into this dataset's DIVE table as an
            ' unchanged row, since the built row belongs to the other dataset; that dataset's gear
            ' rows are reached through rowMyDiveRow.Table.DataSet and merged in here.
            tblDIVE_GEAR.Merge(rowMyDiveRow.Table.DataSet.Tables("DIVE_GEAR"))

            ' vytvoření formuláře pro tisk 
            Dim frm As New FRepGen()
            ' incializace report parametrů
            frm.ReportViewer1.LocalReport.DataSources.Clear()
            ' vyjmout report z embed
            frm.ReportViewer1.ProcessingMode = ProcessingMode.Local
            ' přidání datových zdrojů
            frm.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("dsBRAVANIA_DIVE", tblDIVE))
            ' Each ReportDataSource name must match a dataset name declared in the report
            ' definition loaded from vsReportTemplateName, or the viewer reports that no data
            ' source instance was supplied for it.
            frm.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("dsBRAVANIA_DIVE_GEAR", tblDIVE_GEAR))
            frm.ReportViewer1.LocalReport.DataSources.Add(New ReportDataSource("BRAVANIADataSet_TrackPoints", rdtBRAVANIATrackPoints))
            ' název reportu 
            frm.ReportViewer1.LocalReport.ReportPath = vsReportTemplateName
            ' zobrazení reportu
            frm.ShowDialog()
            ' ShowDialog blocks until the preview window closes, so the form is disposed only
            ' after the user is done with it.
            frm.Dispose()
        Catch ex As Exception
            ' Failures are shown in a message box and not passed back; the method has no result
            ' the caller could check.
            LogError("Chyba při tisku: " + vbCrLf + ex.Message)
        End Try
    End Sub

    ' funkce pro export dat do HTML
    Public Shared Sub Print2HTML(ByVal vsHTMLTemplate As String _
                             , ByVal vtTotalDiveTime As TimeSpan _
                             , ByRef rdrDiveData As DataRow _
                             , ByRef rdtBRAVANIATrackPoints As BRAVANIADataSet.TrackPointsDataTable _
                             , ByRef rdtDiveGear As DataTable _
                             , ByRef rsExportedHTML As String _
                             , ByVal vsProfilImgPath As String _
                             )

        Dim rowMyDiveRow As dsBRAVANIA.DIVERow = Nothing

        Try
            ' If the row could not be built it is Nothing, the first Replace below throws, and
            ' rsExportedHTML is left holding the template with no tokens filled.
            rowMyDiveRow = MakeMyBRAVANIADiveRow(rdrDiveData, vtTotalDiveTime, rdtDiveGear)

            ' navázat data na index template
            rsExportedHTML = vsHTMLTemplate
            ' String.Replace substitutes every occurrence, so a token used twice in the template
            ' is filled twice; non-string fields are converted to text implicitly.
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_AVG_DEPTH, rowMyDiveRow.AVG_DEPTH)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_COMMENTS, rowMyDiveRow.COMMENTS)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_DIVE_BUDDY, rowMyDiveRow.DIVE_BUDDY)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_DIVE_DATE, rowMyDiveRow.DIVE_DATE)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_DIVE_NUM, rowMyDiveRow.DIVE_NUM)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_DIVE_TIME_SEC, rowMyDiveRow.DIVE_TIME_SEC)
            ' TimeSpan.ToString gives [d.]hh:mm:ss, so a total of 26 hours prints as 1.02:00:00.
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_DIVE_TIME_TOTAL, rowMyDiveRow.DIVE_TIME_TOTAL.ToString())
            ' DIVETIME is end minus start, so a dive from 14:05 to 14:52 prints as 00:47:00.
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_DIVETIME, rowMyDiveRow.DIVETIME.ToString())
            ' STARTTIME and ENDTIME hold only the time of day; the date reaches the page only
            ' through DIVE_DATE.
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_ENDTIME, rowMyDiveRow.ENDTIME.ToString())
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_GEAR_SIMPLE, rowMyDiveRow.GEAR_SIMPLE)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_LOKALITA, rowMyDiveRow.LOKALITA)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_MAX_DEPTH, rowMyDiveRow.MAX_DEPTH)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_NAME, rowMyDiveRow.NAME)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_STARTTIME, rowMyDiveRow.STARTTIME.ToString())
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_TEMP_END_DIVE, rowMyDiveRow.TEMP_END_DIVE)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_TEMP_MAX_DEPTH, rowMyDiveRow.TEMP_MAX_DEPTH)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_TEMP_START_DIVE, rowMyDiveRow.TEMP_START_DIVE)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_TIMER_INTERVAL, rowMyDiveRow.TIMER_INTERVAL)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_WEATHER, rowMyDiveRow.WEATHER)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_VISIBILITY, rowMyDiveRow.VISIBILITY)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_PO2_MAX, rowMyDiveRow.PO2_MAX)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_WEIGHT, rowMyDiveRow.WEIGHT)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_CYLINDER_SIZE, rowMyDiveRow.CYLINDER_SIZE)
            ' Pressures are already in bar with two decimals at this point.
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_CYLINDER_START_PRESSURE, rowMyDiveRow.START_PRESSURE)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_CYLINDER_END_PRESSURE, rowMyDiveRow.END_PRESSURE)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_CYLINDER_WORK_PRESSURE, rowMyDiveRow.WORK_PRESSURE)
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_SURFACE_TIME, rowMyDiveRow.SURFACE_TIME.ToString())

            ' příprava obrázku profilu
            rsExportedHTML = rsExportedHTML.Replace(HTML_PAR_PROFIL_IMG, GetImgTag(vsProfilImgPath))

        Catch ex As Exception
            ' A failure shows a dialog and returns normally; the caller can tell only by
            ' inspecting rsExportedHTML.
            LogError("Chyba při exportu: " + vbCrLf + ex.Message)
        End Try
    End Sub


    ' Funkce ss naplní řádek pro report a export 
    Private Shared Function MakeMyBRAVANIADiveRow(ByRef rdrDiveData As DataRow _
                                             , ByVal vtTotalDiveTime As TimeSpan _
                                             , ByRef rdtDiveGear As DataTable _
                                             ) As dsBRAVANIA.DIVERow

        Dim rowGear As DataRow = Nothing
        ' naplnění tabulky DIVE 
        Dim dsBRAVANIA_ As dsBRAVANIA = New dsBRAVANIA
        ' A new dsBRAVANIA per call keeps the built row and its gear rows apart from any dataset
        ' the caller holds; callers reach the gear rows through the returned row's Table.DataSet.
        Dim tblDIVE As dsBRAVANIA.DIVEDataTable = dsBRAVANIA_.DIVE
        Dim rowMyDiveRow As dsBRAVANIA.DIVERow = Nothing
        ' naplnění tabulky DIVE_GEAR
        Dim tblDIVE_GEAR As dsBRAVANIA.DIVE_GEARDataTable = dsBRAVANIA_.DIVE_GEAR
        Dim rowMyGearRow As dsBRAVANIA.DIVE_GEARRow = Nothing

        Try

            ' do reportu se dostane jen jeeden záznam, v rowMyDiveRow je již set dimension  
            rowMyDiveRow = tblDIVE.NewDIVERow()

            ' nalny tady 
            rowMyDiveRow.DIVE_NUM = rdrDiveData(COL_DIVE_NUM)
            rowMyDiveRow.NAME = rdrDiveData(COL_NAME)
            ' TimeOfDay drops the date, so a start of 14:05:30 on any day gives 14:05:30.
            rowMyDiveRow.STARTTIME = CDate(rdrDiveData(COL_STARTTIME)).TimeOfDay
            rowMyDiveRow.ENDTIME = CDate(rdrDiveData(COL_ENDTIME)).TimeOfDay
            ' The two boxed values are subtracted at run time as dates, which yields a TimeSpan.
            rowMyDiveRow.DIVETIME = rdrDiveData(COL_ENDTIME) - rdrDiveData(COL_STARTTIME)
            ' IIf evaluates both branches, which is harmless for a column read; DBNull becomes an
            ' empty string so the typed column gets text.
            rowMyDiveRow.LOKALITA = IIf(rdrDiveData(COL_LOKALITA) Is DBNull.Value, "", rdrDiveData(COL_LOKALITA))
            ' The d.M.yyyy pattern writes single-digit days and months without a leading zero,
            ' unlike the dd.MM.yyyy form used for the upload.
            rowMyDiveRow.DIVE_DATE = Format(rdrDiveData(COL_STARTTIME), "d.M.yyyy")
            rowMyDiveRow.MAX_DEPTH = Decimal.Round(CDec(rdrDiveData(COL_MAX_DEPTH)), 1)
            rowMyDiveRow.AVG_DEPTH = Decimal.Round(CDec(rdrDiveData(COL_AVG_DEPTH)), 1)
            ' Temperatures, DIVE_TIME_SEC, TIMER_INTERVAL, PO2_MAX, CYLINDER_SIZE and surface time
            ' are copied without a DBNull check, so a null in any of them throws and the method
            ' returns Nothing.
            rowMyDiveRow.TEMP_START_DIVE = rdrDiveData(COL_TEMP_START_DIVE)
            rowMyDiveRow.TEMP_MAX_DEPTH = rdrDiveData(COL_TEMP_MAX_DEPTH)
            rowMyDiveRow.TEMP_END_DIVE = rdrDiveData(COL_TEMP_END_DIVE)
            rowMyDiveRow.COMMENTS = IIf(rdrDiveData(COL_COMMENTS) Is DBNull.Value, "", rdrDiveData(COL_COMMENTS))
            rowMyDiveRow.DIVE_TIME_SEC = rdrDiveData(COL_DIVE_TIME_SEC)
            rowMyDiveRow.DIVE_TIME_TOTAL = vtTotalDiveTime
            rowMyDiveRow.WEATHER = IIf(rdrDiveData(COL_WEATHER) Is DBNull.Value, "", rdrDiveData(COL_WEATHER))
            rowMyDiveRow.DIVE_BUDDY = IIf(rdrDiveData(COL_DIVE_BUDDY) Is DBNull.Value, "", rdrDiveData(COL_DIVE_BUDDY))
            rowMyDiveRow.TIMER_INTERVAL = rdrDiveData(COL_TIMER_INTERVAL)

            rowMyDiveRow.PO2_MAX = rdrDiveData(COL_PO2_MAX)
            rowMyDiveRow.VISIBILITY = IIf(rdrDiveData(COL_VISIBILITY) Is DBNull.Value, "", rdrDiveData(COL_VISIBILITY))
            rowMyDiveRow.WEIGHT = IIf(rdrDiveData(COL_WEIGHT) Is DBNull.Value, 0, rdrDiveData(COL_WEIGHT))
            rowMyDiveRow.CYLINDER_SIZE = rdrDiveData(COL_CYLINDER_SIZE)
            ' New TimeSpan(0, 0, s) turns whole seconds into a span, so 5400 becomes 01:30:00.
            rowMyDiveRow.SURFACE_TIME = New TimeSpan(0, 0, rdrDiveData(COL_SURFACE_TIME))

            ' převést na bar 
            rowMyDiveRow.START_PRESSURE = If(rdrDiveData(COL_CYLINDER_START_PRESSURE) Is DBNull.Value, 0, _
                                            Decimal.Round(CDec(rdrDiveData(COL_CYLINDER_START_PRESSURE) / 1000), 2))
            ' Each pressure is divided by 1000 and rounded to two places, so 199456 becomes 199.46
            ' bar and 200000 becomes 200; DBNull gives 0 instead of an error.
            rowMyDiveRow.END_PRESSURE = If(rdrDiveData(COL_CYLINDER_END_PRESSURE) Is DBNull.Value, 0, _
                                            Decimal.Round(CDec(rdrDiveData(COL_CYLINDER_END_PRESSURE) / 1000), 2))
            rowMyDiveRow.WORK_PRESSURE = If(rdrDiveData(COL_CYLINDER_WORK_PRESSURE) Is DBNull.Value, 0, _
                                             Decimal.Round(CDec(rdrDiveData(COL_CYLINDER_WORK_PRESSURE) / 1000), 2))

            ' pozor, pokud je gear prázdný

            ' přidat výbavu ponoru
            If Not rdtDiveGear Is Nothing Then
                ' Each gear row yields one DIVE_GEAR row and one entry in GEAR_SIMPLE; a Nothing
                ' gear table skips this loop and still returns the dive row.
                For Each rowGear In rdtDiveGear.Rows

                    rowMyGearRow = tblDIVE_GEAR.NewDIVE_GEARRow
                    rowMyGearRow.NAME = rowGear.Item(COL_GEAR_NAME)
                    ' The manufacturer falls back to an empty string on DBNull, but the gear name
                    ' is copied unchecked.
                    rowMyGearRow.MANUFACTURER = IIf(rowGear(COL_GEAR_MANUFACTURER) Is DBNull.Value, "", rowGear(COL_GEAR_MANUFACTURER))
                    ' přidej řádek podrobností do tabulky
                    tblDIVE_GEAR.AddDIVE_GEARRow(rowMyGearRow)

                    ' The first name starts the list and later ones follow ", ", so gear Mask then
                    ' Fins ends as "Mask, Fins".
                    If rowMyDiveRow.GEAR_SIMPLE = "" Then
                        rowMyDiveRow.GEAR_SIMPLE = rowGear.Item(COL_GEAR_NAME)
                    Else
                        rowMyDiveRow.GEAR_SIMPLE = rowMyDiveRow.GEAR_SIMPLE & ", " & rowGear.Item(COL_GEAR_NAME)
                    End If
                Next
            End If
            ' The returned row is not in tblDIVE; callers copy its values rather than reading that
            ' table.
            Return rowMyDiveRow
        Catch ex As Exception
            LogError("Chyba při sestavování dat o ponoru: " + vbCrLf + ex.Message)
            ' After this dialog both callers fail on the Nothing row and show their own message,
            ' so one bad row produces two dialogs.
            Return Nothing
        End Try
    End Function

    ' funkce pro získání dat o profilu ponoru - DiveTrack
    Public Shared Function GetDiveProfile(ByVal vsMDBPath As String _
                                        , ByVal vsMDBPwd As String _
                                        , ByVal viLogID As Int32 _
                                        , ByVal viTimerInterval As Int32 _
                                        , ByRef rdtDiveProfile As BRAVANIADataSet.TrackPointsDataTable _
                                        , ByRef rsErrDesc As String _
                                        ) As Int32
        Dim rowCurrent As DataRow
        Dim oConnection As OleDbConnection = Nothing
        Try
            'set up a connection to the database and connect 
            Dim sConnStr As String = DEFAULT_CONNSTR.Replace("%MDB_PATH%", vsMDBPath)
            sConnStr = sConnStr.Replace("%MDB_PWD%", vsMDBPwd)
            oConnection = New OleDbConnection(sConnStr)
            oConnection.Open()
            Dim sSql As String = "Select * from TrackPoints where LogID = " + viLogID.ToString _
                                 + " order by PointTime, TrackPointID"
            ' tady vytáhni vlastní data
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(sSql, oConnection)
            ' PointTime then TrackPointID gives a fixed order even when several samples share a
            ' time, which the stamping loop below depends on.
            Dim dsRows As DataSet = New DataSet
            da.Fill(dsRows)

            ' reposaneme data, které nemají čas, zdálky potrubují
            Dim dsTrack As New BRAVANIADataSet
            ' dtStamp starts at DateTime's default, midnight of year 1, and moves viTimerInterval
            ' seconds per row whether or not that row had its own time; with an interval of 20 the
            ' fourth row, if it has no time, gets 00:01:00 of that day.
            Dim dtStamp As DateTime
            For Each rowCurrent In dsRows.Tables(0).Rows
                If rowCurrent("PointTime") Is DBNull.Value Then
                    ' This writes into the untyped query table; the typed copy is made by
                    ' ImportRow next, so the filled time travels with it.
                    rowCurrent("PointTime") = dtStamp
                End If
                ' ImportRow copies values into the typed TrackPoints table by column name and
                ' keeps the row state; columns found only in the query result are dropped.
                dsTrack.TrackPoints.ImportRow(rowCurrent)

                dtStamp = dtStamp.AddSeconds(viTimerInterval)
            Next

            ' The typed table is handed back while its dataset is still reachable through its
            ' DataSet property.
            rdtDiveProfile = dsTrack.TrackPoints
            Return L_RET_OK
        Catch ex As Exception
            rsErrDesc = ex.Message
            Return L_RET_ERR
        Finally
            If oConnection IsNot Nothing AndAlso oConnection.State = ConnectionState.Open Then
                oConnection.Close()
            End If
            oConnection = Nothing
        End Try

    End Function

    ' funkce pro export ponoru do www.stranypotapecske.cz
    Public Shared Function ReportDive2SP(ByRef rdrDiveData As DataRow _
                                        , ByRef rsErrDesc As String _
                                        ) As Int32
        ' Declared outside Try so Finally closes whichever response is current on any exit.
        Dim response As HttpWebResponse = Nothing
        Try

            ' adresy je možné exportovat následujícím způsobem
            ' http://www.stranypotapecske.cz/lokality/lokstfrm.asp?nazev=Jezero&zobraz=30&dat=26.12.2007&cas=14:00:00&mxh=12&dxh=dxh&pts=pts&pys=pys&pzn=pzn

            Dim href As String = DEFAULT_REP2SP_URL
            Dim request As HttpWebRequest

            ' první je spustit default stránku na serveru a získat si identifikátor 
            request = WebRequest.Create(href)
            ' The first request fetches the site's start page only to get its session cookie from
            ' Set-Cookie; its body is not read. GetResponse throws for HTTP error codes, which the
            ' catch reports, and the check below covers any other answer that is not 200.
            response = request.GetResponse()
            Dim rc As HttpStatusCode = response.StatusCode
            If rc <> HttpStatusCode.OK Then
                rsErrDesc = response.StatusDescription
                Return L_RET_ERR
            End If

            ' komponování parametrů 
            Dim sParams As String = "nazev=" + HttpUtility.UrlEncode( _
                                        CStr(IIf(rdrDiveData(COL_LOKALITA) Is DBNull.Value, "", rdrDiveData(COL_LOKALITA))))
            ' The date is written as dd.MM.yyyy and the time through TimeOfDay.ToString as
            ' hh:mm:ss, such as 14:00:00; only nazev and pzn go through UrlEncode.
            sParams = sParams + "&dat=" + Format(rdrDiveData(COL_STARTTIME), "dd.MM.yyyy")
            sParams = sParams + "&cas=" + CDate(rdrDiveData(COL_STARTTIME)).TimeOfDay.ToString()
            sParams = sParams + "&mxh=" + Decimal.Round(CDec(rdrDiveData(COL_MAX_DEPTH)), 1).ToString()

            ' tpx takes the start temperature and tpn the temperature at maximum depth; a DBNull
            ' there turns into an empty string through ToString.
            sParams = sParams + "&tpx=" + rdrDiveData(COL_TEMP_START_DIVE).ToString()
            sParams = sParams + "&tpn=" + rdrDiveData(COL_TEMP_MAX_DEPTH).ToString()
            sParams = sParams + "&pzn=" + HttpUtility.UrlEncode( _
                                        CStr(IIf(rdrDiveData(COL_COMMENTS) Is DBNull.Value, "", rdrDiveData(COL_COMMENTS))))

            ' The final address is the base URL, the page path from DEFAULT_REP2SP_FILENAME and
            ' the parameter string, all sent as a GET query.
            href = DEFAULT_REP2SP_URL + DEFAULT_REP2SP_FILENAME + sParams
            ' vlastní zaslání dat 
            request = WebRequest.Create(href)
            ' pro export je nutný identifikátor - AspSessionId
            request.Headers.Add(HttpRequestHeader.Cookie, response.Headers("Set-Cookie"))
            ' The cookie header is read before the first response is closed, and closing it frees
            ' that connection before the second request goes out.
            response.Close()
            response = request.GetResponse()
            rc = response.StatusCode
            If rc <> HttpStatusCode.OK Then
                rsErrDesc = response.StatusDescription
                Return L_RET_ERR
            End If

            ' Success means only that the server answered 200; the response body is not inspected.
            Return L_RET_OK
        Catch ex As Exception
            rsErrDesc = ex.Message
            Return L_RET_ERR
        Finally
            ' The response is closed on every return, so no connection stays held.
            If response IsNot Nothing Then response.Close()
        End Try
    End Function

    ' funkce pro kalkulaci celkové doby potápění
    Public Shared Function CalcTotalDiveTime(ByRef rdtDiveStarts As DataTable _
                                            , ByVal viTotalDiveTimeAdd As Int32 _
                                            , Optional ByVal viUpToDiveNum As Int32 = -1) As TimeSpan

        Dim ix As Int32
        Dim tsResult As TimeSpan = New TimeSpan(0)
        Try
            ' A missing or empty table returns zero at once, so the registry addition is not
            ' applied in that case.
            If rdtDiveStarts Is Nothing OrElse rdtDiveStarts.Rows.Count = 0 Then
                Return New TimeSpan(0)
            End If

            ' The default -1 means all rows; a count larger than Rows.Count makes Rows(ix) throw
            ' and the catch returns zero.
            If viUpToDiveNum = -1 Then viUpToDiveNum = rdtDiveStarts.Rows.Count
            ' With dives of 2400 and 3000 seconds and an addition of 600, the result is 6000
            ' seconds, 01:40:00; with viUpToDiveNum = 1 it is 3000 seconds, 00:50:00.
            For ix = 0 To viUpToDiveNum - 1
                ' sekundy ponorů plus jeden přídavek 
                tsResult = tsResult + New TimeSpan(0, 0, rdtDiveStarts.Rows(ix).Item(COL_DIVE_TIME_SEC))
            Next

            ' sekundy z registru 
            tsResult = tsResult + New TimeSpan(0, 0, viTotalDiveTimeAdd)
            ' The registry addition is applied once to the whole sum, not once per dive.
            Return tsResult

        Catch ex As Exception
            ' Any failure, including DBNull in a seconds column, returns zero rather than an
            ' error, so zero can mean either no dives or a bad table.
            Return New TimeSpan(0)
        End Try
    End Function

    Public Shared Sub LogError(ByVal vsErrDesc As String)
        ' The modal dialog blocks the calling code until the user closes it.
        MessageBox.Show(vsErrDesc, "Chyba!", MessageBoxButtons.OK, MessageBoxIcon.Stop)
    End Sub

    ''' <summary>
    ''' Registry.SetValue creates the key itself if it is missing. The stored kind follows the object
    ''' type, so a String becomes REG_SZ and an Int32 becomes REG_DWORD.
    ''' </summary>
    Public Shared Sub SetRegValue(ByVal vsRegKeyName As String, ByVal voKeyVal As Object)
        Dim oKey As Microsoft.Win32.RegistryKey
        Try
            ' The key is opened read-only; the handle only shows whether the key already exists.
            oKey = My.Computer.Registry.CurrentUser.OpenSubKey(PGM_REG_KEY)
        Catch
            oKey = Nothing
        End Try
        If oKey Is Nothing Then
            ' CreateSubKey makes the key under HKEY_CURRENT_USER when the read-only open found
            ' nothing.
            oKey = My.Computer.Registry.CurrentUser.CreateSubKey(PGM_REG_KEY)
        End If
        ' SetValue opens the key by its full path itself, so the write does not depend on how oKey
        ' was opened.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\" & PGM_REG_KEY, vsRegKeyName, voKeyVal)
        ' Closes whichever handle was obtained above, read-only or newly created.
        oKey.Close()
    End Sub

    ''' <summary>
    ''' Returns Nothing when the key is missing, the value is missing or opening fails, so callers
    ''' must supply their own defaults; otherwise the object's type follows the stored kind, such as
    ''' Int32 for REG_DWORD and String for REG_SZ.
    ''' </summary>
    Public Shared Function GetRegValue(ByVal vsRegKeyName As String) As Object
        Dim oKey As Microsoft.Win32.RegistryKey
        Dim oRetVal As Object
        Try
            oKey = My.Computer.Registry.CurrentUser.OpenSubKey(PGM_REG_KEY)
        Catch
            oKey = Nothing
            Return Nothing
        End Try
        If oKey Is Nothing Then
            Return Nothing
        Else
            oRetVal = oKey.GetValue(vsRegKeyName)
            oKey.Close()
            oKey = Nothing
            Return oRetVal
        End If
    End Function

    ' funkce pro zjištění cesty do adresáře uložiště bravania
    Public Shared Function FindBRAVANIAInstallPath() As String
        ' Scans the machine-wide uninstall entries and returns the full path of DEFAULT_DB_NAME
        ' inside the first matching entry's InstallLocation that exists on disk, not the directory
        ' itself.
        Dim i As Int32
        Dim key As Microsoft.Win32.RegistryKey
        Dim keyUninst As Microsoft.Win32.RegistryKey
        Dim arrSubKeys() As String
        Dim sRetVal As String

        Try
            Try
                ' If opening throws, Nothing is returned; if the key is simply absent,
                ' GetSubKeyNames throws on the Nothing handle and the outer catch returns "", so
                ' callers must treat both as not found.
                key = My.Computer.Registry.LocalMachine.OpenSubKey(BRAVANIA_UNINST_REG_KEY)
            Catch
                key = Nothing
                Return Nothing
            End Try

            ' ulovit všechny podklíče ve bravania uninstallu
            arrSubKeys = key.GetSubKeyNames()

            ' zjistit postupně settingy
            For i = 0 To arrSubKeys.Length - 1
                ' StartsWith with a fixed prefix is case-sensitive here, so entries whose names
                ' differ only in letter case are not examined.
                If arrSubKeys(i).StartsWith("Suunto") Then
                    ' A missing InstallLocation reads as "", and Path.Combine then yields just the
                    ' file name, which FileExists checks against the current directory.
                    keyUninst = key.OpenSubKey(arrSubKeys(i))
                    ' nalézt installační cestu
                    ' InstallLocation may end with a backslash or not; Path.Combine puts one
                    ' between it and the file name. Without the file the next entry is tried.
                    sRetVal = Path.Combine(keyUninst.GetValue(REG_KEY_BRAVANIA_INSTALL_LOCATION, ""), DEFAULT_DB_NAME)
                    If My.Computer.FileSystem.FileExists(sRetVal) Then
                        Return sRetVal
                    Else
                        Continue For
                    End If
                End If
            Next

            ' No matching entry with an existing file gives an empty string.
            Return ""
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ' funkce pro načteání FILE
    Public Shared Function LoadFile(ByVal vsFilePath As String) As String
        ' StreamReader honours a byte order mark and otherwise decodes with Encoding.Default, the
        ' system ANSI code page; a missing or unreadable file returns "", the same as an empty
        ' file.
        Try
            Dim fsHtmlTemplate As FileStream
            fsHtmlTemplate = File.OpenRead(vsFilePath)
            Dim oReader As StreamReader
            oReader = New StreamReader(fsHtmlTemplate, System.Text.Encoding.Default)
            Dim sHTMLTemplate As String
            sHTMLTemplate = oReader.ReadToEnd()
            oReader.Close()
            fsHtmlTemplate.Close()
            fsHtmlTemplate = Nothing
            Return sHTMLTemplate
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ' funkce pro save report
    Public Shared Function SaveFile(ByVal vsFilePath As String, ByVal vsFile As String) As Boolean
        ' File.Create truncates an existing file; writing with Encoding.Default and no byte order
        ' mark lets LoadFile read the text back unchanged, while characters outside that code page
        ' are replaced.
        Try
            Dim fsout As FileStream
            fsout = File.Create(vsFilePath)
            Dim arrBytes As Byte()
            arrBytes = System.Text.Encoding.Default.GetBytes(vsFile)
            fsout.Write(arrBytes, 0, arrBytes.Length)
            fsout.Flush()
            fsout.Close()
            Return True
        Catch ex As Exception
            ' Any failure returns False, and the exception text is discarded.
            Return False
        End Try
    End Function

    ' funkce pro načteání jména reportu
    Public Shared Function GetFileName(ByVal vsTemplateFileName As String, ByRef rdtDiveData As DataRow) As String
        ' ponorce do html udělám takto 
        ' jméno: XXX_LOKALITA_DDMMYYYY_HH_MI.htm kde XXX = jméno template
        ' zároveň se tady RĚší encoding
        Dim sFilename As String = ParseFileName(vsTemplateFileName)
        ' ToString turns DBNull into "", so a null and an empty locality both leave a single "_"
        ' between the template name and the date.
        Dim sLokalita As String = IIf(rdtDiveData(COL_LOKALITA).ToString() = "", "_", "_" & rdtDiveData(COL_LOKALITA) & "_")
        ' Template "detail.htm" with locality "Jezero" gives "detail_Jezero_" followed by
        ' ddMMyyyy, "_", HH_mm and ".htm"; accented letters are then reduced, so "Čertovka"
        ' becomes "Certovka".
        Return EncodeString2ASCII(sFilename + sLokalita + Format(rdtDiveData(COL_STARTTIME), "ddMMyyyy") _
                                  & "_" & Format(rdtDiveData(COL_STARTTIME), "HH_mm") & ".htm")
    End Function

    ' funkce pro parsování jména souboru 
    Public Shared Function ParseFileName(ByVal vsFileName As String) As String
        ' Only the part before the first dot is kept, so "detail.v2.htm" gives "detail" and a name
        ' with no dot comes back whole.
        Dim arrItems As String() = Split(vsFileName, ".")
        If arrItems.Length = 0 Then
            Return ""
        Else
            Return arrItems(0)
        End If
    End Function

    ' funkce pro kodování do ASCII
    Private Shared Function EncodeString2ASCII(ByVal vsText As String) As String
        ' Only the accented Czech letters listed are mapped to plain ones, so "Žďár" becomes
        ' "Zdar"; other non-ASCII characters and characters not allowed in file names pass through
        ' unchanged.
        Dim sText As String = vsText.Replace("ě", "e")
        sText = sText.Replace("Ě", "E")
        sText = sText.Replace("š", "s")
        sText = sText.Replace("Š", "S")
        sText = sText.Replace("č", "c")
        sText = sText.Replace("Č", "C")
        sText = sText.Replace("ř", "r")
        sText = sText.Replace("Ř", "R")
        sText = sText.Replace("ž", "z")
        sText = sText.Replace("Ž", "Z")
        sText = sText.Replace("ý", "y")
        sText = sText.Replace("Ý", "Y")
        sText = sText.Replace("á", "a")
        sText = sText.Replace("Á", "A")
        sText = sText.Replace("í", "i")
        sText = sText.Replace("Í", "I")
        sText = sText.Replace("é", "e")
        sText = sText.Replace("É", "E")
        sText = sText.Replace("ů", "u")
        sText = sText.Replace("Ů", "U")
        sText = sText.Replace("ú", "u")
        sText = sText.Replace("Ú", "U")
        sText = sText.Replace("ď", "d")
        sText = sText.Replace("Ď", "D")
        sText = sText.Replace("ť", "t")
        sText = sText.Replace("Ť", "T")
        sText = sText.Replace("ň", "n")
        sText = sText.Replace("Ň", "N")
        sText = sText.Replace("Ó", "O")
        sText = sText.Replace("ó", "o")

        Return sText
    End Function

    Private Shared Function GetImgTag(ByVal vsProfilImgPath As String) As String
        ' The path goes into SRC exactly as given, and the alt text is fixed.
        Return "<img SRC=""" + vsProfilImgPath + """ alt=""Profil ponoru"">"
    End Function
End Class
