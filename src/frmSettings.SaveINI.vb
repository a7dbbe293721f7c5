' Writes the settings form's control values into the game server's three config INI files, and
' handles the form's folder pickers, password masking and path checks. SaveINISettings reads
' ServerSettings.ini, Game.ini and Engine.ini in turn from the install folder's WindowsServer
' config directory. For each one it makes sure the target section header exists, overwrites
' individual keys from the controls, and writes the parsed result back. The LostFocus handlers
' check typed paths on disk and colour invalid fields red. A valid install folder also triggers a
' settings save, a database reconnect and a reload of the INI values into the form.
Imports System.Management
Imports CodeKicker.BBCode
Imports Newtonsoft.Json
Imports System.ComponentModel

Partial Public Class frmSettings
    Inherits Form

    ''' <summary>
    ''' ShowConfirmation only controls the final success box; logging of missing files and errors
    ''' happens either way.
    ''' </summary>
    Private Sub SaveINISettings(Optional ByVal ShowConfirmation As Boolean = True)
        Try
            ' The install folder text is used exactly as typed; a trailing backslash in it just
            ' yields a doubled separator in the path.
            Dim INIPath As String = txtServerInstallFolder.Text & "\ConanSandbox\Saved\Config\WindowsServer\"

            ' A missing config folder stops the whole save before any of the three files is
            ' touched, so nothing is written.
            If Not System.IO.Directory.Exists(INIPath) Then
                MsgBox("Please make sure the Server Install Folder setting is correct and try again.", vbOKOnly + vbExclamation, "Error saving config files")
                Exit Sub
            End If

            Dim filePath As String = INIPath & "ServerSettings.ini"
            Dim iniParsed = ReadINI(filePath)

            ' If ServerSettings.ini is missing, only this block is skipped; Game.ini and
            ' Engine.ini are still processed below.
            If System.IO.File.Exists(filePath) Then

                Dim sectionHeader As String = "[ServerSettings]"
                iniParsed = ReadINI(filePath)
                ' The section is indexed right after this call, so the header entry must be
                ' present in iniParsed before any key assignment below.
                INISetHeaderKey(iniParsed, sectionHeader)

                ' An empty password box leaves any existing AdminPassword in the file as it was,
                ' instead of writing it as blank.
                If Not txtAdminPassword.Text = "" Then
                    iniParsed(sectionHeader)("AdminPassword") = txtAdminPassword.Text
                End If
                ' Checkbox values are assigned as Booleans and combo boxes as their SelectedIndex.
                ' A combo's item order therefore defines the stored number: the first item stores
                ' 0, and with no selection the value is -1.
                iniParsed(sectionHeader)("DropEquipmentOnDeath") = chkDropOnDeathEquipment.Checked
                iniParsed(sectionHeader)("DropShortcutbarOnDeath") = chkDropOnDeathToolbar.Checked
                iniParsed(sectionHeader)("DropBackpackOnDeath") = chkDropOnDeathBackpack.Checked
                iniParsed(sectionHeader)("CanDamagePlayerOwnedStructures") = chkCanDamageStructures.Checked
                iniParsed(sectionHeader)("NPCMindReadingMode") = cmbNPCMindReading.SelectedIndex
                iniParsed(sectionHeader)("MaxNudity") = cmbNudityLevel.SelectedIndex
                iniParsed(sectionHeader)("ServerCommunity") = cmbServerCommunity.SelectedIndex
                ' As with the password, empty version boxes keep whatever version value the file
                ' already had.
                If Not txtConfigVersion.Text = "" Then
                    iniParsed(sectionHeader)("ConfigVersion") = txtConfigVersion.Text
                End If
                If Not txtBlueprintConfigVersion.Text = "" Then
                    iniParsed(sectionHeader)("BlueprintConfigVersion") = txtBlueprintConfigVersion.Text
                End If
                ' NumericUpDown values from here on are taken from .Text, the displayed string, so
                ' the control's DecimalPlaces and thousands-separator display settings decide the
                ' exact text written.
                iniParsed(sectionHeader)("PlayerKnockbackMultiplier") = nudPlayerKnockback.Text
                iniParsed(sectionHeader)("NPCKnockbackMultiplier") = nudNPCKnockback.Text
                iniParsed(sectionHeader)("StructureDamageMultiplier") = nudStructureDamage.Text
                iniParsed(sectionHeader)("StructureDamageTakenMultiplier") = nudStructureDamageTaken.Text
                iniParsed(sectionHeader)("StructureHealthMultiplier") = nudStructureHealth.Text
                iniParsed(sectionHeader)("NPCRespawnMultiplier") = nudNPCRespawn.Text
                iniParsed(sectionHeader)("NPCHealthMultiplier") = nudNPCHealth.Text
                iniParsed(sectionHeader)("CraftingCostMultiplier") = nudCraftingCost.Text
                iniParsed(sectionHeader)("PlayerDamageMultiplier") = nudPlayerDamage.Text
                iniParsed(sectionHeader)("PlayerDamageTakenMultiplier") = nudPlayerDamageTaken.Text
                iniParsed(sectionHeader)("MinionDamageMultiplier") = nudMinionDamage.Text
                iniParsed(sectionHeader)("MinionDamageTakenMultiplier") = nudMinionDamageTaken.Text
                iniParsed(sectionHeader)("NPCDamageMultiplier") = nudNPCDamage.Text
                iniParsed(sectionHeader)("NPCDamageTakenMultiplier") = nudNPCDamageTaken.Text
                iniParsed(sectionHeader)("PlayerEncumbranceMultiplier") = nudPlayerEncumbrance.Text
                iniParsed(sectionHeader)("PlayerEncumbrancePenaltyMultiplier") = nudPlayerEncumbrancePenalty.Text
                iniParsed(sectionHeader)("PlayerMovementSpeedScale") = nudPlayerMovementSpeed.Text
                iniParsed(sectionHeader)("PlayerStaminaCostSprintMultiplier") = nudPlayerSprintStaminaCost.Text
                iniParsed(sectionHeader)("PlayerSprintSpeedScale") = nudPlayerSprintSpeed.Text
                iniParsed(sectionHeader)("PlayerStaminaCostMultiplier") = nudPlayerStaminaCost.Text
                iniParsed(sectionHeader)("PlayerHealthRegenSpeedScale") = nudPlayerHealthRegen.Text
                iniParsed(sectionHeader)("PlayerStaminaRegenSpeedScale") = nudPlayerStaminaRegen.Text
                iniParsed(sectionHeader)("PlayerXPRateMultiplier") = nudPlayerXPRate.Text
                iniParsed(sectionHeader)("PlayerXPKillMultiplier") = nudPlayerXPKill.Text
                iniParsed(sectionHeader)("PlayerXPHarvestMultiplier") = nudPlayerXPHarvest.Text
                iniParsed(sectionHeader)("PlayerXPCraftMultiplier") = nudPlayerXPCraft.Text
                iniParsed(sectionHeader)("PlayerXPTimeMultiplier") = nudPlayerXPTime.Text
                iniParsed(sectionHeader)("DogsOfTheDesertSpawnWithDogs") = chkDOTDSpawnWithDogs.Checked
                iniParsed(sectionHeader)("CrossDesertOnce") = chkCrossDesertOnce.Checked
                iniParsed(sectionHeader)("WeaponEffectBoundsShorteningFraction") = nudWeaponEffectBounds.Text
                iniParsed(sectionHeader)("EnforceRotationRateWhenRoaming_2") = chkEnforceRotationRateRoaming.Checked
                iniParsed(sectionHeader)("EnforceRotationRateInCombat_2") = chkEnforceRotationRateInCombat.Checked
                iniParsed(sectionHeader)("ClipVelocityOnNavmeshBoundary") = chkClipVelocityNavmesh.Checked
                iniParsed(sectionHeader)("UnarmedNPCStepBackDistance") = nudNPCUnarmedStepBack.Text
                iniParsed(sectionHeader)("PathFollowingAvoidanceMode") = cmbPathFollowingAvoidanceMode.SelectedIndex
                iniParsed(sectionHeader)("RotateToTargetSendsAngularVelocity") = chkRotateTargetSendsAngularVelocity.Checked
                iniParsed(sectionHeader)("TargetPredictionMaxSeconds") = nudTargetPredictionMax.Text
                iniParsed(sectionHeader)("TargetPredictionAllowSecondsForAttack") = nudTargetPredictionAllow.Text
                iniParsed(sectionHeader)("MaxAggroRange") = nudMaxAggroRange.Text
                iniParsed(sectionHeader)("serverRegion") = cmbServerRegion.SelectedIndex
                iniParsed(sectionHeader)("PVPBlitzServer") = chkPvPBlitzMode.Checked
                iniParsed(sectionHeader)("LandClaimRadiusMultiplier") = nudLandClaimRadius.Text
                iniParsed(sectionHeader)("ItemConvertionMultiplier") = nudItemConversion.Text
                iniParsed(sectionHeader)("PathFollowingSendsAngularVelocity") = chkPathFollowingSendsAngularVelocity.Checked
                iniParsed(sectionHeader)("UnconsciousTimeSeconds") = nudUnconciousTime.Text
                iniParsed(sectionHeader)("ConciousnessDamageMultiplier") = nudConciousDamage.Text
                iniParsed(sectionHeader)("ValidatePhysNavWalkWithRaycast") = chkValidatePhysNavWalkwithRaycast.Checked
                iniParsed(sectionHeader)("LocalNavMeshVisualizationFrequency") = nudLocalNavmeshVisualFrequency.Text
                iniParsed(sectionHeader)("UseLocalQuadraticAngularVelocityPrediction") = chkLQAVPEnabled.Checked
                iniParsed(sectionHeader)("LQAVPUseTime") = nudLQAVPUseTime.Text
                iniParsed(sectionHeader)("LQAVPFadeTime") = nudLQAVPFadeTime.Text
                iniParsed(sectionHeader)("LQAVPMethod") = cmbLQAVPMethod.SelectedIndex
                iniParsed(sectionHeader)("NetworkSimulatedSmoothRotationTimeWithLQAVP") = nudLQAVPnetworkSimSmoothRotationTime.Text
                iniParsed(sectionHeader)("serverVoiceChat") = cmbServerVoiceChat.SelectedIndex
                iniParsed(sectionHeader)("AvatarsDisabled") = chkAvatarsDisabled.Checked
                iniParsed(sectionHeader)("AvatarLifetime") = nudAvatarLifetime.Text
                iniParsed(sectionHeader)("AvatarSummonTime") = nudAvatarSummonTime.Text
                iniParsed(sectionHeader)("IsBattlEyeEnabled") = chkBattleEyeEnabled.Checked
                iniParsed(sectionHeader)("RegionAllowAfrica") = chkRBAfrica.Checked
                iniParsed(sectionHeader)("RegionAllowAsia") = chkRBAsia.Checked
                iniParsed(sectionHeader)("RegionAllowCentralEurope") = chkRBCentralEurope.Checked
                iniParsed(sectionHeader)("RegionAllowEasternEurope") = chkRBEasternEurope.Checked
                iniParsed(sectionHeader)("RegionAllowWesternEurope") = chkRBWesterEurope.Checked
                iniParsed(sectionHeader)("RegionAllowNorthAmerica") = chkRBNorthAmerica.Checked
                iniParsed(sectionHeader)("RegionAllowOceania") = chkRBOceania.Checked
                iniParsed(sectionHeader)("RegionAllowSouthAmerica") = chkRBSouthAmerica.Checked
                ' The region block list text is written verbatim; no splitting or validation is
                ' done here.
                iniParsed(sectionHeader)("RegionBlockList") = txtRBList.Text
                iniParsed(sectionHeader)("bCanBeDamaged") = chkCanBeDamaged.Checked
                ' An empty MultiHome box removes the key from the section entirely rather than
                ' leaving an empty entry in the file.
                If Not txtMultihome.Text = "" Then
                    iniParsed(sectionHeader)("MultiHome") = txtMultihome.Text
                Else
                    iniParsed(sectionHeader).Remove("MultiHome")
                End If
                iniParsed(sectionHeader)("RestrictPVPTime") = chkRestrictPVPEnabled.Checked
                ' Times are formatted as 24-hour "HH:mm" before SetValidTimeSetting receives them.
                ' For example, a picker showing 2:05 PM passes "14:05", and 9:00 AM passes
                ' "09:00".
                iniParsed(sectionHeader)("PVPTimeWeekdayStart") = SetValidTimeSetting(dtpPVPWeekdayStart.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("PVPTimeWeekdayEnd") = SetValidTimeSetting(dtpPVPWeekdayEnd.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("PVPTimeWeekendStart") = SetValidTimeSetting(dtpPVPWeekendStart.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("PVPTimeWeekendEnd") = SetValidTimeSetting(dtpPVPWeekendEnd.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("RestrictPVPBuildingDamageTime") = chkRestrictPVPBuildingEnabled.Checked
                iniParsed(sectionHeader)("PVPBuildingDamageTimeWeekdayStart") = SetValidTimeSetting(dtpBuildingWeekdayStart.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("PVPBuildingDamageTimeWeekdayEnd") = SetValidTimeSetting(dtpBuildingWeekdayEnd.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("PVPBuildingDamageTimeWeekendStart") = SetValidTimeSetting(dtpBuildingWeekendStart.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("PVPBuildingDamageTimeWeekendEnd") = SetValidTimeSetting(dtpBuildingWeekendEnd.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("RestrictAvatarSummoningTime") = chkRestrictAvatarSummoningEnabled.Checked
                iniParsed(sectionHeader)("AvatarSummoningTimeWeekdayStart") = SetValidTimeSetting(dtpAvatarWeekdayStart.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("AvatarSummoningTimeWeekdayEnd") = SetValidTimeSetting(dtpAvatarWeekdayEnd.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("AvatarSummoningTimeWeekendStart") = SetValidTimeSetting(dtpAvatarWeekendStart.Value.ToString("HH:mm"))
                iniParsed(sectionHeader)("AvatarSummoningTimeWeekendEnd") = SetValidTimeSetting(dtpAvatarWeekendEnd.Value.ToString("HH:mm"))
                ' Joining the textbox lines with "<br>" keeps the message on one INI line; lines
                ' "Welcome" and "No griefing" become "Welcome<br>No griefing".
                iniParsed(sectionHeader)("ServerMessageOfTheDay") = String.Join("<br>", txtMOTD.Lines)
                iniParsed(sectionHeader)("PVPEnabled") = chkPVPEnabled.Checked
                iniParsed(sectionHeader)("IsLoadErrorsFatal") = chkShutdownOnLoadError.Checked
                iniParsed(sectionHeader)("ClanMaxSize") = nudMaxClanSize.Text
                iniParsed(sectionHeader)("ItemSpoilRateScale") = nudItemSpoilRate.Text
                iniParsed(sectionHeader)("HarvestAmountMultiplier") = nudHarvestAmountMultiplier.Text
                iniParsed(sectionHeader)("ResourceRespawnSpeedMultiplier") = nudResourceRespawnMultiplier.Text
                iniParsed(sectionHeader)("DayCycleSpeedScale") = nudDayCycleSpeed.Text
                iniParsed(sectionHeader)("DayTimeSpeedScale") = nudDayTimeSpeed.Text
                iniParsed(sectionHeader)("NightTimeSpeedScale") = nudNightTimeSpeed.Text
                iniParsed(sectionHeader)("DawnDuskSpeedScale") = nudDuskDawnTimeSpeed.Text
                iniParsed(sectionHeader)("UseClientCatchUpTime") = chkUseCatchUp.Checked
                iniParsed(sectionHeader)("ClientCatchUpTime") = nudCatchUpTime.Text
                iniParsed(sectionHeader)("DisableBuildingAbandonment") = chkDisableBuildingAbandonment.Checked
                iniParsed(sectionHeader)("BuildingDecayRateModifier") = nudBuildingDecayTimeMultiplier.Text
                ' These keys use .Value, the Decimal, instead of .Text, so they are not affected
                ' by the control's display formatting.
                iniParsed(sectionHeader)("ChatLocalRadius") = nudLocalChatRadius.Value
                iniParsed(sectionHeader)("ChatMaxMessageLength") = nudMaxMessageLength.Value
                iniParsed(sectionHeader)("ChatHasGlobal") = chkChatHasGlobal.Checked
                iniParsed(sectionHeader)("DurabilityMultiplier") = nudDurabilityMultiplier.Value
                iniParsed(sectionHeader)("ShieldDurabilityMultiplier") = nudShieldDurabilityMultiplier.Value

                ' The whole parsed structure is written back, so keys this method never sets
                ' survive only insofar as ReadINI kept them.
                WriteINI(filePath, iniParsed)
            Else
                ' The True argument is passed through to CATLog alongside the message; the save
                ' then continues with the next file.
                utils.CATLog("Unable to locate file: " & filePath, True)
            End If

            ' filePath and iniParsed are reused for each file, so every file is re-read fresh
            ' before its keys are set.
            filePath = INIPath & "Game.ini"
            'Read the game ini
            If System.IO.File.Exists(filePath) Then
                iniParsed = ReadINI(filePath)
                INISetHeaderKey(iniParsed, "[/Script/Engine.GameSession]")
                ' Only MaxPlayers is changed in Game.ini, under the GameSession section.
                iniParsed("[/Script/Engine.GameSession]")("MaxPlayers") = nudMaxPlayers.Value
                WriteINI(filePath, iniParsed)
            Else
                utils.CATLog("Unable to locate file: " & filePath, True)
            End If

            filePath = INIPath & "Engine.ini"
            'Read the engine ini
            If System.IO.File.Exists(filePath) Then
                iniParsed = ReadINI(filePath)
                ' Engine.ini gets two sections, and each needs its own INISetHeaderKey call before
                ' its keys are indexed.
                INISetHeaderKey(iniParsed, "[OnlineSubsystemSteam]")
                iniParsed("[OnlineSubsystemSteam]")("ServerName") = txtServerName.Text
                iniParsed("[OnlineSubsystemSteam]")("GameServerQueryPort") = txtSteamServerQueryPort.Text
                iniParsed("[OnlineSubsystemSteam]")("GameServerPort") = txtGameServerPort.Text
                iniParsed("[OnlineSubsystemSteam]")("ServerPassword") = txtServerPassword.Text
                ' The tick-rate section is ensured separately because Steam settings and net
                ' driver settings live under different headers.
                INISetHeaderKey(iniParsed, "[/Script/OnlineSubsystemUtils.IpNetDriver]")
                iniParsed("[/Script/OnlineSubsystemUtils.IpNetDriver]")("NetServerMaxTickRate") = nudMaxTickRate.Value
                WriteINI(filePath, iniParsed)
            Else
                utils.CATLog("Unable to locate file: " & filePath, True)
            End If

            ' The success box appears even when one or more files were missing and only logged. It
            ' is skipped if an exception was thrown.
            If ShowConfirmation Then MsgBox("Settings Saved Successfully", vbOKOnly + vbInformation, "Settings Saved")

        Catch ex As Exception
            ' Any exception ends the save where it happened. Files already written by WriteINI
            ' stay written, so a failure can leave the three files partly updated.
            utils.CATLog("Error Saving Config Files", True)
            utils.LogException(ex)
        End Try
    End Sub

    Private Sub nudHealthCheckInterval_ValueChanged(sender As Object, e As EventArgs) Handles nudHealthCheckInterval.ValueChanged
        ' The control holds minutes and the timer wants milliseconds, so a value of 5 gives 5 *
        ' 60000 = 300000.
        frmMain.tmrHealthCheck.Interval = nudHealthCheckInterval.Value * 60000
    End Sub

    Private Sub chkHealthCheckEnabled_CheckedChanged(sender As Object, e As EventArgs) Handles chkHealthCheckEnabled.CheckedChanged
        ' Timer enablement is taken from My.Settings.HealthCheckEnabled, not read from the
        ' checkbox itself.
        If My.Settings.HealthCheckEnabled Then
            frmMain.tmrHealthCheck.Enabled = True
        Else
            frmMain.tmrHealthCheck.Enabled = False
        End If
        ' After the timer is toggled, server.IsRunning is called with two empty strings.
        server.IsRunning("", "")
    End Sub

    Private Sub btnSteamCMDFolder_Click(sender As Object, e As EventArgs) Handles btnSteamCMDFolder.Click
        ' The dialog starts from the current textbox path when one is set, so browsing begins
        ' where the user already pointed.
        fbdSettings.ShowNewFolderButton = False
        If Not txtSteamCMDFolder.Text = "" Then fbdSettings.SelectedPath = txtSteamCMDFolder.Text
        fbdSettings.RootFolder = Environment.SpecialFolder.MyComputer
        fbdSettings.Description = "Select the SteamCMD installation folder"
        If Not txtSteamCMDFolder.Text = "" Then fbdSettings.SelectedPath = txtSteamCMDFolder.Text
        Dim res As DialogResult = fbdSettings.ShowDialog()
        ' Only an OK result replaces the textbox; Cancel or closing the dialog leaves the existing
        ' path unchanged.
        If res = Windows.Forms.DialogResult.OK Then
            txtSteamCMDFolder.Text = fbdSettings.SelectedPath
        End If
    End Sub

    Private Sub btnServerInstallFolder_Click(sender As Object, e As EventArgs) Handles btnServerInstallFolder.Click
        ' Same pattern as the SteamCMD picker, but for the server install folder. Choosing a
        ' folder only changes the text; the config folder check runs later, on LostFocus.
        fbdSettings.ShowNewFolderButton = False
        If Not txtServerInstallFolder.Text = "" Then fbdSettings.SelectedPath = txtServerInstallFolder.Text
        fbdSettings.RootFolder = Environment.SpecialFolder.MyComputer
        fbdSettings.Description = "Select the Conan Exiles installation folder"
        If Not txtServerInstallFolder.Text = "" Then fbdSettings.SelectedPath = txtServerInstallFolder.Text
        Dim res As DialogResult = fbdSettings.ShowDialog()
        If res = Windows.Forms.DialogResult.OK Then

            txtServerInstallFolder.Text = fbdSettings.SelectedPath

        End If
    End Sub

    Private Sub txtServerInstallFolder_LostFocus(sender As Object, e As EventArgs) Handles txtServerInstallFolder.LostFocus
        ' Validity means the config subfolder exists under the install folder, not just the
        ' install folder itself, so a folder without the WindowsServer config tree is rejected.
        If Not System.IO.Directory.Exists(txtServerInstallFolder.Text & "\ConanSandbox\Saved\Config\WindowsServer\") Then
            MsgBox("Unable to locate config INI Folder, please make sure the Server Install Folder is correct and try again.", vbOKOnly + vbExclamation, "Server Install Folder Does Not Exist!")
            ' A red background marks the field invalid until a later LostFocus finds the folder
            ' and restores the normal window colour.
            txtServerInstallFolder.BackColor = Color.Red
        Else
            txtServerInstallFolder.BackColor = SystemColors.Window
            ' Only a valid folder triggers this sequence: save settings, drop and reopen the
            ' database connection, then reload the INI values into the controls.
            SaveSettings()
            db.Disconnect()
            db.Connect()
            DisplayINISettings()
        End If
    End Sub

    Private Sub btnMaskServerPW_Click(sender As Object, e As EventArgs) Handles btnMaskServerPW.Click

        ' A PasswordChar of Chr(0) means WinForms shows the text unmasked. Any other character
        ' means it is masked, so each click flips between the two states.
        If Not Asc(txtServerPassword.PasswordChar) = 0 Then
            txtServerPassword.PasswordChar = Chr(0)
        Else
            txtServerPassword.PasswordChar = "*"
        End If

    End Sub

    Private Sub btnMaskAdminPW_Click(sender As Object, e As EventArgs) Handles btnMaskAdminPW.Click
        ' Same toggle as the server password button, applied to the admin password box.
        If Not Asc(txtAdminPassword.PasswordChar) = 0 Then
            txtAdminPassword.PasswordChar = Chr(0)
        Else
            txtAdminPassword.PasswordChar = "*"
        End If
    End Sub

    Private Sub frmSettings_Closing(sender As Object, e As CancelEventArgs)
    End Sub

    Private Sub chkCLIParamsEnabled_CheckedChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub txtSteamCMDFolder_LostFocus(sender As Object, e As EventArgs) Handles txtSteamCMDFolder.LostFocus
        ' The SteamCMD folder is checked only for existence; nothing inside it is verified.
        If Not System.IO.Directory.Exists(txtSteamCMDFolder.Text) Then
            MsgBox("Folder does not exist, please select the folder you have installed SteamCMD in and try again.", vbOKOnly + vbExclamation, "SteamCMD Folder Does Not Exist!")
            txtSteamCMDFolder.BackColor = Color.Red
        Else
            txtSteamCMDFolder.BackColor = SystemColors.Window
        End If
    End Sub

    Private Sub txtServerExeFile_LostFocus(sender As Object, e As EventArgs) Handles txtServerExeFile.LostFocus
        ' The executable name is treated as relative to the install folder, so both fields must be
        ' right for this check to pass.
        If Not System.IO.File.Exists(txtServerInstallFolder.Text & "\" & txtServerExeFile.Text) Then
            MsgBox("Unable to locate CE Server executable file.", vbOKOnly + vbExclamation, "Unable to Locate CE Server Executable!")
            txtServerExeFile.BackColor = Color.Red
        Else
            txtServerExeFile.BackColor = SystemColors.Window
        End If
    End Sub


End Class
