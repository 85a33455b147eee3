<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' With parallel runs disabled for the assembly, these tests share the registry and windows one at
''' a time.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainOpensTheWindowWithItsTwoTabsAndReturnsWhenItCloses()
        ClearRegistry()
        Dim asTabs As New List(Of String)
        Dim bImages As Boolean
        ' The callback receives the main window while it is shown and records its tab titles and
        ' whether both buttons have images.
        Dim oModals As New Modals(Sub(voForm)
                                      Dim oMain As FMain = CType(voForm, FMain)
                                      asTabs.AddRange(oMain.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
                                      bImages = oMain.btnPrint.Image IsNot Nothing AndAlso oMain.btnExport2HTML.Image IsNot Nothing
                                  End Sub)

        ' Run returns only after Main has returned, which happens once its window closes.
        oModals.Run(AddressOf FMain.Main)

        Assert.Equal({"SolsaVex"}, oModals.Seen)
        Assert.Equal({"Hlavní", "Nastavení"}, asTabs)
        Assert.True(bImages)
    End Sub
End Class
