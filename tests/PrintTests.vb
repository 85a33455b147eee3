''' <summary>Printing a dive report: the report window with the shipped RDLC report (FMain, CUtils, FRepGen).</summary>
Public Class PrintTests
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run in declaration order before the constructor body, so the database
    ''' folder exists before Reports and Templates are copied into it; moving this line below them
    ''' would pass Nothing as the folder.
    ''' </summary>
    Private ReadOnly m_sFolder As String = MakeDatabase()
    Private ReadOnly m_sReports As String = CopyShipped(m_sFolder, "Reports")
    Private ReadOnly m_sTemplates As String = CopyShipped(m_sFolder, "Templates")
    Private ReadOnly m_oMain As FMain

    Public Sub New()
        ' Settings are cleared first and the templates path is stored before the main window
        ' opens, so the window starts with only this stored setting; OpenWithDives then records
        ' the install in the folder and loads the dives.
        ClearRegistry()
        StoreSetting("HTML_Templates_Path", m_sTemplates)
        m_oMain = OpenWithDives(m_sFolder)
    End Sub

    ''' <summary>Runs the action and returns what each report window that opened showed.</summary>
    Private Function Reports(ByVal vAction As Action) As List(Of String)
        Dim asShown As New List(Of String)
        ' Each window shown during the action is passed here; only report windows add the text of
        ' the report viewer's first control.
        Dim oModals As New Modals(Sub(voForm) If TypeOf voForm Is FRepGen Then asShown.Add(CType(voForm, FRepGen).ReportViewer1.Controls(0).Text))
        oModals.Run(vAction)
        ' Seen must be exactly one "Sestava" per report window recorded, so any other window (a
        ' message box, for instance) fails the test.
        Assert.Equal(Enumerable.Repeat("Sestava", asShown.Count), oModals.Seen)
        Return asShown
    End Function

    Private Sub ChooseReports()
        m_oMain.TabControl1.SelectedIndex = 1
        ' The browse button is on the second tab; the folder dialog is answered with the reports
        ' folder without its trailing "/", and the first tab is selected again before printing.
        Dim oModals As New Modals(Modals.Choose(m_sReports.TrimEnd("/"c)))
        oModals.Run(Sub() m_oMain.btnReportPathBrw.PerformClick())
        m_oMain.TabControl1.SelectedIndex = 0
    End Sub

    <Fact>
    Public Sub PrintingTheSelectedDiveShowsTheChosenReportWithItsDiveRowGearAndTrackPoints()
        ChooseReports()
        Assert.Equal({"Ponor.rdlc"}, Items(m_oMain.cboReport))

        ' Single() requires that exactly one report window opened.
        Dim sShown As String = Reports(Sub() m_oMain.btnPrint.PerformClick()).Single()

        Assert.StartsWith("Report: " & m_sReports.TrimEnd("/"c) & "\Ponor.rdlc", sShown)
        ' CStr on the decimals makes the expected depths use the same decimal separator as the
        ' current culture.
        For Each sField As String In {"; NAME=Ponor 14; STARTTIME=11:15:00; ENDTIME=11:53:00; LOKALITA=Lom Jesenný; DIVE_DATE=10.8.2024; DIVE_NUM=14; ",
                                      "; MAX_DEPTH=" & CStr(24.8D) & "; AVG_DEPTH=" & CStr(13.1D) & "; DIVETIME=00:38:00; ",
                                      "; TEMP_START_DIVE=22; TEMP_MAX_DEPTH=6; TEMP_END_DIVE=18; ", "; DIVE_TIME_TOTAL=02:05:00; ",
                                      "; GEAR_SIMPLE=Maska, Ploutve, Nůž; "}
            Assert.Contains(sField, sShown)
        Next
        Assert.Contains("dsBRAVANIA_DIVE_GEAR:" & vbLf & "NAME=Maska; MANUFACTURER=Cressi; IDGEAR=0" & vbLf &
                        "NAME=Ploutve; MANUFACTURER=Mares; IDGEAR=1" & vbLf & "NAME=Nůž; MANUFACTURER=; IDGEAR=2" & vbLf & vbLf,
                        sShown.Replace(vbCrLf, vbLf))
        ' The text from the track point section header to the end, split into lines, gives 116
        ' entries: the header plus 115 rows, each of which must belong to LogID 5.
        Dim asTrackPoints As String() = sShown.Substring(sShown.IndexOf("BRAVANIADataSet_TrackPoints:")).Trim().Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Assert.Equal(116, asTrackPoints.Length)
        Assert.All(asTrackPoints.Skip(1), Sub(s) Assert.Contains("; LogID=5; ", s))
        Assert.Equal("Tisk", m_oMain.btnPrint.Text)
    End Sub

    <Fact>
    Public Sub PrintingBeforeAnyExportMakesTheExportFolderForTheProfileChart()
        ChooseReports()
        m_oMain.cboHTMLTemplate.SelectedItem = "ponor.htm"
        ' This removes the Export folder that CopyShipped made, so printing has to create it
        ' again.
        Directory.Delete(m_sTemplates & "Export")

        Assert.Contains("; NAME=Ponor 14; ", Reports(Sub() m_oMain.btnPrint.PerformClick()).Single())

        ' The profile chart is written into the recreated Export folder.
        Assert.True(File.Exists(m_sTemplates & "Export/ponor_Lom Jesenny_10082024_11_15.htm.gif"))
    End Sub

    <Fact>
    Public Sub ADoubleClickOnADivePrintsIt()
        ChooseReports()
        m_oMain.lstDives.SelectedIndex = 0
        ' OnMouseDoubleClick is protected, so it is reached through reflection to raise a double
        ' click on the list.
        Dim oDoubleClick = GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

        ' A left double click (two clicks at 10,5) on the first dive prints that dive, Ponor 12,
        ' not the Ponor 14 printed otherwise.
        Dim sShown As String = Reports(Sub() oDoubleClick.Invoke(m_oMain.lstDives, {New MouseEventArgs(MouseButtons.Left, 2, 10, 5, 0)})).Single()

        Assert.Contains("; NAME=Ponor 12; ", sShown)
    End Sub

    <Fact>
    Public Sub WithNoReportChosenTheProgramSaysSoAndOpensNoWindow()
        ' No report folder was chosen here, so the only window expected is the error message box.
        Dim oModals As New Modals()
        oModals.Run(Sub() m_oMain.btnPrint.PerformClick())
        Assert.Equal({"Chyba!: Není vybrána žádná sestava!"}, oModals.Seen)
    End Sub

    ''' <summary>
    ''' Closing the main window ends the test; each test builds its own database folder and window.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        m_oMain.Close()
    End Sub
End Class
