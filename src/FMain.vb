' Main window of a dive-log reporting tool. It reads users, dive starts, dive profiles and gear
' from an .mdb database through GetItemsByType and GetDiveProfile, lets the user pick dives, and
' renders them either as an .rdlc print report or as HTML files built from templates. FMain_Load
' restores paths and choices from the registry and FormClosing writes them back, so settings carry
' over between runs. m_dtDiveStarts is bound to lstDives, and ActualDive maps the selected list
' index back to a row of that table. PrepareReport is the shared step before printing or
' exporting: it loads the profile and gear, adjusts the dive number, computes the total dive time
' and draws the profile chart.
Imports System.IO

Public Class FMain

    ''' <summary>
    ''' Set only from the command line in Main, before the form is shown.
    ''' </summary>
    Private m_bLoggingEnable As Boolean = False
    ''' <summary>
    ''' Filled by btnLoad_Click and bound to lstDives. ActualDive and PrepareReport index into it,
    ''' so its row order must match the list order.
    ''' </summary>
    Private m_dtDiveStarts As DataTable   'tabulka obsahujici naclenene udaje o ziskanych ponorech

    Shared Sub Main()
        Dim rsArg As String
        Dim oForm As New FMain

        ' Any argument that starts with "/" or "-" and ends with "L" in any case turns logging on,
        ' so "-l", "/L" and "/ALL" all match.
        For Each rsArg In My.Application.CommandLineArgs
            If (rsArg.StartsWith("/") Or rsArg.StartsWith("-")) AndAlso rsArg.ToUpper.EndsWith("L") Then oForm.m_bLoggingEnable = True
        Next

        oForm.ShowDialog()
    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        Dim rsErrDesc As String = ""
        Dim riResult As Integer = 0

        ' The dives are loaded for the user chosen in cboUsers, so OpenSDMDB must have filled that
        ' combo first.
        Try
            'nacteni ponoru
            riResult = GetItemsByType(txtDBPath.Text, sSDMDBPwd, ItemTypeEnum.ITEM_TYPE_OBJECT_DIVESTART, cboUsers.SelectedValue, m_dtDiveStarts, rsErrDesc)

            If Not riResult = L_RET_OK Then
                LogError("Došlo k chybě při načítání ponorů!" & vbCrLf & rsErrDesc)
                Exit Sub
            End If
            'plneni ponorů
            lstDives.DataSource = m_dtDiveStarts
            lstDives.DisplayMember = COL_NAME
            lstDives.ValueMember = COL_ITEM_ID

            ' This check comes after the binding because GetItemsByType fills the table through a
            ' ByRef argument and may leave it Nothing.
            If m_dtDiveStarts Is Nothing Then
                lblSelectDive.Text = "Vyber ponor:"
            Else
                lblSelectDive.Text = "Vyber ponor (celkem " & m_dtDiveStarts.Rows.Count & "):"
            End If

            ' Selecting the last row raises SelectedIndexChanged, which fills the detail boxes and
            ' enables the buttons. With an empty table the index becomes -1 and the details are
            ' left as they were.
            If Not m_dtDiveStarts Is Nothing Then lstDives.SelectedIndex = lstDives.Items.Count - 1
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Chyba!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lstDives_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstDives.MouseDoubleClick
        btnPrint_Click(sender, e)
    End Sub

    Private Sub lstDives_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstDives.SelectedIndexChanged
        If lstDives.Items.Count = 0 Then
            btnPrint.Enabled = False
            btnExport2HTML.Enabled = False
        Else
            btnPrint.Enabled = True
            btnExport2HTML.Enabled = True
        End If

        ' ActualDive would fail on index -1, so nothing is read when no dive is selected.
        If lstDives.SelectedIndex = -1 Then Exit Sub

        txtDiveStart.Text = ActualDive(COL_STARTTIME)
        txtDiveEnd.Text = ActualDive(COL_ENDTIME)
        ' ToString turns a DBNull locality into an empty string.
        txtLokalita.Text = ActualDive(COL_LOKALITA).ToString()
    End Sub

    Private Sub FMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim rsErrDesc As String = ""
        Dim rsSDMDBPath As String = ""

        rsSDMDBPath = GetRegValue(REG_KEY_DB_PATH)
        ' An empty registry value falls back to searching for the install path.
        If rsSDMDBPath = "" Then rsSDMDBPath = FindBRAVANIAInstallPath()

        'cesta k DB BRAVANIA
        txtDBPath.Text = rsSDMDBPath

        If rsSDMDBPath <> "" Then
            Dim rbOpenSDMDB As Boolean

            rbOpenSDMDB = OpenSDMDB(rsErrDesc)

            ' If the stored path fails to open, it is replaced once by the searched install path
            ' and opened again. A second failure is not reported here.
            If rbOpenSDMDB = False Then
                'BRAVANIA instalace je nekde jinde ?
                rsErrDesc = ""
                txtDBPath.Text = FindBRAVANIAInstallPath()

                rbOpenSDMDB = OpenSDMDB(rsErrDesc)
            End If
        End If

        If lstDives.Items.Count = 0 Then
            btnPrint.Enabled = False
            btnExport2HTML.Enabled = False
        End If

        'cesta k RPT sestavam
        txtReportPath.Text = GetRegValue(REG_KEY_REPORT_PATH)
        ReadReports()

        'cesta k HTML sablonam
        txtHTMLTemplates.Text = GetRegValue(REG_KEY_HTML_TEMPLATES_PATH)
        ReadHTMLTemplates()

        ' The combo indexes are restored only after users and reports have been loaded. An index
        ' that is out of range or a registry value that is not numeric throws, and the empty Catch
        ' keeps the defaults.
        Try
            cboUsers.SelectedIndex = GetRegValue(REG_KEY_SELECTED_DIVER_IX)
            cboReport.SelectedIndex = GetRegValue(REG_KEY_SELECTED_REPORT)
        Catch ex As Exception

        End Try

        txtDiveNumAdd.Value = GetRegValue(REG_KEY_DIVE_NUM_ADD)
        txtTotalDiveTimeAdd.Value = GetRegValue(REG_KEY_TOTAL_DIVE_TIME_ADD)

        chkLoadDivesAutomat.Checked = GetRegValue(REG_KEY_LOAD_DIVES_AUTOMAT)

        'ponory se budou nahravat automaticky
        If chkLoadDivesAutomat.Checked Then btnLoad_Click(sender, e)

        chkOpenHTMLinIE.Checked = GetRegValue(REG_KEY_OPEN_HTML_IE)
        ' Setting this raises chkMultipleReport_CheckedChanged, which switches the list's
        ' SelectionMode.
        chkMultipleReport.Checked = GetRegValue(REG_KEY_MULTIPLE_DIVE_SELECTION)
    End Sub

    Private Sub FMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        SetRegValue(REG_KEY_DB_PATH, txtDBPath.Text)
        SetRegValue(REG_KEY_REPORT_PATH, txtReportPath.Text)
        SetRegValue(REG_KEY_HTML_TEMPLATES_PATH, txtHTMLTemplates.Text)

        SetRegValue(REG_KEY_DIVE_NUM_ADD, txtDiveNumAdd.Value)
        SetRegValue(REG_KEY_TOTAL_DIVE_TIME_ADD, txtTotalDiveTimeAdd.Value)

        ' An index is saved only when an item is selected, so an empty combo does not overwrite
        ' the stored choice with -1.
        If cboUsers.SelectedItem IsNot Nothing Then SetRegValue(REG_KEY_SELECTED_DIVER_IX, cboUsers.SelectedIndex)
        If cboReport.SelectedItem IsNot Nothing Then SetRegValue(REG_KEY_SELECTED_REPORT, cboReport.SelectedIndex)

        SetRegValue(REG_KEY_LOAD_DIVES_AUTOMAT, chkLoadDivesAutomat.Checked)
        SetRegValue(REG_KEY_OPEN_HTML_IE, chkOpenHTMLinIE.Checked)
        SetRegValue(REG_KEY_MULTIPLE_DIVE_SELECTION, chkMultipleReport.Checked)
    End Sub

    ''' <summary>
    ''' A dive must be selected. It reads the row at lstDives.SelectedIndex, and an index of -1
    ''' makes Rows throw.
    ''' </summary>
    Private ReadOnly Property ActualDive() As DataRow
        Get
            ActualDive = m_dtDiveStarts.Rows(lstDives.SelectedIndex)
        End Get
    End Property

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim dtDiveProfile As BRAVANIADataSet.TrackPointsDataTable = Nothing
        Dim dtDiveGear As DataTable = Nothing
        Dim rsProfilImgPath As String = ""
        Dim rtTotalDiveTime As TimeSpan

        ' The report file is rebuilt from folder and name at print time, because the combo holds
        ' only file names.
        If cboReport.SelectedItem Is Nothing OrElse cboReport.SelectedItem.ToString = "" Then
            LogError("Není vybrána žádná sestava!")
            Exit Sub
        End If

        Try
            btnPrint.Text = "Moment..."
            Me.Refresh()

            ' The ByRef outputs of PrepareReport become the inputs of PrintReport. The report path
            ' is joined without a separator, so txtReportPath must end with "\", as the browse
            ' button ensures.
            PrepareReport(ActualDive, dtDiveProfile, dtDiveGear, rtTotalDiveTime, rsProfilImgPath)
            PrintReport(txtReportPath.Text & cboReport.SelectedItem.ToString, rtTotalDiveTime, ActualDive, dtDiveProfile, dtDiveGear)

            btnPrint.Text = "Tisk"
        Catch ex As Exception
            btnPrint.Text = "Tisk"
            MessageBox.Show(ex.Message, "Chyba!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDBPathBrw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDBPathBrw.Click
        Dim rbOpenSDMDB As Boolean
        Dim rsErrDesc As String = ""

        'vyber databaze BRAVANIA

        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.Filter = "MDB files (*.mdb)|*.mdb|All files (*.*)|*.*"
        openFileDialog1.FilterIndex = 1
        openFileDialog1.RestoreDirectory = True

        ' The database is reopened even when the dialog is cancelled, so Cancel retries the path
        ' that is already set.
        If openFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtDBPath.Text = openFileDialog1.FileName
        End If

        'otevri BRAVANIA DB
        rbOpenSDMDB = OpenSDMDB(rsErrDesc)
        If rbOpenSDMDB = False Then LogError(rsErrDesc)
    End Sub

    Private Sub btnReportPathBrw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReportPathBrw.Click
        Dim fbd As New FolderBrowserDialog

        fbd.SelectedPath = Application.StartupPath

        If fbd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The trailing "\" is added because ReadReports' callers join folder and file name
            ' without a separator.
            txtReportPath.Text = fbd.SelectedPath & "\"
            'cti sestavy
            ReadReports()
        End If
    End Sub

    Private Sub ReadReports()
        'cesta k RPT sestavam
        If Not Directory.Exists(txtReportPath.Text) Then Exit Sub
        Dim diReports As DirectoryInfo = New DirectoryInfo(txtReportPath.Text)
        Dim diArr As IO.FileInfo() = diReports.GetFiles("*.rdlc")

        'vymazat cboReport
        cboReport.Items.Clear()

        For Each fiFile As IO.FileInfo In diArr
            cboReport.Items.Add(fiFile.Name)
        Next

        ' The first report found is preselected. FMain_Load may then replace it with the saved
        ' index.
        If cboReport.Items.Count > 0 Then cboReport.SelectedIndex = 0
    End Sub

    Private Sub ReadHTMLTemplates()
        'cesta k HTML Templates
        If Not Directory.Exists(txtHTMLTemplates.Text) Then Exit Sub
        Dim diReports As DirectoryInfo = New DirectoryInfo(txtHTMLTemplates.Text)
        ' Only *.htm files are listed. The same folder also holds the main, menu and index files
        ' used by the multi-dive export.
        Dim diArr As IO.FileInfo() = diReports.GetFiles("*.htm")

        'vymazat cboHTMLTemplate
        cboHTMLTemplate.Items.Clear()

        For Each fiFile As IO.FileInfo In diArr
            cboHTMLTemplate.Items.Add(fiFile.Name)
        Next

        If cboHTMLTemplate.Items.Count > 0 Then cboHTMLTemplate.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Opens the database by loading the users into cboUsers. Success means only that
    ''' GetItemsByType returned L_RET_OK. rsErrDesc carries the failure text back to the caller.
    ''' </summary>
    Private Function OpenSDMDB(ByRef rsErrDesc As String) As Boolean
        Dim riResult As Integer = 0

        'nacteni uzivatelu
        Dim dtTemp As DataTable = Nothing
        riResult = GetItemsByType(txtDBPath.Text, sSDMDBPwd, TYPE_USER, 0, dtTemp, rsErrDesc)
        If Not riResult = L_RET_OK Then Return False

        cboUsers.DataSource = dtTemp
        cboUsers.DisplayMember = COL_NAME
        cboUsers.ValueMember = COL_ITEM_ID

        Return True
    End Function

    Private ReadOnly Property sSDMDBPwd() As String
        Get
            ' When the box still holds the DEFAULT_PWD placeholder, a built-in password is used.
            ' Otherwise the typed text is passed to the database calls.
            If txtDBpwd.Text = DEFAULT_PWD Then
                Return "BRAVANIA_DB_PASSWORD"
            Else
                Return txtDBpwd.Text
            End If
        End Get
    End Property

    Private Sub lblAbout_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAbout.LinkClicked
        Process.Start(My.Application.Info.DirectoryPath & "\About.htm")
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Printing and export are enabled only on the first tab, whatever the list holds.
        If CType(sender, TabControl).SelectedIndex = 0 Then
            btnPrint.Enabled = True
            btnExport2HTML.Enabled = True
        Else
            btnPrint.Enabled = False
            btnExport2HTML.Enabled = False
        End If
    End Sub

    Private Sub btnHTMLTemplatePathBrw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHTMLTemplatePathBrw.Click
        Dim fbd As New FolderBrowserDialog

        fbd.SelectedPath = Application.StartupPath

        If fbd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtHTMLTemplates.Text = fbd.SelectedPath & "\"
            'cti sestavy
            ReadHTMLTemplates()
        End If
    End Sub

#Region " PREPARE PRINT "
    Private Sub btnExport2HTML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport2HTML.Click
        Dim dtDiveProfile As BRAVANIADataSet.TrackPointsDataTable = Nothing
        Dim dtDiveGear As DataTable = Nothing
        Dim rsProfilImgPath As String = ""
        Dim rtTotalDiveTime As TimeSpan
        Dim osOutput As String = ""
        Dim osHTMLData As String       'bude obsahovat nacteni obsahu soubory s HTML sablonou
        Dim osFullPathToSave As String
        Dim osFileName As String
        Dim osActFileName As String
        Dim osExportPath As String
        Dim oiRepDetailStartInd As Integer
        Dim oiRepDetailEndInd As Integer
        Dim osMainHTML As String
        Dim osMenuHTML As String
        Dim osReportListTemplate As String
        Dim osTemp As String
        Dim ooAllFileNames As ArrayList
        Dim ooAllRepNames As ArrayList
        Dim i As Integer

        Dim osText As String      'Text k nastaveni

        'testuje jestli je vybraná nějaká šablona
        If cboHTMLTemplate.SelectedItem Is Nothing OrElse cboHTMLTemplate.SelectedItem.ToString = "" Then
            LogError("Není vybrána žádná HTML předloha!")
            Exit Sub
        End If

        Try
            osHTMLData = LoadFile(txtHTMLTemplates.Text & cboHTMLTemplate.SelectedItem.ToString)
            ' LoadFile's result is treated as failed when it is empty, so an empty template file
            ' is also rejected.
            If osHTMLData = "" Then
                LogError("Soubor " & txtHTMLTemplates.Text & cboHTMLTemplate.SelectedItem.ToString & " se nepodařilo nahrát!")
                Exit Sub
            End If

            'pridat slash do cesty
            If Not txtHTMLTemplates.Text.EndsWith("\") Then txtHTMLTemplates.Text &= "\"
            'adresar pro vygenerovane sestavy
            If Not Directory.Exists(txtHTMLTemplates.Text & DEFAULT_EXPORT_DIR) Then Directory.CreateDirectory(txtHTMLTemplates.Text & DEFAULT_EXPORT_DIR)
            ' Every generated page, the profile images from PrepareReport, and the main, menu and
            ' index files go into this one folder under the template folder.
            osExportPath = txtHTMLTemplates.Text & DEFAULT_EXPORT_DIR & "\"      'adresar, kam ukladam vsechny vygenerovane HTML sestavy

            ' Two or more selected dives produce one page each plus a shared index, main and menu.
            ' Otherwise only the single ActualDive page is written.
            If lstDives.SelectedItems.Count > 1 Then
                'vice HTML sestav

                ooAllFileNames = New ArrayList    'pole vsech existujicich HTML sestav
                ooAllRepNames = New ArrayList    'pole nazvu jednotlivych sestav

                'reset osTemp, osText a osReportListTemplate
                osTemp = ""
                osText = ""
                osReportListTemplate = ""

                For Each ooRow As DataRowView In lstDives.SelectedItems

                    ' The same profile, gear and total-time variables are reused for each row.
                    ' PrepareReport refills them before Print2HTML reads them.
                    PrepareReport(ooRow.Row, dtDiveProfile, dtDiveGear, rtTotalDiveTime, rsProfilImgPath)
                    Print2HTML(osHTMLData, rtTotalDiveTime, ooRow.Row, dtDiveProfile, dtDiveGear, osOutput, rsProfilImgPath)

                    'zapis html sestavy do souboru
                    osActFileName = GetFileName(cboHTMLTemplate.SelectedItem.ToString, ooRow.Row)
                    osFullPathToSave = osExportPath & osActFileName
                    SaveFile(osFullPathToSave, osOutput)

                    'pridat do pole
                    ooAllFileNames.Add(osActFileName)
                    ' The two lists stay parallel, so index i pairs a saved file name with that
                    ' dive's display name for the menu.
                    ooAllRepNames.Add(ooRow(COL_NAME))
                Next

                ' These checks run after the per-dive pages have been saved, so a missing main,
                ' menu or index file stops the export with those pages already written.
                osMainHTML = LoadFile(txtHTMLTemplates.Text & DEFAULT_MAIN_FILE)
                If osMainHTML = "" Then
                    LogError("Soubor " & txtHTMLTemplates.Text & DEFAULT_MAIN_FILE & " se nepodařilo nahrát!")
                    Exit Sub
                End If

                osMenuHTML = LoadFile(txtHTMLTemplates.Text & DEFAULT_MENU_FILE)
                If osMenuHTML = "" Then
                    LogError("Soubor " & txtHTMLTemplates.Text & DEFAULT_MENU_FILE & " se nepodařilo nahrát!")
                    Exit Sub
                End If

                If Not File.Exists(txtHTMLTemplates.Text & DEFAULT_INDEX_FILE) Then
                    LogError("Soubor " & txtHTMLTemplates.Text & DEFAULT_INDEX_FILE & " se nepodařilo najít!")
                    Exit Sub
                End If

                'hodit jmeno uzivatele
                osMainHTML = osMainHTML.Replace(HTML_PAR_USER_NAME, cboUsers.Text)

                'menu.htm
                oiRepDetailStartInd = osMenuHTML.IndexOf(HTML_PAR_BEGIN_REPORTS)
                oiRepDetailEndInd = osMenuHTML.IndexOf(HTML_PAR_END_REPORTS)

                ' The text between the begin and end markers is the block repeated once per dive.
                ' Everything before the begin marker is copied unchanged into osText.
                osReportListTemplate = osMenuHTML.Substring(oiRepDetailStartInd + HTML_PAR_BEGIN_REPORTS.Length, oiRepDetailEndInd - oiRepDetailStartInd - HTML_PAR_END_REPORTS.Length - 4)
                osText = osMenuHTML.Substring(0, oiRepDetailStartInd)

                For i = 0 To ooAllFileNames.Count - 1
                    ' Each copy of the block gets the dive's file name and display name in place
                    ' of the two placeholders.
                    osTemp = osReportListTemplate.Replace(HTML_PAR_REPORT_PATH, ooAllFileNames(i))
                    osTemp = osTemp.Replace(HTML_PAR_REPORT_NAME, ooAllRepNames(i))
                    osText &= osTemp
                    osTemp = ""
                Next

                ' The rest of the menu after the end marker, skipping three more characters, is
                ' appended after the generated entries.
                osText &= osMenuHTML.Substring(oiRepDetailEndInd + HTML_PAR_END_REPORTS.Length + 3, osMenuHTML.Length - oiRepDetailEndInd - HTML_PAR_END_REPORTS.Length - 3)

                'zapiv do souboru "Index" a "Menu"
                SaveFile(osExportPath & DEFAULT_MAIN_FILE, osMainHTML)
                SaveFile(osExportPath & DEFAULT_MENU_FILE, osText)
                ' The index file is copied as is, overwriting any earlier copy in the export
                ' folder.
                File.Copy(txtHTMLTemplates.Text & DEFAULT_INDEX_FILE, osExportPath & DEFAULT_INDEX_FILE, True)

                If chkOpenHTMLinIE.Checked Then
                    ' Process.Start opens the index file with the program registered for it.
                    Process.Start(osExportPath & DEFAULT_INDEX_FILE)
                Else
                    MessageBox.Show("Sestavy jsou uloženy v adresáři " & osExportPath, "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

            Else
                'jedna sestava
                PrepareReport(ActualDive, dtDiveProfile, dtDiveGear, rtTotalDiveTime, rsProfilImgPath)
                Print2HTML(osHTMLData, rtTotalDiveTime, ActualDive, dtDiveProfile, dtDiveGear, osOutput, rsProfilImgPath)

                'zapis html sestavy do souboru
                osFileName = GetFileName(cboHTMLTemplate.SelectedItem.ToString, ActualDive)
                osFullPathToSave = osExportPath & osFileName
                SaveFile(osFullPathToSave, osOutput)
                'otevrit dany soubor v IE
                If chkOpenHTMLinIE.Checked Then
                    Process.Start(osExportPath & osFileName)
                Else
                    MessageBox.Show("Sestava je uložena v souboru " & osFileName, "Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        Catch ex As Exception
            LogError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the four ByRef outputs for one dive and changes voDive's dive number in place. Errors
    ''' from the database calls are thrown as exceptions, which the callers' Try blocks show.
    ''' </summary>
    Private Sub PrepareReport(ByVal voDive As DataRow, ByRef rdtProfileData As BRAVANIADataSet.TrackPointsDataTable, ByRef rdtDiveGear As DataTable, ByRef rtTotalDiveTime As TimeSpan, ByRef rsProfilImgPath As String)
        Dim rsErrDesc As String = ""
        Dim roTrackPoints As BRAVANIADataSet.TrackPointsRow
        Dim riResult As Integer

        'nacteni profilu daneho ponoru a oddycemu
        riResult = GetDiveProfile(txtDBPath.Text, sSDMDBPwd, voDive(COL_ITEM_ID), voDive(COL_TIMER_INTERVAL), rdtProfileData, rsErrDesc)
        If riResult <> L_RET_OK Then Throw New Exception(rsErrDesc)

        'k cislu ponoru, jak je nacteno z databaze, se pricte zadany pocet ponoru
        voDive(COL_DIVE_NUM) = voDive(COL_DIVE_NUM, DataRowVersion.Original) + txtDiveNumAdd.Value

        ' The last argument is the 1-based position of the dive in m_dtDiveStarts, so the third
        ' row passes 3.
        rtTotalDiveTime = CalcTotalDiveTime(m_dtDiveStarts, txtTotalDiveTimeAdd.Value, m_dtDiveStarts.Rows.IndexOf(voDive) + 1)

        'nacteni vybavy potapece
        riResult = GetItemsByType(txtDBPath.Text, sSDMDBPwd, ItemTypeEnum.ITEM_TYPE_OBJECT_GEAR, voDive(COL_USER_ID), rdtDiveGear, rsErrDesc)
        If riResult <> L_RET_OK Then Throw New Exception(rsErrDesc)

        'vykresleni profilu ponoru
        Dim oChart As New LineChartAbs(800, 600)
        oChart.Title = voDive(COL_LOKALITA) & vbCrLf & voDive(COL_STARTTIME)
        oChart.Xorigin = 0
        oChart.ScaleX = 0
        oChart.Yorigin = 0
        oChart.ScaleY = 0

        ' Scales start at 0 and grow to the largest time and altitude seen, so an empty profile
        ' leaves both at 0.
        For Each roTrackPoints In rdtProfileData      'naplneni jednotlivych bodu
            Dim oiPointTime As Integer

            ' Only the time of day is used, so 00:12:35 gives 755 seconds. A profile that crosses
            ' midnight starts again from small values.
            oiPointTime = roTrackPoints.PointTime.Hour * 3600
            oiPointTime += roTrackPoints.PointTime.Minute * 60
            oiPointTime += roTrackPoints.PointTime.Second

            oChart.AddValue(oiPointTime, roTrackPoints.Altitude)

            If oiPointTime > oChart.ScaleX Then oChart.ScaleX = oiPointTime

            ' The altitude axis gets headroom of one unit, rounded: a maximum of 17.3 gives
            ' Math.Round(18.3) = 18.
            If roTrackPoints.Altitude > oChart.ScaleY Then oChart.ScaleY = Math.Round(roTrackPoints.Altitude + 1)
        Next

        ' The image name comes from the HTML template choice, so cboHTMLTemplate must have a
        ' selection even when printing.
        Dim strFile As String = GetFileName(cboHTMLTemplate.SelectedItem.ToString, voDive) & ".gif"
        ' Printing comes here without the export's preparation, so the slash and the folder are made here too.
        If Not txtHTMLTemplates.Text.EndsWith("\") Then txtHTMLTemplates.Text &= "\"
        Dim exportPath As String = txtHTMLTemplates.Text & DEFAULT_EXPORT_DIR & "\"
        Directory.CreateDirectory(exportPath)
        Dim strImg As String = exportPath & strFile

        oChart.Draw(strImg)
        ' Only the file name is returned. Generated pages sit in the same folder as the image and
        ' can refer to it relatively.
        rsProfilImgPath = strFile
    End Sub
#End Region

    Private m_oContextMenu As ContextMenu

    ''' <summary>
    ''' One context menu is created here. Its items are rebuilt on each popup in
    ''' MyPopupEventHandler.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Create the ContextMenu object.
        m_oContextMenu = New ContextMenu()

        ' Set the ListBox's ContextMenu and define the new Popup event handler.
        lstDives.ContextMenu = m_oContextMenu
        AddHandler m_oContextMenu.Popup, AddressOf MyPopupEventHandler

    End Sub

    Private Sub MyPopupEventHandler(ByVal sender As Object, ByVal e As EventArgs)
        ' Create two MenuItem objects.
        Dim menuitem1 As New MenuItem("&Hlášení na SP")
        Dim menuitem2 As New MenuItem("&Vyber vše")

        ' First, empty the ListBox's ContextMenu.
        m_oContextMenu.MenuItems.Clear()

        ' Determine which control called the ContextMenu, and display the
        ' appropriate menu items.
        If m_oContextMenu.SourceControl Is lstDives Then
            m_oContextMenu.MenuItems.Add(menuitem1)
            m_oContextMenu.MenuItems.Add(menuitem2)

            ' Now add an event handler.
            AddHandler menuitem1.Click, AddressOf Report2SPHandler
            AddHandler menuitem2.Click, AddressOf SelectAllDives
        End If
    End Sub

    Private Sub Report2SPHandler(ByVal sender As Object, ByVal e As EventArgs)
        Dim err As Integer
        Dim msg As String = ""
        ' Reports only the dive at SelectedIndex, even when several dives are selected.
        err = ReportDive2SP(ActualDive, msg)
        If Not err = L_RET_OK Then LogError(msg)
    End Sub

    Private Sub SelectAllDives(ByVal sender As Object, ByVal e As EventArgs)
        ' Adding more than one item is only meaningful in multi-select mode, so the command does
        ' nothing in single-selection mode.
        If Not chkMultipleReport.Checked Then
            Return
        End If

        Dim i As Integer
        For i = 0 To lstDives.Items.Count - 1
            lstDives.SelectedItems.Add(lstDives.Items(i))
        Next
    End Sub

    Private Sub chkMultipleReport_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMultipleReport.CheckedChanged
        ' MultiSimple lets each click toggle a dive without Ctrl or Shift. This is the mode
        ' SelectAllDives and the multi-dive export rely on.
        If chkMultipleReport.Checked Then
            'vice vyberu
            lstDives.SelectionMode = SelectionMode.MultiSimple
        Else
            'pouze jedna byt vybrana
            lstDives.SelectionMode = SelectionMode.One
        End If
    End Sub
End Class
