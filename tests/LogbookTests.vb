''' <summary>The logbook database on this machine: divers and dives load (through FMain and CUtils).</summary>
Public Class LogbookTests
    ''' <summary>
    ''' Each test instance gets its own database folder; the second test makes another for the
    ''' install path.
    ''' </summary>
    Private ReadOnly m_sFolder As String = MakeDatabase()

    Public Sub New()
        ' Tests store settings and expect none from before, so the registry is cleared for each.
        ClearRegistry()
    End Sub

    <Fact>
    Public Sub FirstStartFindsTheInstalledDatabaseAndListsTheDivers()
        ' With no stored path, the database is found through the recorded install folder.
        RecordInstall(m_sFolder)
        Dim oMain As FMain = Open()

        Assert.Equal(m_sFolder & "D9.mdb", oMain.txtDBPath.Text)
        Assert.Equal({"Jan Novák", "Petra Svobodová"}, Items(oMain.cboUsers))
        oMain.Close()
    End Sub

    <Fact>
    Public Sub AStoredPathWinsAndOneThatFailsFallsBackToTheInstallPath()
        Dim sOther As String = MakeDatabase()
        RecordInstall(sOther)
        ' A stored path and an install folder both exist; the stored one must win.
        StoreSetting("BRAVANIA_DB_Path", m_sFolder & "D9.mdb")
        Dim oMain As FMain = Open()
        Assert.Equal(m_sFolder & "D9.mdb", oMain.txtDBPath.Text)
        oMain.Close()

        ' With the stored file gone, opening it fails ("Could not find file"), and the install
        ' folder's database, which also has two divers, is used.
        File.Delete(m_sFolder & "D9.mdb")
        oMain = Open()
        Assert.Equal(sOther & "D9.mdb", oMain.txtDBPath.Text)
        Assert.Equal(2, oMain.cboUsers.Items.Count)
        oMain.Close()
    End Sub

    <Fact>
    Public Sub LoadingDivesListsTheDiversDivesAndShowsTheLastOneThenTheChosenOne()
        Dim oMain As FMain = OpenWithDives(m_sFolder)

        Assert.Equal({"Ponor 12", "Ponor 13", "Ponor 14"}, Items(oMain.lstDives))
        Assert.Equal("Vyber ponor (celkem 3):", oMain.lblSelectDive.Text)
        ' After loading, the last dive is selected and its start, end and locality are shown;
        ' choosing another entry refills them.
        Assert.Equal(2, oMain.lstDives.SelectedIndex)
        Assert.Equal(CStr(#8/10/2024 11:15:00 AM#), oMain.txtDiveStart.Text)
        Assert.Equal(CStr(#8/10/2024 11:53:00 AM#), oMain.txtDiveEnd.Text)
        Assert.Equal("Lom Jesenný", oMain.txtLokalita.Text)

        oMain.lstDives.SelectedIndex = 0
        Assert.Equal(CStr(#5/18/2024 9:30:00 AM#), oMain.txtDiveStart.Text)
        Assert.Equal("Lom Borek", oMain.txtLokalita.Text)

        oMain.cboUsers.SelectedIndex = 1
        ' The second diver has one dive, shown at once.
        oMain.btnLoad.PerformClick()
        Assert.Equal({"Ponor 3"}, Items(oMain.lstDives))
        Assert.Equal("Lom Hády", oMain.txtLokalita.Text)
        oMain.Close()
    End Sub

    <Fact>
    Public Sub ChoosingAnotherDatabaseListsItsDiversAndAWrongFileOrPasswordEndsInTheProgramsMessage()
        Dim oMain As FMain = Open()
        ' No settings means no database is open and no divers are listed.
        Assert.Equal(0, oMain.cboUsers.Items.Count)
        oMain.TabControl1.SelectedIndex = 1
        File.WriteAllText(m_sFolder & "notes.mdb", "not a logbook")

        ' Answers go in the order the windows open: D9 loads; notes.mdb fails and the Nothing lets
        ' its error box just close; then, with a wrong password, D9 is chosen again and fails.
        Dim oModals As New Modals(Modals.Choose(m_sFolder & "D9.mdb"),
                                  Modals.Choose(m_sFolder & "notes.mdb"), Nothing,
                                  Modals.Choose(m_sFolder & "D9.mdb"), Nothing)
        oModals.Run(Sub()
                        oMain.btnDBPathBrw.PerformClick()
                        Assert.Equal({"Jan Novák", "Petra Svobodová"}, Items(oMain.cboUsers))
                        oMain.btnDBPathBrw.PerformClick()
                        oMain.txtDBpwd.Text = "heslo"
                        oMain.btnDBPathBrw.PerformClick()
                    End Sub)

        Assert.Equal(5, oModals.Seen.Count)
        Assert.Equal("Chyba!: Unrecognized database format '" & m_sFolder & "notes.mdb'.", oModals.Seen(2))
        Assert.Equal("Chyba!: Not a valid password.", oModals.Seen(4))
        ' The failed choices leave the first database's divers listed.
        Assert.Equal(2, oMain.cboUsers.Items.Count)
        oMain.Close()
    End Sub

    <Fact>
    Public Sub SettingsAreSavedOnClosingAndRestoredAtTheNextStartWhichCanLoadTheDives()
        Dim oMain As FMain = Open()
        Directory.CreateDirectory(m_sFolder & "Reports")
        File.WriteAllText(m_sFolder & "Reports/a.rdlc", "")
        File.WriteAllText(m_sFolder & "Reports/b.rdlc", "")
        oMain.txtDBPath.Text = m_sFolder & "D9.mdb"
        oMain.txtReportPath.Text = m_sFolder & "Reports/"
        oMain.txtHTMLTemplates.Text = m_sFolder
        oMain.txtDiveNumAdd.Value = 100
        oMain.txtTotalDiveTimeAdd.Value = 3600
        oMain.chkLoadDivesAutomat.Checked = True
        oMain.chkOpenHTMLinIE.Checked = True
        oMain.chkMultipleReport.Checked = True
        oMain.Close()
        ' These are written after closing, so they override what closing saved: the second diver
        ' and the second report.
        StoreSetting("SelDiver_Index", 1)
        StoreSetting("SelReport_Index", 1)

        oMain = Open()
        Assert.Equal(m_sFolder & "D9.mdb", oMain.txtDBPath.Text)
        Assert.Equal(m_sFolder & "Reports/", oMain.txtReportPath.Text)
        Assert.Equal(m_sFolder, oMain.txtHTMLTemplates.Text)
        Assert.Equal(100D, oMain.txtDiveNumAdd.Value)
        Assert.Equal(3600D, oMain.txtTotalDiveTimeAdd.Value)
        Assert.True(oMain.chkLoadDivesAutomat.Checked AndAlso oMain.chkOpenHTMLinIE.Checked AndAlso oMain.chkMultipleReport.Checked)
        Assert.Equal("Petra Svobodová", oMain.cboUsers.Text)
        Assert.Equal("b.rdlc", oMain.cboReport.Text)
        ' Automatic loading lists the second diver's one dive at start.
        Assert.Equal({"Ponor 3"}, Items(oMain.lstDives))
        oMain.Close()
    End Sub

    <Fact>
    Public Sub GetDiveProfileReturnsTheTrackPointsInOrderWithTheMissingTimesFilled()
        Dim dtProfile As BRAVANIADataSet.TrackPointsDataTable = Nothing
        Dim sError As String = ""

        ' Log 4 at a 20 s interval gives 136 points, from 0 to 2700 s after DateTime.MinValue,
        ' evenly spaced.
        Assert.Equal(CUtils.L_RET_OK, CUtils.GetDiveProfile(m_sFolder & "D9.mdb", PASSWORD, 4, 20, dtProfile, sError))
        Dim aoRows = dtProfile.Cast(Of BRAVANIADataSet.TrackPointsRow)()
        Assert.Equal(Enumerable.Range(0, 136).Select(Function(i) DateTime.MinValue.AddSeconds(20 * i)), aoRows.Select(Function(r) r.PointTime))
        Assert.Equal(12.6, aoRows.Max(Function(r) r.Altitude))

        Assert.Equal(CUtils.L_RET_OK, CUtils.GetDiveProfile(m_sFolder & "D9.mdb", PASSWORD, 3, 20, dtProfile, sError))
        aoRows = dtProfile.Cast(Of BRAVANIADataSet.TrackPointsRow)()
        ' Log 3's 127 points start from the OLE Automation zero date instead, and all of them
        ' carry log id 3.
        Assert.Equal(Enumerable.Range(0, 127).Select(Function(i) #12/30/1899#.AddSeconds(20 * i)), aoRows.Select(Function(r) r.PointTime))
        Assert.True(aoRows.All(Function(r) r.LogID = 3))

        ' A missing file gives L_RET_ERR and the exception's message in sError.
        Assert.Equal(CUtils.L_RET_ERR, CUtils.GetDiveProfile(m_sFolder & "none.mdb", PASSWORD, 3, 20, dtProfile, sError))
        Assert.Equal("Could not find file '" & m_sFolder & "none.mdb'.", sError)
    End Sub
End Class
