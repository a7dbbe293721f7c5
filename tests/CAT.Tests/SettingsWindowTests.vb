''' <summary>
''' Drives frmSettings against a per-test copy of a server install tree in the temp folder. It
''' checks what opening the form, leaving the install-folder field and saving do to the INI files,
''' the form's fields and My.Settings. Forms are shown and saved inside Answering, which clicks each
''' message box, so a captions list records the boxes in order. The last test calls
''' settings.ReadINI, WriteINI and MergeINIFiles directly on small files.
''' </summary>
Public Class SettingsWindowTests
    Implements IDisposable

    Private ReadOnly Install As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly ConfigFolder As String = Path.Combine(Install, "ConanSandbox", "Saved", "Config", "WindowsServer")
    Private ReadOnly DefaultsFile As String = Path.Combine(Install, "ConanSandbox", "Config", "DefaultServerSettings.ini")

    ''' <summary>
    ''' Each test works on its own copy of the stand-in server's install tree, as a user would.
    ''' </summary>
    Public Sub New()
        Dim tree = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ConanServer")
        For Each source In Directory.GetFiles(tree, "*", SearchOption.AllDirectories)
            ' Substring keeps the leading separator of the relative part, so plain concatenation
            ' rebuilds the path: a source at tree & "/ConanSandbox/Config/x.ini" becomes Install &
            ' "/ConanSandbox/Config/x.ini".
            Dim target = Install & source.Substring(tree.Length)
            Directory.CreateDirectory(Path.GetDirectoryName(target))
            File.Copy(source, target)
        Next
        My.Settings.ServerInstallPath = Install
        My.Settings.HealthCheckEnabled = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes any game database that a test opened under Install before that folder is deleted.
        db.Disconnect()
        Directory.Delete(Install, True)
    End Sub

    Private Function OpenSettings(Optional captions As List(Of String) = Nothing) As frmSettings
        Dim form As New frmSettings
        ' The answer callback does nothing, so only message boxes are handled, and their captions
        ' are recorded when a list is given.
        Answering(Sub(f)
                  End Sub, Sub() form.Show(), captions)
        Return form
    End Function

    ''' <summary>
    ''' Raises LostFocus, as leaving the field does.
    ''' </summary>
    Private Sub LeaveField(field As Control)
        ' Reflection reaches the protected method, so the field's LostFocus handlers run
        ' synchronously on the test thread.
        GetType(Control).GetMethod("OnLostFocus", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(field, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub OpeningMergesTheDefaultsAndShowsTheFilesValues()
        Dim form = OpenSettings()

        ' Opening adds defaults that the file lacks, such as ItemSpoilRateScale, to
        ' ServerSettings.ini, and it leaves each key line in the defaults file commented out with
        ' #.
        Assert.Contains("ItemSpoilRateScale=1.000000", File.ReadAllLines(Path.Combine(ConfigFolder, "ServerSettings.ini")))
        Assert.All(File.ReadAllLines(DefaultsFile).Where(Function(l) l.Contains("=")), Sub(l) Assert.StartsWith("#", l))
        form.tcSettings.SelectedTab = form.tpPVPAvatars
        Assert.Equal("18:00", form.dtpPVPWeekdayStart.Text)
        Assert.Equal(12D, form.nudMaxClanSize.Value)
        Assert.Equal("CN,RU", form.txtRBList.Text)
        Assert.Equal({"Welcome to the test server", "Be kind to each other"}, form.txtMOTD.Lines)
        Assert.Equal(40D, form.nudMaxPlayers.Value)
        Assert.Equal("CAT Test Server", form.txtServerName.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveWritesTheChangedFieldsToTheFilesAndMySettings()
        Dim form = OpenSettings()
        form.nudMaxClanSize.Value = 20
        form.txtMOTD.Text = "Line one" & vbLf & "Line two"
        form.txtRBList.Text = "DE"
        form.nudMaxPlayers.Value = 10
        form.txtServerName.Text = "Renamed"
        form.nudMaxTickRate.Value = 45
        form.txtDateFormat.Text = "dd.MM.yyyy"
        form.nudUpdateCheckMinutes.Value = 90
        Dim captions As New List(Of String)
        ' Saving shows a message box, so the click runs inside Answering, which dismisses the box
        ' and records its caption.
        Answering(Sub(f)
                  End Sub, Sub() form.tsbSaveSettings.PerformClick(), captions)
        form.Close()

        Assert.Equal({"Settings Saved"}, captions)
        Dim serverSettings = File.ReadAllLines(Path.Combine(ConfigFolder, "ServerSettings.ini"))
        Assert.Contains("ClanMaxSize=20", serverSettings)
        ' The newline typed into the MOTD is stored as <br> on a single line, and reopening the
        ' form splits it back into two lines.
        Assert.Contains("ServerMessageOfTheDay=Line one<br>Line two", serverSettings)
        Assert.Contains("RegionBlockList=DE", serverSettings)
        Assert.Contains("PVPTimeWeekdayEnd=2300", serverSettings)
        Assert.Contains("MaxPlayers=10", File.ReadAllLines(Path.Combine(ConfigFolder, "Game.ini")))
        Dim engine = File.ReadAllLines(Path.Combine(ConfigFolder, "Engine.ini"))
        Assert.Contains("ServerName=Renamed", engine)
        Assert.Contains("NetServerMaxTickRate=45", engine)
        ' Reload discards the in-memory values, so these checks see only what the save persisted.
        My.Settings.Reload()
        Assert.Equal("dd.MM.yyyy", My.Settings.CS_DateFormat)
        Assert.Equal(90, My.Settings.CS_UpdateCheckMinutes)

        form = OpenSettings()
        Assert.Equal({20D, 10D, 45D}, {form.nudMaxClanSize.Value, form.nudMaxPlayers.Value, form.nudMaxTickRate.Value})
        Assert.Equal({"Line one", "Line two"}, form.txtMOTD.Lines)
        Assert.Equal({"DE", "Renamed", "dd.MM.yyyy"}, {form.txtRBList.Text, form.txtServerName.Text, form.txtDateFormat.Text})
        form.Close()
    End Sub

    <Fact>
    Public Sub AnInstallFolderWithoutTheConfigFolderWritesNothing()
        ' Without the config folder the INI files cannot be read, and the test checks that nothing
        ' gets written or recreated.
        Directory.Delete(ConfigFolder, True)
        Dim defaults = File.ReadAllText(DefaultsFile)
        Dim captions As New List(Of String)
        Dim form = OpenSettings(captions)
        Answering(Sub(f)
                  End Sub,
                  Sub()
                      LeaveField(form.txtServerInstallFolder)
                      form.tsbSaveSettings.PerformClick()
                  End Sub, captions)

        ' The order is the read error on opening, the missing-folder error on leaving the field,
        ' then the save error followed by another read error.
        Assert.Equal({"Error Reading INI Files", "Server Install Folder Does Not Exist!", "Error saving config files", "Error Reading INI Files"}, captions)
        Assert.Equal(Drawing.Color.Red, form.txtServerInstallFolder.BackColor)
        form.Close()
        Assert.Equal(defaults, File.ReadAllText(DefaultsFile))
        Assert.False(Directory.Exists(ConfigFolder))
    End Sub

    <Fact>
    Public Sub LeavingAValidInstallFolderOpensItsGameDatabaseButCreatesNone()
        Dim gameDB = Path.Combine(Install, "ConanSandbox", "Saved", "game.db")
        Dim form = OpenSettings()
        Dim logged = LogLines().Length
        ' With no game.db present, leaving the field logs an error, and no database file is
        ' created.
        LeaveField(form.txtServerInstallFolder)
        Assert.False(File.Exists(gameDB))
        Assert.Contains(LogLines().Skip(logged), Function(l) l.Contains("ERROR: Unable to open the game database"))

        File.WriteAllBytes(gameDB, {})
        LeaveField(form.txtServerInstallFolder)
        ' db keeps its connection in a private shared field, which is read here by reflection to
        ' check its state.
        Dim connection = CType(GetType(db).GetField("Connection", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), Data.Common.DbConnection)
        Assert.Equal(Data.ConnectionState.Open, connection.State)
        Assert.Equal(Drawing.SystemColors.Window, form.txtServerInstallFolder.BackColor)
        form.Close()
    End Sub

    <Fact>
    Public Sub ASettingsFileThatCantBeReadWholeIsNeitherMergedNorSaved()
        Dim serverSettings = Path.Combine(ConfigFolder, "ServerSettings.ini")
        ' The line without an equals sign makes the file unreadable as a whole.
        File.AppendAllLines(serverSettings, {"[Extra]", "A line without an equals sign", "Kept=1"})
        Dim before = File.ReadAllText(serverSettings)
        Dim captions As New List(Of String)
        Dim form = OpenSettings(captions)
        Answering(Sub(f)
                  End Sub, Sub() form.tsbSaveSettings.PerformClick(), captions)
        form.Close()

        ' No box appears, not even Settings Saved, so the save is skipped without a message and
        ' the file text stays the same.
        Assert.Empty(captions)
        Assert.Equal(before, File.ReadAllText(serverSettings))
    End Sub

    <Fact>
    Public Sub IniFilesKeepCommentsAndValuesAndMergeOnlyNewDefaultsIntoTheirOwnSections()
        Dim iniFile = Path.Combine(Install, "rules.ini")
        ' Covers a leading blank line, # and ; comments, a value containing =, a value starting
        ' with #, an empty value, and a blank line between sections.
        Dim lines = {"", "[Section]", "# a comment", "; another", "Key=b=c", "Color=#FF0000", "Empty=", "", "[Second]", "Other=2"}
        File.WriteAllLines(iniFile, lines)
        Dim ini = settings.ReadINI(iniFile)
        ' Only the first = separates the key from the value.
        Assert.Equal("b=c", ini("[Section]")("Key"))
        ' A comment line is stored with the whole line as both key and value, which keeps it in
        ' place when the file is written back.
        Assert.Equal("# a comment", ini("[Section]")("# a comment"))
        settings.WriteINI(iniFile, ini)
        Assert.Equal(lines, File.ReadAllLines(iniFile))

        Dim defaults = Path.Combine(Install, "defaults.ini")
        File.WriteAllLines(defaults, {"[Section]", "; defaults", "Empty=5", "New=1", "[Added]", "Extra=1"})
        ' Each key line in the defaults file gains a # prefix, and a blank line is put before each
        ' section. Keys the target lacks go into its matching section: New goes to the top of
        ' [Section], the existing Empty= keeps its empty value, and [Added] is placed ahead of
        ' [Second].
        settings.MergeINIFiles(defaults, iniFile)
        Assert.Equal({"", "[Section]", "; defaults", "#Empty=5", "#New=1", "", "[Added]", "#Extra=1"}, File.ReadAllLines(defaults))
        Assert.Equal({"", "[Section]", "New=1", "# a comment", "; another", "Key=b=c", "Color=#FF0000", "Empty=", "", "[Added]", "Extra=1", "", "[Second]", "Other=2"}, File.ReadAllLines(iniFile))

        ' With an unreadable defaults file, the merge leaves both files unchanged.
        File.AppendAllLines(defaults, {"A line without an equals sign"})
        Dim merged = {File.ReadAllText(defaults), File.ReadAllText(iniFile)}
        settings.MergeINIFiles(defaults, iniFile)
        Assert.Equal(merged, {File.ReadAllText(defaults), File.ReadAllText(iniFile)})
    End Sub
End Class
