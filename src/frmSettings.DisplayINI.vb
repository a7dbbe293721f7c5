' Loads a game server's three INI configuration files into the settings form's controls and
' converts the stored four-digit time values into the HH:mm text the time pickers display. It also
' saves the form's application-level options to My.Settings and can make sure an INI section
' exists before values are written into it. DisplayINISettings reads each file through
' settings.ReadINI, which yields a dictionary keyed by bracketed section header, each holding a
' NameValueCollection of keys. GetValidTimeSetting is used on that reading path.
' SetValidTimeSetting and INISetHeaderKey are not called here; they produce the four-digit time
' form and an empty section respectively. Every INI path is built from the text in
' txtServerInstallFolder, so that box must hold the install folder before the read starts.
Imports System.Data.SQLite
Imports System.IO

Partial Public Class frmSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the form from ServerSettings.ini, Game.ini and Engine.ini in that order. A missing
    ''' folder stops everything with a message box, while a missing single file is only logged and
    ''' the next file is still tried. Because the three files share one Try block, any exception
    ''' stops every assignment after it, including those from the later files. A missing section
    ''' header or a value a NumericUpDown or ComboBox rejects both end the read this way, so the
    ''' controls can be left partly refreshed.
    ''' </summary>
    Private Sub DisplayINISettings()

        ' Check if the ini folder exists
        If Not Directory.Exists(txtServerInstallFolder.Text & "\ConanSandbox\Saved\Config\WindowsServer\") Then
            ' The message box is modal, and the method then returns without touching any control,
            ' so the form keeps whatever values it already showed.
            MsgBox("Unable to locate config INI folder or files, please make sure the Server Install Folder is correct and try again.", MsgBoxStyle.Exclamation, "Error Reading INI Files")
            Exit Sub
        End If

        Try
            ' Read INI files, update controls with values
            Dim SettingsINI As Dictionary(Of String, System.Collections.Specialized.NameValueCollection)
            ' One dictionary variable is reused for all three files; each ReadINI call replaces
            ' the previous file's contents rather than merging them.
            Dim FilePath As String
            Dim SectionHeader As String


            FilePath = txtServerInstallFolder.Text & "\ConanSandbox\Saved\Config\WindowsServer\ServerSettings.ini"
            If File.Exists(FilePath) Then

                'ServerSettings.ini
                SettingsINI = settings.ReadINI(FilePath)

                ' Section keys include the square brackets, matching how the ReadINI dictionary is
                ' indexed throughout this method. Indexing the Dictionary with a header the file
                ' lacks throws KeyNotFoundException, which lands in the Catch below and also skips
                ' Game.ini and Engine.ini.
                SectionHeader = "[ServerSettings]"
                ' Each value handed to a control property must convert to that property's type. If
                ' it doesn't, the resulting exception ends the whole read at that line.
                txtAdminPassword.Text = GetINIValue(SettingsINI(SectionHeader), "AdminPassword", "myD3f4ultPW!")
                chkDropOnDeathEquipment.Checked = GetINIValue(SettingsINI(SectionHeader), "DropEquipmentOnDeath", False)
                chkDropOnDeathToolbar.Checked = GetINIValue(SettingsINI(SectionHeader), "DropShortcutbarOnDeath", False)
                chkDropOnDeathBackpack.Checked = GetINIValue(SettingsINI(SectionHeader), "DropBackpackOnDeath", False)
                chkCanDamageStructures.Checked = GetINIValue(SettingsINI(SectionHeader), "CanDamagePlayerOwnedStructures", False)
                ' SelectedIndex is a list position, so the numeric mode stored in the file is used
                ' directly as the item index. For example, NPCMindReadingMode 0 selects the first
                ' entry. The combo box items must stay in the same order as the numbers in the
                ' file, and an index outside the list throws ArgumentOutOfRangeException.
                cmbNPCMindReading.SelectedIndex = GetINIValue(SettingsINI(SectionHeader), "NPCMindReadingMode", 0)
                cmbNudityLevel.SelectedIndex = GetINIValue(SettingsINI(SectionHeader), "MaxNudity", 1)
                cmbServerCommunity.SelectedIndex = GetINIValue(SettingsINI(SectionHeader), "ServerCommunity", 2)
                txtConfigVersion.Text = GetINIValue(SettingsINI(SectionHeader), "ConfigVersion", "")
                txtBlueprintConfigVersion.Text = GetINIValue(SettingsINI(SectionHeader), "BlueprintConfigVersion", "")
                ' NumericUpDown.Value throws ArgumentOutOfRangeException for anything outside the
                ' control's Minimum and Maximum, so each control's range must cover every value
                ' the file may hold.
                nudPlayerKnockback.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerKnockbackMultiplier", "1.000000")
                nudNPCKnockback.Value = GetINIValue(SettingsINI(SectionHeader), "NPCKnockbackMultiplier", "1.000000")
                nudStructureDamage.Value = GetINIValue(SettingsINI(SectionHeader), "StructureDamageMultiplier", "1.000000")
                nudStructureDamageTaken.Value = GetINIValue(SettingsINI(SectionHeader), "StructureDamageTakenMultiplier", "1.000000")
                nudStructureHealth.Value = GetINIValue(SettingsINI(SectionHeader), "StructureHealthMultiplier", "1.000000")
                nudNPCRespawn.Value = GetINIValue(SettingsINI(SectionHeader), "NPCRespawnMultiplier", "1.000000")
                nudNPCHealth.Value = GetINIValue(SettingsINI(SectionHeader), "NPCHealthMultiplier", "1.000000")
                nudCraftingCost.Value = GetINIValue(SettingsINI(SectionHeader), "CraftingCostMultiplier", "1.000000")
                nudPlayerDamage.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerDamageMultiplier", "1.000000")
                nudPlayerDamageTaken.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerDamageTakenMultiplier", "1.000000")
                nudMinionDamage.Value = GetINIValue(SettingsINI(SectionHeader), "MinionDamageMultiplier", "1.000000")
                nudMinionDamageTaken.Value = GetINIValue(SettingsINI(SectionHeader), "MinionDamageTakenMultiplier", "1.000000")
                nudNPCDamage.Value = GetINIValue(SettingsINI(SectionHeader), "NPCDamageMultiplier", "1.000000")
                nudNPCDamageTaken.Value = GetINIValue(SettingsINI(SectionHeader), "NPCDamageTakenMultiplier", "1.000000")
                nudPlayerEncumbrance.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerEncumbranceMultiplier", "1.000000")
                nudPlayerEncumbrancePenalty.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerEncumbrancePenaltyMultiplier", "1.000000")
                nudPlayerMovementSpeed.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerMovementSpeedScale", "1.000000")
                nudPlayerSprintStaminaCost.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerStaminaCostSprintMultiplier", "1.000000")
                nudPlayerSprintSpeed.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerSprintSpeedScale", "1.000000")
                nudPlayerStaminaCost.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerStaminaCostMultiplier", "1.000000")
                nudPlayerHealthRegen.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerHealthRegenSpeedScale", "1.000000")
                nudPlayerStaminaRegen.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerStaminaRegenSpeedScale", "1.000000")
                nudPlayerXPRate.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerXPRateMultiplier", "1.000000")
                nudPlayerXPKill.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerXPKillMultiplier", "1.000000")
                nudPlayerXPHarvest.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerXPHarvestMultiplier", "1.000000")
                nudPlayerXPCraft.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerXPCraftMultiplier", "1.000000")
                nudPlayerXPTime.Value = GetINIValue(SettingsINI(SectionHeader), "PlayerXPTimeMultiplier", "1.000000")
                chkDOTDSpawnWithDogs.Checked = GetINIValue(SettingsINI(SectionHeader), "DogsOfTheDesertSpawnWithDogs", False)
                chkCrossDesertOnce.Checked = GetINIValue(SettingsINI(SectionHeader), "CrossDesertOnce", True)
                nudWeaponEffectBounds.Value = GetINIValue(SettingsINI(SectionHeader), "WeaponEffectBoundsShorteningFraction", "0.200000")
                chkEnforceRotationRateRoaming.Checked = GetINIValue(SettingsINI(SectionHeader), "EnforceRotationRateWhenRoaming_2", True)
                chkEnforceRotationRateInCombat.Checked = GetINIValue(SettingsINI(SectionHeader), "EnforceRotationRateInCombat_2", True)
                chkClipVelocityNavmesh.Checked = GetINIValue(SettingsINI(SectionHeader), "ClipVelocityOnNavmeshBoundary", True)
                nudNPCUnarmedStepBack.Value = GetINIValue(SettingsINI(SectionHeader), "UnarmedNPCStepBackDistance", "400.000000")
                cmbPathFollowingAvoidanceMode.SelectedIndex = GetINIValue(SettingsINI(SectionHeader), "PathFollowingAvoidanceMode", 1)
                chkRotateTargetSendsAngularVelocity.Checked = GetINIValue(SettingsINI(SectionHeader), "RotateToTargetSendsAngularVelocity", False)
                nudTargetPredictionMax.Value = GetINIValue(SettingsINI(SectionHeader), "TargetPredictionMaxSeconds", "1.000000")
                nudTargetPredictionAllow.Value = GetINIValue(SettingsINI(SectionHeader), "TargetPredictionAllowSecondsForAttack", "0.400000")
                nudMaxAggroRange.Value = GetINIValue(SettingsINI(SectionHeader), "MaxAggroRange", "9000.000000")
                cmbServerRegion.SelectedIndex = GetINIValue(SettingsINI(SectionHeader), "serverRegion", 1)
                chkPvPBlitzMode.Checked = GetINIValue(SettingsINI(SectionHeader), "PVPBlitzServer", False)
                nudLandClaimRadius.Value = GetINIValue(SettingsINI(SectionHeader), "LandClaimRadiusMultiplier", "1.000000")
                nudItemConversion.Value = GetINIValue(SettingsINI(SectionHeader), "ItemConvertionMultiplier", "1.000000")
                chkPathFollowingSendsAngularVelocity.Checked = GetINIValue(SettingsINI(SectionHeader), "PathFollowingSendsAngularVelocity", False)
                nudUnconciousTime.Value = GetINIValue(SettingsINI(SectionHeader), "UnconsciousTimeSeconds", "600.000000")
                nudConciousDamage.Value = GetINIValue(SettingsINI(SectionHeader), "ConciousnessDamageMultiplier", "1.000000")
                chkValidatePhysNavWalkwithRaycast.Checked = GetINIValue(SettingsINI(SectionHeader), "ValidatePhysNavWalkWithRaycast", True)
                ' -1.000000 is passed as this key's value, so the control's Minimum must be at
                ' least -1 or the read stops here.
                nudLocalNavmeshVisualFrequency.Value = GetINIValue(SettingsINI(SectionHeader), "LocalNavMeshVisualizationFrequency", "-1.000000")
                chkLQAVPEnabled.Checked = GetINIValue(SettingsINI(SectionHeader), "UseLocalQuadraticAngularVelocityPrediction", False)
                nudLQAVPUseTime.Value = GetINIValue(SettingsINI(SectionHeader), "LQAVPUseTime", "0.150000")
                nudLQAVPFadeTime.Value = GetINIValue(SettingsINI(SectionHeader), "LQAVPFadeTime", "0.100000")
                cmbLQAVPMethod.SelectedIndex = GetINIValue(SettingsINI(SectionHeader), "LQAVPMethod", 2)
                nudLQAVPnetworkSimSmoothRotationTime.Value = GetINIValue(SettingsINI(SectionHeader), "NetworkSimulatedSmoothRotationTimeWithLQAVP", "0.100000")
                ' ServerListings
                cmbServerVoiceChat.SelectedIndex = GetINIValue(SettingsINI(SectionHeader), "serverVoiceChat", 1)
                chkAvatarsDisabled.Checked = GetINIValue(SettingsINI(SectionHeader), "AvatarsDisabled", False)
                nudAvatarLifetime.Value = GetINIValue(SettingsINI(SectionHeader), "AvatarLifetime", "60.000000")
                nudAvatarSummonTime.Value = GetINIValue(SettingsINI(SectionHeader), "AvatarSummonTime", "20.000000")
                chkBattleEyeEnabled.Checked = GetINIValue(SettingsINI(SectionHeader), "IsBattlEyeEnabled", False)
                ' Region filters
                chkRBAfrica.Checked = GetINIValue(SettingsINI(SectionHeader), "RegionAllowAfrica", True)
                chkRBAsia.Checked = GetINIValue(SettingsINI(SectionHeader), "RegionAllowAsia", True)
                chkRBCentralEurope.Checked = GetINIValue(SettingsINI(SectionHeader), "RegionAllowCentralEurope", True)
                chkRBEasternEurope.Checked = GetINIValue(SettingsINI(SectionHeader), "RegionAllowEasternEurope", True)
                chkRBWesterEurope.Checked = GetINIValue(SettingsINI(SectionHeader), "RegionAllowWesternEurope", True)
                chkRBNorthAmerica.Checked = GetINIValue(SettingsINI(SectionHeader), "RegionAllowNorthAmerica", True)
                chkRBOceania.Checked = GetINIValue(SettingsINI(SectionHeader), "RegionAllowOceania", True)
                chkRBSouthAmerica.Checked = GetINIValue(SettingsINI(SectionHeader), "RegionAllowSouthAmerica", True)
                txtRBList.Text = GetINIValue(SettingsINI(SectionHeader), "RegionBlockList", "")

                chkCanBeDamaged.Checked = GetINIValue(SettingsINI(SectionHeader), "bCanBeDamaged", True)
                txtMultihome.Text = GetINIValue(SettingsINI(SectionHeader), "MultiHome", "")
                ' Weekdays
                chkRestrictPVPEnabled.Checked = GetINIValue(SettingsINI(SectionHeader), "RestrictPVPTime", False)
                ' These keys are read straight from the NameValueCollection rather than through
                ' GetINIValue. A missing key gives Nothing, which compares equal to "" in Visual
                ' Basic, so GetValidTimeSetting turns it into "00:00".
                dtpPVPWeekdayStart.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("PVPTimeWeekdayStart"))
                dtpPVPWeekdayEnd.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("PVPTimeWeekdayEnd"))
                ' Weekends
                dtpPVPWeekendStart.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("PVPTimeWeekendStart"))
                dtpPVPWeekendEnd.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("PVPTimeWeekendEnd"))

                ' Restrict Building Damage times
                chkRestrictPVPBuildingEnabled.Checked = GetINIValue(SettingsINI(SectionHeader), "RestrictPVPBuildingDamageTime", False)
                ' Weekdays
                dtpBuildingWeekdayStart.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("PVPBuildingDamageTimeWeekdayStart"))
                dtpBuildingWeekdayEnd.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("PVPBuildingDamageTimeWeekdayEnd"))
                ' Weekends
                dtpBuildingWeekendStart.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("PVPBuildingDamageTimeWeekendStart"))
                dtpBuildingWeekendEnd.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("PVPBuildingDamageTimeWeekendEnd"))

                ' Restrict Avatar Summoning times
                chkRestrictAvatarSummoningEnabled.Checked = GetINIValue(SettingsINI(SectionHeader), "RestrictAvatarSummoningTime", False)
                ' Weekdays
                dtpAvatarWeekdayStart.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("AvatarSummoningTimeWeekdayStart"))
                dtpAvatarWeekdayEnd.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("AvatarSummoningTimeWeekdayEnd"))
                ' Weekends
                dtpAvatarWeekendStart.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("AvatarSummoningTimeWeekendStart"))
                dtpAvatarWeekendEnd.Text = GetValidTimeSetting(SettingsINI(SectionHeader)("AvatarSummoningTimeWeekendEnd"))

                ' Multiplayer
                txtMOTD.Text = GetINIValue(SettingsINI(SectionHeader), "ServerMessageOfTheDay", "").Replace("<br>", vbCrLf)
                chkPVPEnabled.Checked = GetINIValue(SettingsINI(SectionHeader), "PVPEnabled", True)

                ' Misc settings with no tab
                chkShutdownOnLoadError.Checked = GetINIValue(SettingsINI(SectionHeader), "IsLoadErrorsFatal", False)
                ' The values passed in this block are plain integers rather than the six-decimal
                ' strings used for the multipliers above.
                nudMaxClanSize.Value = GetINIValue(SettingsINI(SectionHeader), "ClanMaxSize", 30)
                nudItemSpoilRate.Value = GetINIValue(SettingsINI(SectionHeader), "ItemSpoilRateScale", 1)
                nudHarvestAmountMultiplier.Value = GetINIValue(SettingsINI(SectionHeader), "HarvestAmountMultiplier", 1)
                nudResourceRespawnMultiplier.Value = GetINIValue(SettingsINI(SectionHeader), "ResourceRespawnSpeedMultiplier", 1)
                nudDayCycleSpeed.Value = GetINIValue(SettingsINI(SectionHeader), "DayCycleSpeedScale", 1)
                nudDayTimeSpeed.Value = GetINIValue(SettingsINI(SectionHeader), "DayTimeSpeedScale", 1)
                nudNightTimeSpeed.Value = GetINIValue(SettingsINI(SectionHeader), "NightTimeSpeedScale", 1)
                nudDuskDawnTimeSpeed.Value = GetINIValue(SettingsINI(SectionHeader), "DawnDuskSpeedScale", 1)
                chkUseCatchUp.Checked = GetINIValue(SettingsINI(SectionHeader), "UseClientCatchUpTime", False)
                nudCatchUpTime.Value = GetINIValue(SettingsINI(SectionHeader), "ClientCatchUpTime", 1)
                chkDisableBuildingAbandonment.Checked = GetINIValue(SettingsINI(SectionHeader), "DisableBuildingAbandonment", True)
                nudBuildingDecayTimeMultiplier.Value = GetINIValue(SettingsINI(SectionHeader), "BuildingDecayRateModifier", 1)
                nudLocalChatRadius.Value = GetINIValue(SettingsINI(SectionHeader), "ChatLocalRadius", 5000)
                nudMaxMessageLength.Value = GetINIValue(SettingsINI(SectionHeader), "ChatMaxMessageLength", 512)
                chkChatHasGlobal.Checked = GetINIValue(SettingsINI(SectionHeader), "ChatHasGlobal", True)
                nudDurabilityMultiplier.Value = GetINIValue(SettingsINI(SectionHeader), "DurabilityMultiplier", "1.000000")
                nudShieldDurabilityMultiplier.Value = GetINIValue(SettingsINI(SectionHeader), "ShieldDurabilityMultiplier", "1.000000")

            Else
                ' A missing file is logged rather than shown to the user, and the method goes on
                ' to the next file.
                CATLog("Unable to locate file: " & FilePath, True)
            End If

            ' Every file path uses the same folder text, so Game.ini and Engine.ini must sit
            ' beside ServerSettings.ini.
            FilePath = txtServerInstallFolder.Text & "\ConanSandbox\Saved\Config\WindowsServer\Game.ini"
            If File.Exists(FilePath) Then
                ' Game.ini
                SettingsINI = settings.ReadINI(FilePath)
                ' An absent key (Nothing) and an empty value both equal "" in Visual Basic, so
                ' either case falls back to "25". The chosen string is then converted implicitly
                ' to the control's Decimal Value.
                nudMaxPlayers.Value = If(SettingsINI("[/Script/Engine.GameSession]")("MaxPlayers") = "", "25", SettingsINI("[/Script/Engine.GameSession]")("MaxPlayers"))
            Else
                CATLog("Unable to locate file: " & FilePath, True)
            End If

            FilePath = txtServerInstallFolder.Text & "\ConanSandbox\Saved\Config\WindowsServer\Engine.ini"
            If File.Exists(FilePath) Then
                ' Engine.ini
                SettingsINI = settings.ReadINI(FilePath)
                ' ServerName is copied without a fallback, so a missing key leaves the box empty
                ' instead of filling in a default.
                txtServerName.Text = SettingsINI("[OnlineSubsystemSteam]")("ServerName")

                ' Both ports use the same empty-or-missing test as MaxPlayers, falling back to
                ' "7777" and "27016" respectively.
                txtGameServerPort.Text = If(SettingsINI("[OnlineSubsystemSteam]")("GameServerPort") = "", "7777", SettingsINI("[OnlineSubsystemSteam]")("GameServerPort"))
                txtSteamServerQueryPort.Text = If(SettingsINI("[OnlineSubsystemSteam]")("GameServerQueryPort") = "", "27016", SettingsINI("[OnlineSubsystemSteam]")("GameServerQueryPort"))
                ' Like ServerName, the password has no fallback value.
                txtServerPassword.Text = SettingsINI("[OnlineSubsystemSteam]")("ServerPassword")
                ' This section header differs from the one used for the server name, so Engine.ini
                ' must contain both sections or KeyNotFoundException aborts the read.
                nudMaxTickRate.Value = If(SettingsINI("[/Script/OnlineSubsystemUtils.IpNetDriver]")("NetServerMaxTickRate") = "", "25", SettingsINI("[/Script/OnlineSubsystemUtils.IpNetDriver]")("NetServerMaxTickRate"))
            Else
                CATLog("Unable to locate file: " & FilePath, True)
            End If

        Catch ex As Exception
            ' The generic message goes to CATLog and the exception details to LogException.
            ' Nothing is rethrown, so the caller cannot tell a partial read from a full one.
            CATLog("Error Reading Config Files.", True)
            LogException(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Turns a stored time such as "1830" into "18:30" for a time picker's Text. An empty, missing
    ''' or "0" value becomes "00:00". Any other string of two or more characters gets a colon
    ''' inserted after its second character, and a single character is returned unchanged.
    ''' </summary>
    Private Function GetValidTimeSetting(timeString As String) As String

        Dim result As String = timeString
        ' Or evaluates both comparisons even when the first is true; with Nothing both are still
        ' harmless, because Visual Basic string equality treats Nothing as "".
        If timeString = "" Or timeString = "0" Then
            result = "00:00"
        Else
            ' Insert(2, ...) on a one-character string would throw ArgumentOutOfRangeException,
            ' which this length test avoids.
            If timeString.Length >= 2 Then
                result = timeString.Insert(2, ":")
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' Does the reverse of GetValidTimeSetting: "18:30" becomes "1830", while "00:00" or any text
    ''' not exactly five characters long becomes "0". For example, "0" becomes "00:00" on reading
    ''' and "0" again here, and "1830" becomes "18:30" and then "1830".
    ''' </summary>
    Private Function SetValidTimeSetting(timeString As String) As String

        Dim result As String = timeString

        If timeString = "00:00" Or timeString.Length <> 5 Then
            result = "0"
        End If
        ' When the result was set to "0" above, this Replace leaves it unchanged.
        result = result.Replace(":", "")

        Return result
    End Function

    ''' <summary>
    ''' Copies the installation paths, tool options, launch switches, list refresh settings and
    ''' date/time formats from the form into My.Settings and persists them. None of the INI files
    ''' are written here.
    ''' </summary>
    Private Sub SaveSettings()

        Try
            '
            ' Installation
            '
            My.Settings.SteamCMDPath = txtSteamCMDFolder.Text
            ' This is the same folder text DisplayINISettings builds its INI paths from.
            My.Settings.ServerInstallPath = txtServerInstallFolder.Text
            My.Settings.ServerEXEFile = txtServerExeFile.Text
            My.Settings.UpgradeValidateFiles = chkUpgradeValidateFiles.Checked
            '
            ' CAT Settings
            '
            My.Settings.CS_Min2Tray = chkMin2Tray.Checked
            My.Settings.CS_StartWithWindows = chkStartWithWindows.Checked

            My.Settings.CS_UpdateCheckEnabled = chkUpdateCheckEnabled.Checked
            ' NumericUpDown.Value is a Decimal and is converted to the setting's declared type on
            ' assignment.
            My.Settings.CS_UpdateCheckMinutes = nudUpdateCheckMinutes.Value
            My.Settings.CS_UpdateCheckImmediate = chkUpdateCheckImmediate.Checked

            My.Settings.HealthCheckEnabled = chkHealthCheckEnabled.Checked
            My.Settings.HealthCheckInterval = nudHealthCheckInterval.Value

            '
            ' Server Launch Settings
            '
            My.Settings.ServerParamNoSteamClient = chkServerParamNoSteamClient.Checked
            My.Settings.ServerParamLog = chkServerParamLog.Checked
            My.Settings.ServerParamGame = chkServerParamGame.Checked
            My.Settings.ServerParamServer = chkServerParamServer.Checked
            My.Settings.ServerParamListen = chkServerParamListen.Checked
            '
            ' Player and Chat lists
            '
            My.Settings.CS_PlayerListRefreshEnabled = chkPlayerListAutoRefresh.Checked
            My.Settings.CS_PlayerListRefreshInterval = nudPlayerListRefreshInterval.Value

            My.Settings.CS_PlayerChatRefreshEnabled = chkPlayerChatAutoRefresh.Checked
            My.Settings.CS_PlayerChatRefreshInterval = nudPlayerChatRefreshInterval.Value

            ' The combo box's Text is stored, not its index, so the saved value follows the item's
            ' caption.
            My.Settings.CS_PlayerFilterDefault = cmbPlayerListDefault.Text

            My.Settings.CS_CATUpdateCheckOnStartEnabled = chkCATUpdateOnStartEnabled.Checked
            My.Settings.CS_CATAlphaUpdateCheckOnStartEnabled = chkCATAlphaUpdateOnStartEnabled.Checked
            '
            ' Date and Time format
            '
            My.Settings.CS_DateTimeFormat = txtDateTimeFormat.Text
            My.Settings.CS_DateFormat = txtDateFormat.Text
            My.Settings.CS_TimeFormat = txtTimeFormat.Text

            ' Nothing reaches disk until Save. An exception in any assignment above skips this
            ' call, so none of this call's changes are written, although the My.Settings values
            ' already assigned stay changed in memory.
            My.Settings.Save()
        Catch ex As Exception
            ' Only a log entry is made; the user sees no message, and the caller cannot tell
            ' whether saving succeeded.
            CATLog("Error Saving Local Settings", True)
            LogException(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Adds an empty section to the parsed INI dictionary when the header is absent, so later code
    ''' can index SettingsINI(SettingsKey) without a KeyNotFoundException. Existing sections and
    ''' their keys are left untouched. The dictionary is changed in place, so the caller's object
    ''' gains the section. SettingsKey must include its brackets, for example "[ServerSettings]", to
    ''' match the keys ReadINI produces as used above.
    ''' </summary>
    Private Sub INISetHeaderKey(SettingsINI As Dictionary(Of String, System.Collections.Specialized.NameValueCollection), SettingsKey As String)

        Try
            If Not SettingsINI.ContainsKey(SettingsKey) Then
                Dim nvc As New Specialized.NameValueCollection

                SettingsINI.Add(SettingsKey, nvc)
            End If
        Catch ex As Exception
            ' Failures such as a Nothing dictionary or key are only logged with the header name;
            ' the exception itself is not passed to LogException.
            CATLog("Unable to set INI header key: " & SettingsKey, True)
        End Try

    End Sub
End Class
