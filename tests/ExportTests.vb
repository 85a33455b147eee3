''' <summary>HTML export of one dive and of several, with the depth-profile chart (FMain, CUtils, LineChartAbs).</summary>
Public Class ExportTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit makes a new instance per test, and field initializers run before the constructor body,
    ''' so the database and templates are set up before the form opens.
    ''' </summary>
    Private ReadOnly m_sFolder As String = MakeDatabase()
    ''' <summary>
    ''' Exports are read from this folder's Export subfolder.
    ''' </summary>
    Private ReadOnly m_sTemplates As String = CopyShipped(m_sFolder, "Templates")
    Private ReadOnly m_oMain As FMain
    ' The folder button adds "\" to the folder it picks.
    Private ReadOnly m_sChosen As String = m_sTemplates.TrimEnd("/"c) & "\"

    ''' <summary>
    ''' Opening the form reads stored settings (see LogbookTests), so the registry is cleared first.
    ''' </summary>
    Public Sub New()
        ClearRegistry()
        m_oMain = OpenWithDives(m_sFolder)
    End Sub

    ''' <summary>
    ''' No answers are queued: each modal is recorded as caption and text, e.g. "Info: ...", and
    ''' closed.
    ''' </summary>
    Private Function Export() As List(Of String)
        Dim oModals As New Modals()
        oModals.Run(Sub() m_oMain.btnExport2HTML.PerformClick())
        Return oModals.Seen
    End Function

    ''' <summary>
    ''' The browse button is pressed with the settings tab shown, and that tab disables export, so
    ''' the first tab is restored afterwards; the dialog gets the folder without its trailing "/".
    ''' </summary>
    Private Function ChooseTemplates() As List(Of String)
        m_oMain.TabControl1.SelectedIndex = 1
        Dim oModals As New Modals(Modals.Choose(m_sTemplates.TrimEnd("/"c)))
        oModals.Run(Sub() m_oMain.btnHTMLTemplatePathBrw.PerformClick())
        m_oMain.TabControl1.SelectedIndex = 0
        Return oModals.Seen
    End Function

    <Fact>
    Public Sub ExportOfOneDiveWritesItsPageAndItsProfileChartIntoExport()
        Assert.Equal({"Browse For Folder"}, ChooseTemplates())
        Assert.Equal({"index.htm", "main.htm", "menu.htm", "ponor.htm"}, Items(m_oMain.cboHTMLTemplate).OrderBy(Function(s) s))
        m_oMain.cboHTMLTemplate.SelectedItem = "ponor.htm"

        ' The name is the locality without accents, then the date and the start time; e.g. 11:15
        ' becomes 11_15.
        Assert.Equal({"Info: Sestava je uložena v souboru ponor_Lom Jesenny_10082024_11_15.htm"}, Export())

        Dim sPage As String = File.ReadAllText(m_sTemplates & "Export/ponor_Lom Jesenny_10082024_11_15.htm")
        ' No "<%" left means every template marker was replaced.
        Assert.DoesNotContain("<%", sPage)
        ' Decimals go through CStr so the expected separator follows the culture; 11:15 to 11:53
        ' is 38 min, 2280 s.
        For Each sRow As String In {"<h1>Ponor 14: Lom Jesenný</h1>", "<td>Číslo ponoru</td><td>14</td>", "<td>Datum</td><td>10.8.2024</td>",
                                    "<td>Začátek</td><td>11:15:00</td>", "<td>Konec</td><td>11:53:00</td>", "<td>Doba ponoru</td><td>00:38:00 (2280 s)</td>",
                                    "<td>Celkový čas ponorů</td><td>02:05:00</td>", "<td>Povrchový interval</td><td>01:00:00</td>",
                                    "<td>Maximální hloubka (m)</td><td>" & CStr(24.8D) & "</td>", "<td>Průměrná hloubka (m)</td><td>" & CStr(13.1D) & "</td>",
                                    "<td>22 / 6 / 18</td>", "<td>Viditelnost</td><td>10 m</td>", "<td>Počasí</td><td>zataženo</td>",
                                    "<td>Partner</td><td>Eva Malá</td>", "<td>Výstroj</td><td>Maska, Ploutve, Nůž</td>", "<td>Zátěž (kg)</td><td>7</td>",
                                    "<td>Max. pO2</td><td>" & CStr(1.6D) & "</td>", "<td>Láhev (l)</td><td>12</td>", "<td>200 / 50 / 232</td>",
                                    "<td>Interval záznamu (s)</td><td>20</td>", "<td>Poznámky</td><td>Hluboký ponor ke skalní stěně.</td>",
                                    "<img SRC=""ponor_Lom Jesenny_10082024_11_15.htm.gif"" alt=""Profil ponoru"">"}
            Assert.Contains(sRow, sPage)
        Next

        ' The depth curve is the only blue inside the plot (800 x 600, 50 px margins); its deepest
        ' point, 24.8 m on a scale to 26 m, lies 500 * 24.8 / 26 px below the top of the plot. The
        ' time axis has a tick a minute over 39 minutes, and the curve ends (at 2.5 m and 0 m) where
        ' the 37th and 38th minutes are, 700 * 37 / 39 and 700 * 38 / 39 px right of the plot's edge.
        Using oChart As New Bitmap(m_sTemplates & "Export/ponor_Lom Jesenny_10082024_11_15.htm.gif")
            Assert.Equal(New Size(800, 600), oChart.Size)
            Dim iDeepest As Integer = -1
            Dim iLast As Integer = -1
            ' The scan stays 5 px inside the plot's edges.
            For y As Integer = 55 To 545
                For x As Integer = 55 To 745
                    Dim oColor As Color = oChart.GetPixel(x, y)
                    ' Rows run top to bottom, so iDeepest ends on the lowest blue row, while iLast
                    ' keeps the rightmost blue column.
                    If oColor.B > 200 AndAlso oColor.R < 80 AndAlso oColor.G < 80 Then iDeepest = y : iLast = Math.Max(iLast, x)
                Next
            Next
            ' 500 * 24.8 / 26 ≈ 476.9, checked as 477 ± 3 px.
            Assert.InRange(iDeepest, 50 + 477 - 3, 50 + 477 + 3)
            ' The curve's end may fall anywhere on its last segment, from 2.5 m to 0 m, so it lies
            ' between about 664 and 682 px.
            Assert.InRange(iLast, 50 + 664, 50 + 682)
        End Using
    End Sub

    <Fact>
    Public Sub ExportOfSeveralDivesWritesAPageAndAChartForEachAndTheMainMenuAndIndexPages()
        ChooseTemplates()
        m_oMain.cboHTMLTemplate.SelectedItem = "ponor.htm"
        m_oMain.chkMultipleReport.Checked = True
        For i As Integer = 0 To 2
            m_oMain.lstDives.SetSelected(i, True)
        Next

        ' With several dives the message names the Export folder, joined to the chosen path with
        ' "\".
        Assert.Equal({"Info: Sestavy jsou uloženy v adresáři " & m_sChosen & "Export\"}, Export())

        Dim asPages As String() = {"ponor_Lom Borek_18052024_09_30.htm", "ponor_Jezero Milada_22062024_14_05.htm", "ponor_Lom Jesenny_10082024_11_15.htm"}
        ' One page and one chart per dive plus three frame pages, and nothing else.
        Assert.Equal(asPages.Concat(asPages.Select(Function(s) s & ".gif")).Concat({"index.htm", "main.htm", "menu.htm"}).OrderBy(Function(s) s),
                     Directory.GetFiles(m_sTemplates & "Export").Select(Function(s) Path.GetFileName(s)).OrderBy(Function(s) s))
        Assert.Contains("<h1>Ponor 13: Jezero Milada</h1>", File.ReadAllText(m_sTemplates & "Export/" & asPages(1)))
        ' Dive 13 has no notes; its cell comes out empty.
        Assert.Contains("<td>Poznámky</td><td></td>", File.ReadAllText(m_sTemplates & "Export/" & asPages(1)))
        Assert.Contains("<h1>Ponory: Jan Novák</h1>", File.ReadAllText(m_sTemplates & "Export/main.htm"))
        Assert.Equal(File.ReadAllText(m_sTemplates & "index.htm"), File.ReadAllText(m_sTemplates & "Export/index.htm"))

        Dim sMenu As String = File.ReadAllText(m_sTemplates & "menu.htm")
        ' Items follow list order, numbered 12 to 14, each between line feeds and targeting the
        ' main frame.
        Dim sItems As String = String.Concat(asPages.Select(Function(s, i) vbLf & "    <li><a href=""" & s & """ target=""main"">Ponor " & (12 + i) & "</a></li>" & vbLf))
        ' The whole menu is compared: the template text up to <%BEGIN_REPORTS%>, then the items,
        ' then the closing tags.
        Assert.Equal(sMenu.Substring(0, sMenu.IndexOf("<%BEGIN_REPORTS%>")) & sItems & "</ul>" & vbLf & "</body>" & vbLf & "</html>" & vbLf,
                     File.ReadAllText(m_sTemplates & "Export/menu.htm"))
    End Sub

    <Fact>
    Public Sub EachPageShowsItsDivesNumberRaisedOnceAndTheTotalTimeUpToThatDiveHoweverOftenExported()
        ChooseTemplates()
        m_oMain.cboHTMLTemplate.SelectedItem = "ponor.htm"
        ' The offsets add 100 to the number and 60 s to each total: the last dive shows 114 and
        ' 02:06:00 instead of 14 and 02:05:00. The totals give dive lengths of 42, 45 and 38
        ' minutes.
        m_oMain.txtDiveNumAdd.Value = 100
        m_oMain.txtTotalDiveTimeAdd.Value = 60
        m_oMain.chkMultipleReport.Checked = True
        For i As Integer = 0 To 2
            m_oMain.lstDives.SetSelected(i, True)
        Next

        ' A second export must show the same values, so the offsets are not applied twice.
        For iExport As Integer = 1 To 2
            Export()
            For Each oPage In {New With {.File = "ponor_Lom Borek_18052024_09_30.htm", .Number = 112, .Total = "00:43:00"},
                               New With {.File = "ponor_Jezero Milada_22062024_14_05.htm", .Number = 113, .Total = "01:28:00"},
                               New With {.File = "ponor_Lom Jesenny_10082024_11_15.htm", .Number = 114, .Total = "02:06:00"}}
                Dim sPage As String = File.ReadAllText(m_sTemplates & "Export/" & oPage.File)
                Assert.Contains("<td>Číslo ponoru</td><td>" & oPage.Number & "</td>", sPage)
                Assert.Contains("<td>Celkový čas ponorů</td><td>" & oPage.Total & "</td>", sPage)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ADiveWithNoLocalityIsListedAndExportedWithoutOne()
        ' The results below show that this row is dive 14's.
        Execute(m_sFolder, "UPDATE Items SET t_custom3 = NULL WHERE ItemID = 5")
        ChooseTemplates()
        m_oMain.cboHTMLTemplate.SelectedItem = "ponor.htm"
        Dim oModals As New Modals()
        ' Reloading reads the change; the missing locality raises no message.
        oModals.Run(Sub() m_oMain.btnLoad.PerformClick())
        Assert.Empty(oModals.Seen)
        Assert.Equal("", m_oMain.txtLokalita.Text)

        ' Without a locality, that part and its "_" drop from the name.
        Assert.Equal({"Info: Sestava je uložena v souboru ponor_10082024_11_15.htm"}, Export())
        Assert.Contains("<h1>Ponor 14: </h1>", File.ReadAllText(m_sTemplates & "Export/ponor_10082024_11_15.htm"))
    End Sub

    <Fact>
    Public Sub WithNoTemplateChosenOrOneThatCantBeReadTheProgramSaysSoAndWritesNothing()
        Assert.Equal({"Chyba!: Není vybrána žádná HTML předloha!"}, Export())

        ChooseTemplates()
        m_oMain.cboHTMLTemplate.SelectedItem = "ponor.htm"
        ' The file is deleted after being selected, so its name is chosen but the file can't be
        ' read.
        File.Delete(m_sTemplates & "ponor.htm")
        Assert.Equal({"Chyba!: Soubor " & m_sChosen & "ponor.htm se nepodařilo nahrát!"}, Export())

        ' Neither failure writes anything into Export.
        Assert.Empty(Directory.GetFileSystemEntries(m_sTemplates & "Export"))
    End Sub

    <Fact>
    Public Sub TheSettingsTabTurnsThePrintAndExportButtonsOffAndMultipleSelectionChangesTheListsMode()
        m_oMain.TabControl1.SelectedIndex = 1
        ' OrElse fails the test if either button is still on.
        Assert.False(m_oMain.btnPrint.Enabled OrElse m_oMain.btnExport2HTML.Enabled)
        m_oMain.TabControl1.SelectedIndex = 0
        Assert.True(m_oMain.btnPrint.Enabled AndAlso m_oMain.btnExport2HTML.Enabled)

        m_oMain.chkMultipleReport.Checked = True
        ' MultiSimple lets clicks toggle items one at a time.
        Assert.Equal(SelectionMode.MultiSimple, m_oMain.lstDives.SelectionMode)
        m_oMain.chkMultipleReport.Checked = False
        Assert.Equal(SelectionMode.One, m_oMain.lstDives.SelectionMode)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls this after each test.
        m_oMain.Close()
    End Sub
End Class
