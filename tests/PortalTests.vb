Imports System.Net.Sockets
Imports System.Reflection

''' <summary>Posting a dive to the diving portal ("Hlášení na SP"), through the portal's stand-in.</summary>
Public Class PortalTests
    Implements IDisposable

    Private ReadOnly m_sFolder As String = MakeDatabase()
    Private ReadOnly m_oMain As FMain
    ''' <summary>
    ''' Set only by StartPortal; Dispose stops the process when it is set.
    ''' </summary>
    Private m_oPortal As Process

    Public Sub New()
        ClearRegistry()
        m_oMain = OpenWithDives(m_sFolder)
    End Sub

    ''' <summary>Starts the stand-in on the port that http_proxy names, and waits until it listens.</summary>
    Private Sub StartPortal()
        Dim iPort As Integer = New Uri(Environment.GetEnvironmentVariable("http_proxy")).Port
        m_oPortal = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Portal.exe") & """ " & iPort & " """ & m_sFolder & "portal.txt""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        m_oPortal.StandardOutput.ReadLine()
    End Sub

    ''' <summary>Right click in the dive list, then the menu item.</summary>
    Private Function ClickMenu(ByVal vsItem As String) As List(Of String)
        Dim oMenu As ContextMenu = m_oMain.lstDives.ContextMenu
        ' Mimics a right click: the private source control is set to the dive list and the popup
        ' is raised, so the menu's popup handling runs before an item is clicked.
        GetType(ContextMenu).GetField("src_control", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(oMenu, m_oMain.lstDives)
        GetType(ContextMenu).GetMethod("OnPopup", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oMenu, {EventArgs.Empty})
        Dim oModals As New Modals()
        oModals.Run(Sub() oMenu.MenuItems.Cast(Of MenuItem)().Single(Function(m) m.Text = vsItem).PerformClick())
        Return oModals.Seen
    End Function

    <Fact>
    Public Sub TheSelectedDiveReachesThePortalAndASecondDiveIsASecondLine()
        StartPortal()

        ' First the dive selected after loading, the last one, then the first; each post adds a
        ' line in that order.
        Assert.Empty(ClickMenu("&Hlášení na SP"))
        m_oMain.lstDives.SelectedIndex = 0
        Assert.Empty(ClickMenu("&Hlášení na SP"))

        Assert.Equal({String.Join(vbTab, "nazev=Lom Jesenný", "dat=10.08.2024", "cas=11:15:00", "mxh=" & CStr(24.8D), "tpx=22", "tpn=6", "pzn=Hluboký ponor ke skalní stěně."),
                      String.Join(vbTab, "nazev=Lom Borek", "dat=18.05.2024", "cas=09:30:00", "mxh=" & CStr(18.4D), "tpx=16", "tpn=7", "pzn=Štiky u potopeného člunu.")},
                     File.ReadAllLines(m_sFolder & "portal.txt"))
    End Sub

    <Fact>
    Public Sub PostsThatFailHoldNoConnectionAndADiveWithNoLocalityIsPostedWithAnEmptyName()
        ' Item 5 loses its locality and item 4 its depth; the list is reloaded so the program sees
        ' the change.
        Execute(m_sFolder, "UPDATE Items SET t_custom3 = NULL WHERE ItemID = 5; UPDATE Items SET d_custom9 = NULL WHERE ItemID = 4")
        Dim oModals As New Modals()
        oModals.Run(Sub() m_oMain.btnLoad.PerformClick())
        StartPortal()

        ' A dive with no depth can't be posted; Mono allows two connections to a server.
        m_oMain.lstDives.SelectedIndex = 1
        ' Two failed posts: if either kept its connection open, the post below would be left
        ' waiting.
        For i As Integer = 1 To 2
            Assert.StartsWith("Chyba!: ", ClickMenu("&Hlášení na SP").Single())
        Next
        m_oMain.lstDives.SelectedIndex = 2
        Assert.Empty(ClickMenu("&Hlášení na SP"))

        ' Only the successful post is recorded, with nazev empty.
        Assert.Equal({String.Join(vbTab, "nazev=", "dat=10.08.2024", "cas=11:15:00", "mxh=" & CStr(24.8D), "tpx=22", "tpn=6", "pzn=Hluboký ponor ke skalní stěně.")},
                     File.ReadAllLines(m_sFolder & "portal.txt"))
    End Sub

    <Fact>
    Public Sub WithThePortalUnreachableTheProgramShowsItsErrorMessageAndGoesOn()
        ' No portal is started, so nothing answers on the proxy's port.
        Dim asSeen As List(Of String) = ClickMenu("&Hlášení na SP")

        Assert.StartsWith("Chyba!: ", asSeen.Single())
        Assert.True(m_oMain.Visible)
    End Sub

    <Fact>
    Public Sub SelectAllSelectsEveryDiveOnlyWithMultipleSelectionOn()
        ClickMenu("&Vyber vše")
        ' Without multiple selection, select all leaves only the current dive selected.
        Assert.Equal({2}, m_oMain.lstDives.SelectedIndices.Cast(Of Integer)())

        m_oMain.chkMultipleReport.Checked = True
        ClickMenu("&Vyber vše")
        Assert.Equal({0, 1, 2}, m_oMain.lstDives.SelectedIndices.Cast(Of Integer)())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If m_oPortal IsNot Nothing Then
            m_oPortal.Kill()
            m_oPortal.WaitForExit()
        End If
        m_oMain.Close()
    End Sub
End Class
