Imports Microsoft.Win32

''' <summary>
''' What a test starts from: a copy of the sample logbook database, the program's stored settings
''' and the recorded logbook installation, and the main window opened as a user opens it.
''' </summary>
Friend Module Sample
    Public Const PASSWORD As String = "BRAVANIA_DB_PASSWORD"
    Private Const UNINSTALL As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"

    ''' <summary>Makes a new folder holding D9.mdb from stubs/D9.sql; returns the folder, ending in "/".</summary>
    Public Function MakeDatabase() As String
        Dim sFolder As String = Path.Combine(Path.GetTempPath(), "solsavex-" & Guid.NewGuid().ToString("N")) & "/"
        Directory.CreateDirectory(sFolder)
        Execute(sFolder, ".read " & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "D9.sql"))
        Return sFolder
    End Function

    ''' <summary>Runs SQL (or an sqlite3 command) on the folder's D9.mdb.</summary>
    Public Sub Execute(ByVal vsFolder As String, ByVal vsSql As String)
        Using oProcess As Process = Process.Start(New ProcessStartInfo("sqlite3", """" & vsFolder & "D9.mdb"" """ & vsSql & """") With {.UseShellExecute = False})
            oProcess.WaitForExit()
            Assert.Equal(0, oProcess.ExitCode)
        End Using
    End Sub

    ''' <summary>Copies a folder shipped beside the program (Templates, Reports) into the folder; returns the copy, ending in "/".</summary>
    Public Function CopyShipped(ByVal vsFolder As String, ByVal vsName As String) As String
        Dim sCopy As String = vsFolder & vsName & "/"
        Directory.CreateDirectory(sCopy)
        For Each sFile As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, vsName))
            File.Copy(sFile, sCopy & Path.GetFileName(sFile))
        Next
        ' The build makes the Export folder beside the shipped templates.
        If vsName = "Templates" Then Directory.CreateDirectory(sCopy & "Export")
        Return sCopy
    End Function

    ''' <summary>No stored settings and no recorded installation.</summary>
    Public Sub ClearRegistry()
        Registry.CurrentUser.DeleteSubKey("Software\SolsaVex", False)
        Registry.LocalMachine.DeleteSubKey(UNINSTALL & "\SuuntoSample", False)
        If Directory.Exists(ListingFolder) Then Directory.Delete(ListingFolder)
    End Sub

    ''' <summary>Records an installed logbook program in the folder, the way the start command does.</summary>
    Public Sub RecordInstall(ByVal vsFolder As String)
        Using oKey As RegistryKey = Registry.LocalMachine.CreateSubKey(UNINSTALL & "\SuuntoSample")
            oKey.SetValue("InstallLocation", vsFolder)
        End Using
        Directory.CreateDirectory(ListingFolder)
    End Sub

    ''' <summary>
    ''' Mono keeps a key as a folder named in lower case and lists subkeys by their folders' names,
    ''' so a folder in the name's own case lists the key as "Suunto...".
    ''' </summary>
    Private ReadOnly Property ListingFolder As String
        Get
            Return Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH") & "/LocalMachine/" & UNINSTALL.ToLower().Replace("\", "/") & "/SuuntoSample"
        End Get
    End Property

    Public Sub StoreSetting(ByVal vsName As String, ByVal voValue As Object)
        Registry.SetValue("HKEY_CURRENT_USER\Software\SolsaVex", vsName, voValue)
    End Sub

    ''' <summary>Opens the main window (not modally, so that a test can work in it).</summary>
    Public Function Open() As FMain
        Dim oMain As New FMain
        oMain.Show()
        Return oMain
    End Function

    ''' <summary>Records the installed database in the folder, opens the main window and loads the first diver's dives.</summary>
    Public Function OpenWithDives(ByVal vsFolder As String) As FMain
        RecordInstall(vsFolder)
        Dim oMain As FMain = Open()
        oMain.btnLoad.PerformClick()
        Return oMain
    End Function

    Public Function Items(ByVal voCombo As ComboBox) As String()
        Return voCombo.Items.Cast(Of Object)().Select(Function(o) voCombo.GetItemText(o)).ToArray()
    End Function

    Public Function Items(ByVal voList As ListBox) As String()
        Return voList.Items.Cast(Of Object)().Select(Function(o) voList.GetItemText(o)).ToArray()
    End Function
End Module
