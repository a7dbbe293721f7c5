Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbSaveSettings = New System.Windows.Forms.ToolStripButton()
        Me.tpSettingsServer2 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.nudDayCycleSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.nudCatchUpTime = New System.Windows.Forms.NumericUpDown()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.nudDayTimeSpeed = New System.Windows.Forms.NumericUpDown()
        Me.chkUseCatchUp = New System.Windows.Forms.CheckBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.nudDuskDawnTimeSpeed = New System.Windows.Forms.NumericUpDown()
        Me.nudNightTimeSpeed = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.nudResourceRespawnMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.nudItemSpoilRate = New System.Windows.Forms.NumericUpDown()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.nudHarvestAmountMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkDisableBuildingAbandonment = New System.Windows.Forms.CheckBox()
        Me.nudBuildingDecayTimeMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.nudStructureRadialForceMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.nudStructureHealth = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.nudStructureDamage = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.nudCraftingCost = New System.Windows.Forms.NumericUpDown()
        Me.nudStructureDamageTaken = New System.Windows.Forms.NumericUpDown()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.nudMinionDamageTaken = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.nudNPCHealth = New System.Windows.Forms.NumericUpDown()
        Me.nudNPCRespawn = New System.Windows.Forms.NumericUpDown()
        Me.nudNPCKnockback = New System.Windows.Forms.NumericUpDown()
        Me.nudMinionDamage = New System.Windows.Forms.NumericUpDown()
        Me.nudNPCDamage = New System.Windows.Forms.NumericUpDown()
        Me.nudNPCDamageTaken = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.nudPlayerKnockback = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerSprintStaminaCost = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.nudPlayerDamageTaken = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerDamage = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerMovementSpeed = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerEncumbrancePenalty = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerEncumbrance = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerStaminaCost = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerHealthRegen = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerStaminaRegen = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerSprintSpeed = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerXPRate = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerXPTime = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerXPCraft = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerXPHarvest = New System.Windows.Forms.NumericUpDown()
        Me.nudPlayerXPKill = New System.Windows.Forms.NumericUpDown()
        Me.tpSettingsServer1 = New System.Windows.Forms.TabPage()
        Me.nudMaxClanSize = New System.Windows.Forms.NumericUpDown()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.txtMOTD = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.chkServerParamLog = New System.Windows.Forms.CheckBox()
        Me.chkServerParamListen = New System.Windows.Forms.CheckBox()
        Me.chkServerParamNoSteamClient = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.chkShutdownOnLoadError = New System.Windows.Forms.CheckBox()
        Me.chkPVPEnabled = New System.Windows.Forms.CheckBox()
        Me.chkVACEnabled = New System.Windows.Forms.CheckBox()
        Me.chkCanDamageStructures = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.chkDOTDSpawnWithDogs = New System.Windows.Forms.CheckBox()
        Me.chkCrossDesertOnce = New System.Windows.Forms.CheckBox()
        Me.chkCanBeDamaged = New System.Windows.Forms.CheckBox()
        Me.chkPvPBlitzMode = New System.Windows.Forms.CheckBox()
        Me.chkBattleEyeEnabled = New System.Windows.Forms.CheckBox()
        Me.nudAvatarLifetime = New System.Windows.Forms.NumericUpDown()
        Me.nudAvatarSummonTime = New System.Windows.Forms.NumericUpDown()
        Me.chkAvatarsDisabled = New System.Windows.Forms.CheckBox()
        Me.txtConfigVersion = New System.Windows.Forms.TextBox()
        Me.txtBlueprintConfigVersion = New System.Windows.Forms.TextBox()
        Me.chkServerParamServer = New System.Windows.Forms.CheckBox()
        Me.txtGameServerPort = New System.Windows.Forms.TextBox()
        Me.chkServerParamGame = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.chkUpgradeValidateFiles = New System.Windows.Forms.CheckBox()
        Me.llSteamCMDInfo = New System.Windows.Forms.LinkLabel()
        Me.txtMultihome = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.llSteamCMDDownload = New System.Windows.Forms.LinkLabel()
        Me.btnSteamCMDFolder = New System.Windows.Forms.Button()
        Me.txtSteamCMDFolder = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.btnServerInstallFolder = New System.Windows.Forms.Button()
        Me.txtServerExeFile = New System.Windows.Forms.TextBox()
        Me.txtServerInstallFolder = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.btnMaskAdminPW = New System.Windows.Forms.Button()
        Me.btnMaskServerPW = New System.Windows.Forms.Button()
        Me.txtServerPassword = New System.Windows.Forms.TextBox()
        Me.txtSteamServerQueryPort = New System.Windows.Forms.TextBox()
        Me.txtServerName = New System.Windows.Forms.TextBox()
        Me.txtAdminPassword = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.nudMaxTickRate = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.nudMaxPlayers = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbServerVoiceChat = New System.Windows.Forms.ComboBox()
        Me.cmbServerCommunity = New System.Windows.Forms.ComboBox()
        Me.cmbNudityLevel = New System.Windows.Forms.ComboBox()
        Me.cmbNPCMindReading = New System.Windows.Forms.ComboBox()
        Me.cmbServerRegion = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chkRBNorthAmerica = New System.Windows.Forms.CheckBox()
        Me.chkRBSouthAmerica = New System.Windows.Forms.CheckBox()
        Me.chkRBCentralEurope = New System.Windows.Forms.CheckBox()
        Me.txtRBList = New System.Windows.Forms.TextBox()
        Me.chkRBEasternEurope = New System.Windows.Forms.CheckBox()
        Me.chkRBOceania = New System.Windows.Forms.CheckBox()
        Me.chkRBWesterEurope = New System.Windows.Forms.CheckBox()
        Me.chkRBAsia = New System.Windows.Forms.CheckBox()
        Me.chkRBAfrica = New System.Windows.Forms.CheckBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkDropOnDeathToolbar = New System.Windows.Forms.CheckBox()
        Me.chkDropOnDeathBackpack = New System.Windows.Forms.CheckBox()
        Me.chkDropOnDeathEquipment = New System.Windows.Forms.CheckBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tcSettings = New System.Windows.Forms.TabControl()
        Me.tpLocalServer = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chkCATAlphaUpdateOnStartEnabled = New System.Windows.Forms.CheckBox()
        Me.txtTimeFormat = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txtDateFormat = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txtDateTimeFormat = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.chkCATUpdateOnStartEnabled = New System.Windows.Forms.CheckBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.cmbPlayerListDefault = New System.Windows.Forms.ComboBox()
        Me.chkPlayerChatAutoRefresh = New System.Windows.Forms.CheckBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.nudPlayerChatRefreshInterval = New System.Windows.Forms.NumericUpDown()
        Me.chkPlayerListAutoRefresh = New System.Windows.Forms.CheckBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.nudPlayerListRefreshInterval = New System.Windows.Forms.NumericUpDown()
        Me.chkMin2Tray = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkHealthCheckEnabled = New System.Windows.Forms.CheckBox()
        Me.chkUpdateCheckImmediate = New System.Windows.Forms.CheckBox()
        Me.chkStartWithWindows = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkUpdateCheckEnabled = New System.Windows.Forms.CheckBox()
        Me.nudUpdateCheckMinutes = New System.Windows.Forms.NumericUpDown()
        Me.nudHealthCheckInterval = New System.Windows.Forms.NumericUpDown()
        Me.tpPVPAvatars = New System.Windows.Forms.TabPage()
        Me.dtpAvatarWeekendEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.dtpAvatarWeekendStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpAvatarWeekdayEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.dtpAvatarWeekdayStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpBuildingWeekendEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.dtpBuildingWeekendStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpBuildingWeekdayEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.dtpBuildingWeekdayStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpPVPWeekendEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.dtpPVPWeekendStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpPVPWeekdayEnd = New System.Windows.Forms.DateTimePicker()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.dtpPVPWeekdayStart = New System.Windows.Forms.DateTimePicker()
        Me.chkRestrictAvatarSummoningEnabled = New System.Windows.Forms.CheckBox()
        Me.chkRestrictPVPBuildingEnabled = New System.Windows.Forms.CheckBox()
        Me.chkRestrictPVPEnabled = New System.Windows.Forms.CheckBox()
        Me.tpStructures = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.nudLocalChatRadius = New System.Windows.Forms.NumericUpDown()
        Me.chkChatHasGlobal = New System.Windows.Forms.CheckBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.nudMaxMessageLength = New System.Windows.Forms.NumericUpDown()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.cmbPathFollowingAvoidanceMode = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.chkValidatePhysNavWalkwithRaycast = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.chkPathFollowingSendsAngularVelocity = New System.Windows.Forms.CheckBox()
        Me.nudWeaponEffectBounds = New System.Windows.Forms.NumericUpDown()
        Me.chkRotateTargetSendsAngularVelocity = New System.Windows.Forms.CheckBox()
        Me.nudNPCUnarmedStepBack = New System.Windows.Forms.NumericUpDown()
        Me.chkClipVelocityNavmesh = New System.Windows.Forms.CheckBox()
        Me.nudTargetPredictionMax = New System.Windows.Forms.NumericUpDown()
        Me.chkEnforceRotationRateInCombat = New System.Windows.Forms.CheckBox()
        Me.nudTargetPredictionAllow = New System.Windows.Forms.NumericUpDown()
        Me.chkEnforceRotationRateRoaming = New System.Windows.Forms.CheckBox()
        Me.nudMaxAggroRange = New System.Windows.Forms.NumericUpDown()
        Me.nudLocalNavmeshVisualFrequency = New System.Windows.Forms.NumericUpDown()
        Me.nudLandClaimRadius = New System.Windows.Forms.NumericUpDown()
        Me.nudConciousDamage = New System.Windows.Forms.NumericUpDown()
        Me.nudItemConversion = New System.Windows.Forms.NumericUpDown()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.nudUnconciousTime = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.nudLQAVPFadeTime = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.chkLQAVPEnabled = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nudLQAVPUseTime = New System.Windows.Forms.NumericUpDown()
        Me.cmbLQAVPMethod = New System.Windows.Forms.ComboBox()
        Me.nudLQAVPnetworkSimSmoothRotationTime = New System.Windows.Forms.NumericUpDown()
        Me.fbdSettings = New System.Windows.Forms.FolderBrowserDialog()
        Me.ttSettings = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.nudShieldDurabilityMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.nudDurabilityMultiplier = New System.Windows.Forms.NumericUpDown()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.tpSettingsServer2.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.nudDayCycleSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCatchUpTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDayTimeSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDuskDawnTimeSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNightTimeSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.nudResourceRespawnMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudItemSpoilRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHarvestAmountMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.nudBuildingDecayTimeMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStructureRadialForceMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStructureHealth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStructureDamage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCraftingCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudStructureDamageTaken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.nudMinionDamageTaken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNPCHealth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNPCRespawn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNPCKnockback, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMinionDamage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNPCDamage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNPCDamageTaken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.nudPlayerKnockback, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerSprintStaminaCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerDamageTaken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerDamage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerMovementSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerEncumbrancePenalty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerEncumbrance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerStaminaCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerHealthRegen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerStaminaRegen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerSprintSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerXPRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerXPTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerXPCraft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerXPHarvest, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerXPKill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSettingsServer1.SuspendLayout()
        CType(Me.nudMaxClanSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.nudAvatarLifetime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudAvatarSummonTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxTickRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxPlayers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tcSettings.SuspendLayout()
        Me.tpLocalServer.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.nudPlayerChatRefreshInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPlayerListRefreshInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUpdateCheckMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudHealthCheckInterval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpPVPAvatars.SuspendLayout()
        Me.tpStructures.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.nudLocalChatRadius, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxMessageLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.nudWeaponEffectBounds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNPCUnarmedStepBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTargetPredictionMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTargetPredictionAllow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxAggroRange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLocalNavmeshVisualFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLandClaimRadius, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudConciousDamage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudItemConversion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUnconciousTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nudLQAVPFadeTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLQAVPUseTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLQAVPnetworkSimSmoothRotationTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.nudShieldDurabilityMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudDurabilityMultiplier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSaveSettings})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1174, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbSaveSettings
        '
        Me.tsbSaveSettings.Image = CType(resources.GetObject("tsbSaveSettings.Image"), System.Drawing.Image)
        Me.tsbSaveSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveSettings.Name = "tsbSaveSettings"
        Me.tsbSaveSettings.Size = New System.Drawing.Size(96, 22)
        Me.tsbSaveSettings.Text = "Save Settings"
        '
        'tpSettingsServer2
        '
        Me.tpSettingsServer2.Controls.Add(Me.GroupBox13)
        Me.tpSettingsServer2.Controls.Add(Me.GroupBox12)
        Me.tpSettingsServer2.Controls.Add(Me.GroupBox11)
        Me.tpSettingsServer2.Controls.Add(Me.GroupBox5)
        Me.tpSettingsServer2.Controls.Add(Me.GroupBox4)
        Me.tpSettingsServer2.Controls.Add(Me.GroupBox3)
        Me.tpSettingsServer2.Location = New System.Drawing.Point(4, 22)
        Me.tpSettingsServer2.Name = "tpSettingsServer2"
        Me.tpSettingsServer2.Size = New System.Drawing.Size(1146, 591)
        Me.tpSettingsServer2.TabIndex = 2
        Me.tpSettingsServer2.Text = "Players / NPCs / Structures"
        Me.tpSettingsServer2.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.nudDayCycleSpeed)
        Me.GroupBox12.Controls.Add(Me.Label99)
        Me.GroupBox12.Controls.Add(Me.nudCatchUpTime)
        Me.GroupBox12.Controls.Add(Me.Label98)
        Me.GroupBox12.Controls.Add(Me.Label101)
        Me.GroupBox12.Controls.Add(Me.nudDayTimeSpeed)
        Me.GroupBox12.Controls.Add(Me.chkUseCatchUp)
        Me.GroupBox12.Controls.Add(Me.Label97)
        Me.GroupBox12.Controls.Add(Me.nudDuskDawnTimeSpeed)
        Me.GroupBox12.Controls.Add(Me.nudNightTimeSpeed)
        Me.GroupBox12.Controls.Add(Me.Label100)
        Me.GroupBox12.Location = New System.Drawing.Point(699, 249)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(371, 209)
        Me.GroupBox12.TabIndex = 245
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Day / Night Cycle"
        '
        'nudDayCycleSpeed
        '
        Me.nudDayCycleSpeed.DecimalPlaces = 6
        Me.nudDayCycleSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudDayCycleSpeed.Location = New System.Drawing.Point(170, 38)
        Me.nudDayCycleSpeed.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudDayCycleSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudDayCycleSpeed.Name = "nudDayCycleSpeed"
        Me.nudDayCycleSpeed.Size = New System.Drawing.Size(105, 20)
        Me.nudDayCycleSpeed.TabIndex = 233
        Me.nudDayCycleSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(73, 38)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(91, 16)
        Me.Label99.TabIndex = 234
        Me.Label99.Text = "Day Cycle Speed"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ttSettings.SetToolTip(Me.Label99, "This multiplies the entire 24hr day cycle speed. Individual parts of the day can " &
        "be tweaked in the settings below. Note, this multiplier is applied in addition t" &
        "o any settings changes below.")
        '
        'nudCatchUpTime
        '
        Me.nudCatchUpTime.Location = New System.Drawing.Point(170, 166)
        Me.nudCatchUpTime.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nudCatchUpTime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCatchUpTime.Name = "nudCatchUpTime"
        Me.nudCatchUpTime.Size = New System.Drawing.Size(47, 20)
        Me.nudCatchUpTime.TabIndex = 242
        Me.nudCatchUpTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudCatchUpTime.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(76, 64)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(88, 16)
        Me.Label98.TabIndex = 236
        Me.Label98.Text = "Day Time Speed"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ttSettings.SetToolTip(Me.Label98, "Daytime hours in Conan Exiles are between 7:00 and 16:59 ingame time. Changing t" &
        "his multiplier will multiply the time spent between these hours of the day.")
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(79, 166)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(85, 16)
        Me.Label101.TabIndex = 243
        Me.Label101.Text = "Catch Up Time"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ttSettings.SetToolTip(Me.Label101, resources.GetString("Label101.ToolTip"))
        '
        'nudDayTimeSpeed
        '
        Me.nudDayTimeSpeed.DecimalPlaces = 6
        Me.nudDayTimeSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudDayTimeSpeed.Location = New System.Drawing.Point(170, 64)
        Me.nudDayTimeSpeed.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudDayTimeSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudDayTimeSpeed.Name = "nudDayTimeSpeed"
        Me.nudDayTimeSpeed.Size = New System.Drawing.Size(105, 20)
        Me.nudDayTimeSpeed.TabIndex = 235
        Me.nudDayTimeSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkUseCatchUp
        '
        Me.chkUseCatchUp.AutoSize = True
        Me.chkUseCatchUp.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUseCatchUp.Location = New System.Drawing.Point(90, 143)
        Me.chkUseCatchUp.Name = "chkUseCatchUp"
        Me.chkUseCatchUp.Size = New System.Drawing.Size(93, 17)
        Me.chkUseCatchUp.TabIndex = 241
        Me.chkUseCatchUp.Text = "Use Catch Up"
        Me.ttSettings.SetToolTip(Me.chkUseCatchUp, "See ""Catch Up Time"" below")
        Me.chkUseCatchUp.UseVisualStyleBackColor = True
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(70, 90)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(94, 16)
        Me.Label97.TabIndex = 238
        Me.Label97.Text = "Night Time Speed"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ttSettings.SetToolTip(Me.Label97, "Nighttime hours in Conan Exiles are between 19:00 and 4:59 ingame time. Changing" &
        " this multiplier will multiply the time spent between these hours of the night.")
        '
        'nudDuskDawnTimeSpeed
        '
        Me.nudDuskDawnTimeSpeed.DecimalPlaces = 6
        Me.nudDuskDawnTimeSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudDuskDawnTimeSpeed.Location = New System.Drawing.Point(170, 116)
        Me.nudDuskDawnTimeSpeed.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudDuskDawnTimeSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudDuskDawnTimeSpeed.Name = "nudDuskDawnTimeSpeed"
        Me.nudDuskDawnTimeSpeed.Size = New System.Drawing.Size(105, 20)
        Me.nudDuskDawnTimeSpeed.TabIndex = 239
        Me.nudDuskDawnTimeSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudNightTimeSpeed
        '
        Me.nudNightTimeSpeed.DecimalPlaces = 6
        Me.nudNightTimeSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudNightTimeSpeed.Location = New System.Drawing.Point(170, 90)
        Me.nudNightTimeSpeed.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudNightTimeSpeed.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudNightTimeSpeed.Name = "nudNightTimeSpeed"
        Me.nudNightTimeSpeed.Size = New System.Drawing.Size(105, 20)
        Me.nudNightTimeSpeed.TabIndex = 237
        Me.nudNightTimeSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(31, 116)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(133, 16)
        Me.Label100.TabIndex = 240
        Me.Label100.Text = "Dawn/Dusk Time Speed"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ttSettings.SetToolTip(Me.Label100, "Dawn in Conan Exiles is between 5:00 and 6:59. Dusk is between 17:00 and 18:59. " &
        "Changing this multiplier will multiply the time spent in the period of both dawn" &
        " and dusk.")
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.nudResourceRespawnMultiplier)
        Me.GroupBox11.Controls.Add(Me.Label94)
        Me.GroupBox11.Controls.Add(Me.nudItemSpoilRate)
        Me.GroupBox11.Controls.Add(Me.Label95)
        Me.GroupBox11.Controls.Add(Me.nudHarvestAmountMultiplier)
        Me.GroupBox11.Controls.Add(Me.Label96)
        Me.GroupBox11.Location = New System.Drawing.Point(342, 249)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(338, 127)
        Me.GroupBox11.TabIndex = 244
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Harvesting"
        '
        'nudResourceRespawnMultiplier
        '
        Me.nudResourceRespawnMultiplier.DecimalPlaces = 6
        Me.nudResourceRespawnMultiplier.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudResourceRespawnMultiplier.Location = New System.Drawing.Point(164, 84)
        Me.nudResourceRespawnMultiplier.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudResourceRespawnMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudResourceRespawnMultiplier.Name = "nudResourceRespawnMultiplier"
        Me.nudResourceRespawnMultiplier.Size = New System.Drawing.Size(106, 20)
        Me.nudResourceRespawnMultiplier.TabIndex = 231
        Me.nudResourceRespawnMultiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(46, 32)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(112, 16)
        Me.Label94.TabIndex = 228
        Me.Label94.Text = "Item Spoil Rate Scale"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudItemSpoilRate
        '
        Me.nudItemSpoilRate.DecimalPlaces = 6
        Me.nudItemSpoilRate.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudItemSpoilRate.Location = New System.Drawing.Point(164, 32)
        Me.nudItemSpoilRate.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudItemSpoilRate.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudItemSpoilRate.Name = "nudItemSpoilRate"
        Me.nudItemSpoilRate.Size = New System.Drawing.Size(106, 20)
        Me.nudItemSpoilRate.TabIndex = 227
        Me.nudItemSpoilRate.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(25, 58)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(133, 16)
        Me.Label95.TabIndex = 230
        Me.Label95.Text = "Harvest Amount Multiplier"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudHarvestAmountMultiplier
        '
        Me.nudHarvestAmountMultiplier.DecimalPlaces = 6
        Me.nudHarvestAmountMultiplier.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudHarvestAmountMultiplier.Location = New System.Drawing.Point(164, 58)
        Me.nudHarvestAmountMultiplier.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudHarvestAmountMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudHarvestAmountMultiplier.Name = "nudHarvestAmountMultiplier"
        Me.nudHarvestAmountMultiplier.Size = New System.Drawing.Size(106, 20)
        Me.nudHarvestAmountMultiplier.TabIndex = 229
        Me.nudHarvestAmountMultiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(6, 84)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(152, 16)
        Me.Label96.TabIndex = 232
        Me.Label96.Text = "Resource Respawn Multiplier"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkDisableBuildingAbandonment)
        Me.GroupBox5.Controls.Add(Me.nudBuildingDecayTimeMultiplier)
        Me.GroupBox5.Controls.Add(Me.Label102)
        Me.GroupBox5.Controls.Add(Me.nudStructureRadialForceMultiplier)
        Me.GroupBox5.Controls.Add(Me.Label92)
        Me.GroupBox5.Controls.Add(Me.nudStructureHealth)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.nudStructureDamage)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.nudCraftingCost)
        Me.GroupBox5.Controls.Add(Me.nudStructureDamageTaken)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Location = New System.Drawing.Point(699, 15)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(371, 224)
        Me.GroupBox5.TabIndex = 224
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Structures"
        '
        'chkDisableBuildingAbandonment
        '
        Me.chkDisableBuildingAbandonment.AutoSize = True
        Me.chkDisableBuildingAbandonment.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDisableBuildingAbandonment.Location = New System.Drawing.Point(16, 160)
        Me.chkDisableBuildingAbandonment.Name = "chkDisableBuildingAbandonment"
        Me.chkDisableBuildingAbandonment.Size = New System.Drawing.Size(170, 17)
        Me.chkDisableBuildingAbandonment.TabIndex = 244
        Me.chkDisableBuildingAbandonment.Text = "Disable Building Abandonment"
        Me.chkDisableBuildingAbandonment.UseVisualStyleBackColor = True
        '
        'nudBuildingDecayTimeMultiplier
        '
        Me.nudBuildingDecayTimeMultiplier.DecimalPlaces = 6
        Me.nudBuildingDecayTimeMultiplier.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudBuildingDecayTimeMultiplier.Location = New System.Drawing.Point(172, 180)
        Me.nudBuildingDecayTimeMultiplier.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudBuildingDecayTimeMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudBuildingDecayTimeMultiplier.Name = "nudBuildingDecayTimeMultiplier"
        Me.nudBuildingDecayTimeMultiplier.Size = New System.Drawing.Size(103, 20)
        Me.nudBuildingDecayTimeMultiplier.TabIndex = 242
        Me.nudBuildingDecayTimeMultiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(6, 180)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(160, 16)
        Me.Label102.TabIndex = 243
        Me.Label102.Text = "Building Decay Time Multiplier"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudStructureRadialForceMultiplier
        '
        Me.nudStructureRadialForceMultiplier.DecimalPlaces = 6
        Me.nudStructureRadialForceMultiplier.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nudStructureRadialForceMultiplier.Location = New System.Drawing.Point(172, 136)
        Me.nudStructureRadialForceMultiplier.Maximum = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.nudStructureRadialForceMultiplier.Name = "nudStructureRadialForceMultiplier"
        Me.nudStructureRadialForceMultiplier.Size = New System.Drawing.Size(103, 20)
        Me.nudStructureRadialForceMultiplier.TabIndex = 215
        Me.nudStructureRadialForceMultiplier.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(24, 136)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(142, 16)
        Me.Label92.TabIndex = 216
        Me.Label92.Text = "Radial Destruction Multiplier"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudStructureHealth
        '
        Me.nudStructureHealth.DecimalPlaces = 6
        Me.nudStructureHealth.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudStructureHealth.Location = New System.Drawing.Point(172, 110)
        Me.nudStructureHealth.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudStructureHealth.Name = "nudStructureHealth"
        Me.nudStructureHealth.Size = New System.Drawing.Size(103, 20)
        Me.nudStructureHealth.TabIndex = 27
        Me.nudStructureHealth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(69, 58)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 16)
        Me.Label17.TabIndex = 118
        Me.Label17.Text = "Structure Damage"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(97, 32)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 16)
        Me.Label24.TabIndex = 121
        Me.Label24.Text = "Crafting Cost"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudStructureDamage
        '
        Me.nudStructureDamage.DecimalPlaces = 6
        Me.nudStructureDamage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudStructureDamage.Location = New System.Drawing.Point(172, 58)
        Me.nudStructureDamage.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudStructureDamage.Name = "nudStructureDamage"
        Me.nudStructureDamage.Size = New System.Drawing.Size(103, 20)
        Me.nudStructureDamage.TabIndex = 25
        Me.nudStructureDamage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(72, 110)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(94, 16)
        Me.Label43.TabIndex = 214
        Me.Label43.Text = "Structure Health"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudCraftingCost
        '
        Me.nudCraftingCost.DecimalPlaces = 6
        Me.nudCraftingCost.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudCraftingCost.Location = New System.Drawing.Point(172, 32)
        Me.nudCraftingCost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudCraftingCost.Name = "nudCraftingCost"
        Me.nudCraftingCost.Size = New System.Drawing.Size(103, 20)
        Me.nudCraftingCost.TabIndex = 24
        Me.nudCraftingCost.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudStructureDamageTaken
        '
        Me.nudStructureDamageTaken.DecimalPlaces = 6
        Me.nudStructureDamageTaken.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudStructureDamageTaken.Location = New System.Drawing.Point(172, 84)
        Me.nudStructureDamageTaken.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudStructureDamageTaken.Name = "nudStructureDamageTaken"
        Me.nudStructureDamageTaken.Size = New System.Drawing.Size(103, 20)
        Me.nudStructureDamageTaken.TabIndex = 26
        Me.nudStructureDamageTaken.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(30, 84)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(136, 16)
        Me.Label30.TabIndex = 212
        Me.Label30.Text = "Structure Damage Taken"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.nudMinionDamageTaken)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.nudNPCHealth)
        Me.GroupBox4.Controls.Add(Me.nudNPCRespawn)
        Me.GroupBox4.Controls.Add(Me.nudNPCKnockback)
        Me.GroupBox4.Controls.Add(Me.nudMinionDamage)
        Me.GroupBox4.Controls.Add(Me.nudNPCDamage)
        Me.GroupBox4.Controls.Add(Me.nudNPCDamageTaken)
        Me.GroupBox4.Location = New System.Drawing.Point(342, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(338, 225)
        Me.GroupBox4.TabIndex = 219
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "NPCs / Minions"
        '
        'nudMinionDamageTaken
        '
        Me.nudMinionDamageTaken.DecimalPlaces = 6
        Me.nudMinionDamageTaken.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudMinionDamageTaken.Location = New System.Drawing.Point(164, 185)
        Me.nudMinionDamageTaken.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudMinionDamageTaken.Name = "nudMinionDamageTaken"
        Me.nudMinionDamageTaken.Size = New System.Drawing.Size(103, 20)
        Me.nudMinionDamageTaken.TabIndex = 23
        Me.nudMinionDamageTaken.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(64, 33)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(94, 16)
        Me.Label18.TabIndex = 117
        Me.Label18.Text = "NPC Knockback"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(80, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(78, 16)
        Me.Label16.TabIndex = 119
        Me.Label16.Text = "NPC Respawn"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(83, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 16)
        Me.Label15.TabIndex = 120
        Me.Label15.Text = "NPC Health"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(70, 159)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(88, 16)
        Me.Label21.TabIndex = 124
        Me.Label21.Text = "Minion Damage"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(43, 185)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(115, 16)
        Me.Label20.TabIndex = 125
        Me.Label20.Text = "Minion Damage Taken"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(83, 107)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 16)
        Me.Label29.TabIndex = 126
        Me.Label29.Text = "NPC Damage"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(46, 133)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(112, 16)
        Me.Label28.TabIndex = 127
        Me.Label28.Text = "NPC Damage Taken"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudNPCHealth
        '
        Me.nudNPCHealth.DecimalPlaces = 6
        Me.nudNPCHealth.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudNPCHealth.Location = New System.Drawing.Point(164, 81)
        Me.nudNPCHealth.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNPCHealth.Name = "nudNPCHealth"
        Me.nudNPCHealth.Size = New System.Drawing.Size(103, 20)
        Me.nudNPCHealth.TabIndex = 19
        Me.nudNPCHealth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudNPCRespawn
        '
        Me.nudNPCRespawn.DecimalPlaces = 6
        Me.nudNPCRespawn.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudNPCRespawn.Location = New System.Drawing.Point(164, 55)
        Me.nudNPCRespawn.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNPCRespawn.Name = "nudNPCRespawn"
        Me.nudNPCRespawn.Size = New System.Drawing.Size(103, 20)
        Me.nudNPCRespawn.TabIndex = 18
        Me.nudNPCRespawn.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudNPCKnockback
        '
        Me.nudNPCKnockback.DecimalPlaces = 6
        Me.nudNPCKnockback.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudNPCKnockback.Location = New System.Drawing.Point(164, 29)
        Me.nudNPCKnockback.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNPCKnockback.Name = "nudNPCKnockback"
        Me.nudNPCKnockback.Size = New System.Drawing.Size(103, 20)
        Me.nudNPCKnockback.TabIndex = 17
        Me.nudNPCKnockback.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudMinionDamage
        '
        Me.nudMinionDamage.DecimalPlaces = 6
        Me.nudMinionDamage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudMinionDamage.Location = New System.Drawing.Point(164, 159)
        Me.nudMinionDamage.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudMinionDamage.Name = "nudMinionDamage"
        Me.nudMinionDamage.Size = New System.Drawing.Size(103, 20)
        Me.nudMinionDamage.TabIndex = 22
        Me.nudMinionDamage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudNPCDamage
        '
        Me.nudNPCDamage.DecimalPlaces = 6
        Me.nudNPCDamage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudNPCDamage.Location = New System.Drawing.Point(164, 107)
        Me.nudNPCDamage.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNPCDamage.Name = "nudNPCDamage"
        Me.nudNPCDamage.Size = New System.Drawing.Size(103, 20)
        Me.nudNPCDamage.TabIndex = 20
        Me.nudNPCDamage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudNPCDamageTaken
        '
        Me.nudNPCDamageTaken.DecimalPlaces = 6
        Me.nudNPCDamageTaken.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudNPCDamageTaken.Location = New System.Drawing.Point(164, 133)
        Me.nudNPCDamageTaken.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNPCDamageTaken.Name = "nudNPCDamageTaken"
        Me.nudNPCDamageTaken.Size = New System.Drawing.Size(103, 20)
        Me.nudNPCDamageTaken.TabIndex = 21
        Me.nudNPCDamageTaken.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.nudPlayerKnockback)
        Me.GroupBox3.Controls.Add(Me.nudPlayerSprintStaminaCost)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Label44)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.nudPlayerDamageTaken)
        Me.GroupBox3.Controls.Add(Me.nudPlayerDamage)
        Me.GroupBox3.Controls.Add(Me.nudPlayerMovementSpeed)
        Me.GroupBox3.Controls.Add(Me.nudPlayerEncumbrancePenalty)
        Me.GroupBox3.Controls.Add(Me.nudPlayerEncumbrance)
        Me.GroupBox3.Controls.Add(Me.nudPlayerStaminaCost)
        Me.GroupBox3.Controls.Add(Me.nudPlayerHealthRegen)
        Me.GroupBox3.Controls.Add(Me.nudPlayerStaminaRegen)
        Me.GroupBox3.Controls.Add(Me.nudPlayerSprintSpeed)
        Me.GroupBox3.Controls.Add(Me.nudPlayerXPRate)
        Me.GroupBox3.Controls.Add(Me.nudPlayerXPTime)
        Me.GroupBox3.Controls.Add(Me.nudPlayerXPCraft)
        Me.GroupBox3.Controls.Add(Me.nudPlayerXPHarvest)
        Me.GroupBox3.Controls.Add(Me.nudPlayerXPKill)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(313, 464)
        Me.GroupBox3.TabIndex = 218
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Player"
        '
        'nudPlayerKnockback
        '
        Me.nudPlayerKnockback.DecimalPlaces = 6
        Me.nudPlayerKnockback.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerKnockback.Location = New System.Drawing.Point(176, 33)
        Me.nudPlayerKnockback.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerKnockback.Name = "nudPlayerKnockback"
        Me.nudPlayerKnockback.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerKnockback.TabIndex = 1
        Me.nudPlayerKnockback.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerSprintStaminaCost
        '
        Me.nudPlayerSprintStaminaCost.DecimalPlaces = 6
        Me.nudPlayerSprintStaminaCost.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerSprintStaminaCost.Location = New System.Drawing.Point(176, 241)
        Me.nudPlayerSprintStaminaCost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerSprintStaminaCost.Name = "nudPlayerSprintStaminaCost"
        Me.nudPlayerSprintStaminaCost.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerSprintStaminaCost.TabIndex = 9
        Me.nudPlayerSprintStaminaCost.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(73, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 16)
        Me.Label19.TabIndex = 116
        Me.Label19.Text = "Player Knockback"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(26, 241)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(144, 16)
        Me.Label44.TabIndex = 216
        Me.Label44.Text = "Player Sprint Stamina Cost"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(79, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(91, 16)
        Me.Label23.TabIndex = 122
        Me.Label23.Text = "Player Damage"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(52, 85)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(118, 16)
        Me.Label22.TabIndex = 123
        Me.Label22.Text = "Player Damage Taken"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(61, 111)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(109, 16)
        Me.Label27.TabIndex = 128
        Me.Label27.Text = "Player Encumbrance"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(23, 137)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(147, 16)
        Me.Label26.TabIndex = 129
        Me.Label26.Text = "Player Encumbrance Penalty"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(44, 189)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(126, 16)
        Me.Label25.TabIndex = 130
        Me.Label25.Text = "Player Movement Speed"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(64, 293)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(106, 16)
        Me.Label34.TabIndex = 131
        Me.Label34.Text = "Player Stamina Cost"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(67, 215)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(103, 16)
        Me.Label33.TabIndex = 132
        Me.Label33.Text = "Player Sprint Speed"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(58, 267)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(112, 16)
        Me.Label32.TabIndex = 133
        Me.Label32.Text = "Player Stamina Regen"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(26, 163)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(144, 16)
        Me.Label31.TabIndex = 134
        Me.Label31.Text = "Player Health Regen Speed"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(85, 319)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(85, 16)
        Me.Label39.TabIndex = 136
        Me.Label39.Text = "Player XP Rate"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(100, 345)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(70, 16)
        Me.Label38.TabIndex = 137
        Me.Label38.Text = "Player XP Kill"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(75, 371)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(95, 16)
        Me.Label37.TabIndex = 138
        Me.Label37.Text = "Player XP Harvest"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(78, 399)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(92, 16)
        Me.Label36.TabIndex = 139
        Me.Label36.Text = "Player XP Craft"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(81, 423)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(89, 16)
        Me.Label35.TabIndex = 140
        Me.Label35.Text = "Player XP Time"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudPlayerDamageTaken
        '
        Me.nudPlayerDamageTaken.DecimalPlaces = 6
        Me.nudPlayerDamageTaken.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerDamageTaken.Location = New System.Drawing.Point(176, 85)
        Me.nudPlayerDamageTaken.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerDamageTaken.Name = "nudPlayerDamageTaken"
        Me.nudPlayerDamageTaken.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerDamageTaken.TabIndex = 3
        Me.nudPlayerDamageTaken.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerDamage
        '
        Me.nudPlayerDamage.DecimalPlaces = 6
        Me.nudPlayerDamage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerDamage.Location = New System.Drawing.Point(176, 59)
        Me.nudPlayerDamage.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerDamage.Name = "nudPlayerDamage"
        Me.nudPlayerDamage.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerDamage.TabIndex = 2
        Me.nudPlayerDamage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerMovementSpeed
        '
        Me.nudPlayerMovementSpeed.DecimalPlaces = 6
        Me.nudPlayerMovementSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerMovementSpeed.Location = New System.Drawing.Point(176, 189)
        Me.nudPlayerMovementSpeed.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerMovementSpeed.Name = "nudPlayerMovementSpeed"
        Me.nudPlayerMovementSpeed.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerMovementSpeed.TabIndex = 7
        Me.nudPlayerMovementSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerEncumbrancePenalty
        '
        Me.nudPlayerEncumbrancePenalty.DecimalPlaces = 6
        Me.nudPlayerEncumbrancePenalty.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerEncumbrancePenalty.Location = New System.Drawing.Point(176, 137)
        Me.nudPlayerEncumbrancePenalty.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerEncumbrancePenalty.Name = "nudPlayerEncumbrancePenalty"
        Me.nudPlayerEncumbrancePenalty.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerEncumbrancePenalty.TabIndex = 5
        Me.nudPlayerEncumbrancePenalty.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerEncumbrance
        '
        Me.nudPlayerEncumbrance.DecimalPlaces = 6
        Me.nudPlayerEncumbrance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerEncumbrance.Location = New System.Drawing.Point(176, 111)
        Me.nudPlayerEncumbrance.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerEncumbrance.Name = "nudPlayerEncumbrance"
        Me.nudPlayerEncumbrance.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerEncumbrance.TabIndex = 4
        Me.nudPlayerEncumbrance.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerStaminaCost
        '
        Me.nudPlayerStaminaCost.DecimalPlaces = 6
        Me.nudPlayerStaminaCost.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerStaminaCost.Location = New System.Drawing.Point(176, 293)
        Me.nudPlayerStaminaCost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerStaminaCost.Name = "nudPlayerStaminaCost"
        Me.nudPlayerStaminaCost.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerStaminaCost.TabIndex = 11
        Me.nudPlayerStaminaCost.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerHealthRegen
        '
        Me.nudPlayerHealthRegen.DecimalPlaces = 6
        Me.nudPlayerHealthRegen.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerHealthRegen.Location = New System.Drawing.Point(176, 163)
        Me.nudPlayerHealthRegen.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerHealthRegen.Name = "nudPlayerHealthRegen"
        Me.nudPlayerHealthRegen.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerHealthRegen.TabIndex = 6
        Me.nudPlayerHealthRegen.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerStaminaRegen
        '
        Me.nudPlayerStaminaRegen.DecimalPlaces = 6
        Me.nudPlayerStaminaRegen.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerStaminaRegen.Location = New System.Drawing.Point(176, 267)
        Me.nudPlayerStaminaRegen.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerStaminaRegen.Name = "nudPlayerStaminaRegen"
        Me.nudPlayerStaminaRegen.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerStaminaRegen.TabIndex = 10
        Me.nudPlayerStaminaRegen.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerSprintSpeed
        '
        Me.nudPlayerSprintSpeed.DecimalPlaces = 6
        Me.nudPlayerSprintSpeed.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerSprintSpeed.Location = New System.Drawing.Point(176, 215)
        Me.nudPlayerSprintSpeed.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerSprintSpeed.Name = "nudPlayerSprintSpeed"
        Me.nudPlayerSprintSpeed.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerSprintSpeed.TabIndex = 8
        Me.nudPlayerSprintSpeed.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerXPRate
        '
        Me.nudPlayerXPRate.DecimalPlaces = 6
        Me.nudPlayerXPRate.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerXPRate.Location = New System.Drawing.Point(176, 319)
        Me.nudPlayerXPRate.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerXPRate.Name = "nudPlayerXPRate"
        Me.nudPlayerXPRate.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerXPRate.TabIndex = 12
        Me.nudPlayerXPRate.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerXPTime
        '
        Me.nudPlayerXPTime.DecimalPlaces = 6
        Me.nudPlayerXPTime.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerXPTime.Location = New System.Drawing.Point(176, 423)
        Me.nudPlayerXPTime.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerXPTime.Name = "nudPlayerXPTime"
        Me.nudPlayerXPTime.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerXPTime.TabIndex = 16
        Me.nudPlayerXPTime.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerXPCraft
        '
        Me.nudPlayerXPCraft.DecimalPlaces = 6
        Me.nudPlayerXPCraft.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerXPCraft.Location = New System.Drawing.Point(176, 397)
        Me.nudPlayerXPCraft.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerXPCraft.Name = "nudPlayerXPCraft"
        Me.nudPlayerXPCraft.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerXPCraft.TabIndex = 15
        Me.nudPlayerXPCraft.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerXPHarvest
        '
        Me.nudPlayerXPHarvest.DecimalPlaces = 6
        Me.nudPlayerXPHarvest.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerXPHarvest.Location = New System.Drawing.Point(176, 371)
        Me.nudPlayerXPHarvest.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerXPHarvest.Name = "nudPlayerXPHarvest"
        Me.nudPlayerXPHarvest.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerXPHarvest.TabIndex = 14
        Me.nudPlayerXPHarvest.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudPlayerXPKill
        '
        Me.nudPlayerXPKill.DecimalPlaces = 6
        Me.nudPlayerXPKill.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudPlayerXPKill.Location = New System.Drawing.Point(176, 345)
        Me.nudPlayerXPKill.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudPlayerXPKill.Name = "nudPlayerXPKill"
        Me.nudPlayerXPKill.Size = New System.Drawing.Size(103, 20)
        Me.nudPlayerXPKill.TabIndex = 13
        Me.nudPlayerXPKill.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tpSettingsServer1
        '
        Me.tpSettingsServer1.Controls.Add(Me.nudMaxClanSize)
        Me.tpSettingsServer1.Controls.Add(Me.Label93)
        Me.tpSettingsServer1.Controls.Add(Me.txtMOTD)
        Me.tpSettingsServer1.Controls.Add(Me.Label91)
        Me.tpSettingsServer1.Controls.Add(Me.Label46)
        Me.tpSettingsServer1.Controls.Add(Me.Label49)
        Me.tpSettingsServer1.Controls.Add(Me.chkServerParamLog)
        Me.tpSettingsServer1.Controls.Add(Me.chkServerParamListen)
        Me.tpSettingsServer1.Controls.Add(Me.chkServerParamNoSteamClient)
        Me.tpSettingsServer1.Controls.Add(Me.GroupBox10)
        Me.tpSettingsServer1.Controls.Add(Me.chkServerParamServer)
        Me.tpSettingsServer1.Controls.Add(Me.txtGameServerPort)
        Me.tpSettingsServer1.Controls.Add(Me.chkServerParamGame)
        Me.tpSettingsServer1.Controls.Add(Me.Label55)
        Me.tpSettingsServer1.Controls.Add(Me.chkUpgradeValidateFiles)
        Me.tpSettingsServer1.Controls.Add(Me.llSteamCMDInfo)
        Me.tpSettingsServer1.Controls.Add(Me.txtMultihome)
        Me.tpSettingsServer1.Controls.Add(Me.Label62)
        Me.tpSettingsServer1.Controls.Add(Me.llSteamCMDDownload)
        Me.tpSettingsServer1.Controls.Add(Me.btnSteamCMDFolder)
        Me.tpSettingsServer1.Controls.Add(Me.txtSteamCMDFolder)
        Me.tpSettingsServer1.Controls.Add(Me.Label63)
        Me.tpSettingsServer1.Controls.Add(Me.btnServerInstallFolder)
        Me.tpSettingsServer1.Controls.Add(Me.txtServerExeFile)
        Me.tpSettingsServer1.Controls.Add(Me.txtServerInstallFolder)
        Me.tpSettingsServer1.Controls.Add(Me.Label67)
        Me.tpSettingsServer1.Controls.Add(Me.Label70)
        Me.tpSettingsServer1.Controls.Add(Me.btnMaskAdminPW)
        Me.tpSettingsServer1.Controls.Add(Me.btnMaskServerPW)
        Me.tpSettingsServer1.Controls.Add(Me.txtServerPassword)
        Me.tpSettingsServer1.Controls.Add(Me.txtSteamServerQueryPort)
        Me.tpSettingsServer1.Controls.Add(Me.txtServerName)
        Me.tpSettingsServer1.Controls.Add(Me.txtAdminPassword)
        Me.tpSettingsServer1.Controls.Add(Me.Label41)
        Me.tpSettingsServer1.Controls.Add(Me.Label40)
        Me.tpSettingsServer1.Controls.Add(Me.nudMaxTickRate)
        Me.tpSettingsServer1.Controls.Add(Me.Label9)
        Me.tpSettingsServer1.Controls.Add(Me.nudMaxPlayers)
        Me.tpSettingsServer1.Controls.Add(Me.Label8)
        Me.tpSettingsServer1.Controls.Add(Me.Label7)
        Me.tpSettingsServer1.Controls.Add(Me.cmbServerVoiceChat)
        Me.tpSettingsServer1.Controls.Add(Me.cmbServerCommunity)
        Me.tpSettingsServer1.Controls.Add(Me.cmbNudityLevel)
        Me.tpSettingsServer1.Controls.Add(Me.cmbNPCMindReading)
        Me.tpSettingsServer1.Controls.Add(Me.cmbServerRegion)
        Me.tpSettingsServer1.Controls.Add(Me.GroupBox2)
        Me.tpSettingsServer1.Controls.Add(Me.GroupBox1)
        Me.tpSettingsServer1.Controls.Add(Me.Label68)
        Me.tpSettingsServer1.Controls.Add(Me.Label52)
        Me.tpSettingsServer1.Controls.Add(Me.Label12)
        Me.tpSettingsServer1.Controls.Add(Me.Label13)
        Me.tpSettingsServer1.Controls.Add(Me.Label14)
        Me.tpSettingsServer1.Controls.Add(Me.Label3)
        Me.tpSettingsServer1.Location = New System.Drawing.Point(4, 22)
        Me.tpSettingsServer1.Name = "tpSettingsServer1"
        Me.tpSettingsServer1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSettingsServer1.Size = New System.Drawing.Size(1146, 591)
        Me.tpSettingsServer1.TabIndex = 1
        Me.tpSettingsServer1.Text = "Server Config"
        Me.tpSettingsServer1.UseVisualStyleBackColor = True
        '
        'nudMaxClanSize
        '
        Me.nudMaxClanSize.Location = New System.Drawing.Point(275, 129)
        Me.nudMaxClanSize.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudMaxClanSize.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMaxClanSize.Name = "nudMaxClanSize"
        Me.nudMaxClanSize.Size = New System.Drawing.Size(48, 20)
        Me.nudMaxClanSize.TabIndex = 247
        Me.nudMaxClanSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMaxClanSize.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(194, 129)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(75, 16)
        Me.Label93.TabIndex = 248
        Me.Label93.Text = "Max Clan Size"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMOTD
        '
        Me.txtMOTD.Location = New System.Drawing.Point(122, 408)
        Me.txtMOTD.Multiline = True
        Me.txtMOTD.Name = "txtMOTD"
        Me.txtMOTD.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtMOTD.Size = New System.Drawing.Size(454, 106)
        Me.txtMOTD.TabIndex = 246
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(14, 408)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(102, 13)
        Me.Label91.TabIndex = 245
        Me.Label91.Text = "Message of the Day"
        '
        'Label46
        '
        Me.Label46.ForeColor = System.Drawing.Color.Firebrick
        Me.Label46.Location = New System.Drawing.Point(476, 290)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(111, 85)
        Me.Label46.TabIndex = 242
        Me.Label46.Text = "Only modify these checkboxes if you know what you are doing.  99% of servers do no" &
        "t require any changes to be made here."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(318, 263)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(123, 13)
        Me.Label49.TabIndex = 244
        Me.Label49.Text = "Command Line Switches"
        '
        'chkServerParamLog
        '
        Me.chkServerParamLog.AutoSize = True
        Me.chkServerParamLog.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkServerParamLog.Checked = True
        Me.chkServerParamLog.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkServerParamLog.Location = New System.Drawing.Point(415, 282)
        Me.chkServerParamLog.Name = "chkServerParamLog"
        Me.chkServerParamLog.Size = New System.Drawing.Size(44, 17)
        Me.chkServerParamLog.TabIndex = 16
        Me.chkServerParamLog.Text = "Log"
        Me.chkServerParamLog.UseVisualStyleBackColor = True
        '
        'chkServerParamListen
        '
        Me.chkServerParamListen.AutoSize = True
        Me.chkServerParamListen.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkServerParamListen.Location = New System.Drawing.Point(405, 374)
        Me.chkServerParamListen.Name = "chkServerParamListen"
        Me.chkServerParamListen.Size = New System.Drawing.Size(54, 17)
        Me.chkServerParamListen.TabIndex = 15
        Me.chkServerParamListen.Text = "Listen"
        Me.chkServerParamListen.UseVisualStyleBackColor = True
        '
        'chkServerParamNoSteamClient
        '
        Me.chkServerParamNoSteamClient.AutoSize = True
        Me.chkServerParamNoSteamClient.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkServerParamNoSteamClient.Location = New System.Drawing.Point(357, 351)
        Me.chkServerParamNoSteamClient.Name = "chkServerParamNoSteamClient"
        Me.chkServerParamNoSteamClient.Size = New System.Drawing.Size(102, 17)
        Me.chkServerParamNoSteamClient.TabIndex = 14
        Me.chkServerParamNoSteamClient.Text = "No Steam Client"
        Me.chkServerParamNoSteamClient.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.chkShutdownOnLoadError)
        Me.GroupBox10.Controls.Add(Me.chkPVPEnabled)
        Me.GroupBox10.Controls.Add(Me.chkVACEnabled)
        Me.GroupBox10.Controls.Add(Me.chkCanDamageStructures)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.chkDOTDSpawnWithDogs)
        Me.GroupBox10.Controls.Add(Me.chkCrossDesertOnce)
        Me.GroupBox10.Controls.Add(Me.chkCanBeDamaged)
        Me.GroupBox10.Controls.Add(Me.chkPvPBlitzMode)
        Me.GroupBox10.Controls.Add(Me.chkBattleEyeEnabled)
        Me.GroupBox10.Controls.Add(Me.nudAvatarLifetime)
        Me.GroupBox10.Controls.Add(Me.nudAvatarSummonTime)
        Me.GroupBox10.Controls.Add(Me.chkAvatarsDisabled)
        Me.GroupBox10.Controls.Add(Me.txtConfigVersion)
        Me.GroupBox10.Controls.Add(Me.txtBlueprintConfigVersion)
        Me.GroupBox10.Location = New System.Drawing.Point(604, 214)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(522, 359)
        Me.GroupBox10.TabIndex = 239
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Misc Settings"
        '
        'chkShutdownOnLoadError
        '
        Me.chkShutdownOnLoadError.AutoSize = True
        Me.chkShutdownOnLoadError.Location = New System.Drawing.Point(66, 293)
        Me.chkShutdownOnLoadError.Name = "chkShutdownOnLoadError"
        Me.chkShutdownOnLoadError.Size = New System.Drawing.Size(141, 17)
        Me.chkShutdownOnLoadError.TabIndex = 193
        Me.chkShutdownOnLoadError.Text = "Shutdown on Load Error"
        Me.ttSettings.SetToolTip(Me.chkShutdownOnLoadError, "If there are any errors starting the server, shut it down.")
        Me.chkShutdownOnLoadError.UseVisualStyleBackColor = True
        '
        'chkPVPEnabled
        '
        Me.chkPVPEnabled.AutoSize = True
        Me.chkPVPEnabled.Checked = True
        Me.chkPVPEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPVPEnabled.Location = New System.Drawing.Point(66, 28)
        Me.chkPVPEnabled.Name = "chkPVPEnabled"
        Me.chkPVPEnabled.Size = New System.Drawing.Size(89, 17)
        Me.chkPVPEnabled.TabIndex = 192
        Me.chkPVPEnabled.Text = "PVP Enabled"
        Me.ttSettings.SetToolTip(Me.chkPVPEnabled, "If checked, players can kill each other.")
        Me.chkPVPEnabled.UseVisualStyleBackColor = True
        '
        'chkVACEnabled
        '
        Me.chkVACEnabled.AutoSize = True
        Me.chkVACEnabled.Checked = True
        Me.chkVACEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVACEnabled.Location = New System.Drawing.Point(331, 283)
        Me.chkVACEnabled.Name = "chkVACEnabled"
        Me.chkVACEnabled.Size = New System.Drawing.Size(89, 17)
        Me.chkVACEnabled.TabIndex = 191
        Me.chkVACEnabled.Text = "VAC Enabled"
        Me.ttSettings.SetToolTip(Me.chkVACEnabled, "Valve Anti-Cheat, recommended to leave this enabled.")
        Me.chkVACEnabled.UseVisualStyleBackColor = True
        Me.chkVACEnabled.Visible = False
        '
        'chkCanDamageStructures
        '
        Me.chkCanDamageStructures.AutoSize = True
        Me.chkCanDamageStructures.Checked = True
        Me.chkCanDamageStructures.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCanDamageStructures.Location = New System.Drawing.Point(66, 66)
        Me.chkCanDamageStructures.Name = "chkCanDamageStructures"
        Me.chkCanDamageStructures.Size = New System.Drawing.Size(139, 17)
        Me.chkCanDamageStructures.TabIndex = 24
        Me.chkCanDamageStructures.Text = "Can Damage Structures"
        Me.chkCanDamageStructures.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(252, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 16)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "ConfigVersion"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(228, 184)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(124, 16)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Blueprint Config Version"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(252, 69)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(100, 16)
        Me.Label66.TabIndex = 65
        Me.Label66.Text = "Avatar Lifetime"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(231, 107)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(121, 16)
        Me.Label65.TabIndex = 66
        Me.Label65.Text = "Avatar Summon Time"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkDOTDSpawnWithDogs
        '
        Me.chkDOTDSpawnWithDogs.AutoSize = True
        Me.chkDOTDSpawnWithDogs.Location = New System.Drawing.Point(66, 103)
        Me.chkDOTDSpawnWithDogs.Name = "chkDOTDSpawnWithDogs"
        Me.chkDOTDSpawnWithDogs.Size = New System.Drawing.Size(137, 17)
        Me.chkDOTDSpawnWithDogs.TabIndex = 25
        Me.chkDOTDSpawnWithDogs.Text = "DotD Spawn with Dogs"
        Me.chkDOTDSpawnWithDogs.UseVisualStyleBackColor = True
        '
        'chkCrossDesertOnce
        '
        Me.chkCrossDesertOnce.AutoSize = True
        Me.chkCrossDesertOnce.Checked = True
        Me.chkCrossDesertOnce.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCrossDesertOnce.Location = New System.Drawing.Point(66, 142)
        Me.chkCrossDesertOnce.Name = "chkCrossDesertOnce"
        Me.chkCrossDesertOnce.Size = New System.Drawing.Size(115, 17)
        Me.chkCrossDesertOnce.TabIndex = 26
        Me.chkCrossDesertOnce.Text = "Cross Desert Once"
        Me.chkCrossDesertOnce.UseVisualStyleBackColor = True
        '
        'chkCanBeDamaged
        '
        Me.chkCanBeDamaged.AutoSize = True
        Me.chkCanBeDamaged.Checked = True
        Me.chkCanBeDamaged.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCanBeDamaged.Location = New System.Drawing.Point(66, 178)
        Me.chkCanBeDamaged.Name = "chkCanBeDamaged"
        Me.chkCanBeDamaged.Size = New System.Drawing.Size(110, 17)
        Me.chkCanBeDamaged.TabIndex = 27
        Me.chkCanBeDamaged.Text = "Can Be Damaged"
        Me.chkCanBeDamaged.UseVisualStyleBackColor = True
        '
        'chkPvPBlitzMode
        '
        Me.chkPvPBlitzMode.AutoSize = True
        Me.chkPvPBlitzMode.Location = New System.Drawing.Point(66, 217)
        Me.chkPvPBlitzMode.Name = "chkPvPBlitzMode"
        Me.chkPvPBlitzMode.Size = New System.Drawing.Size(102, 17)
        Me.chkPvPBlitzMode.TabIndex = 28
        Me.chkPvPBlitzMode.Text = "PvP Blitz Server"
        Me.chkPvPBlitzMode.UseVisualStyleBackColor = True
        '
        'chkBattleEyeEnabled
        '
        Me.chkBattleEyeEnabled.AutoSize = True
        Me.chkBattleEyeEnabled.Checked = True
        Me.chkBattleEyeEnabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBattleEyeEnabled.Location = New System.Drawing.Point(66, 256)
        Me.chkBattleEyeEnabled.Name = "chkBattleEyeEnabled"
        Me.chkBattleEyeEnabled.Size = New System.Drawing.Size(113, 17)
        Me.chkBattleEyeEnabled.TabIndex = 29
        Me.chkBattleEyeEnabled.Text = "BattleEye Enabled"
        Me.chkBattleEyeEnabled.UseVisualStyleBackColor = True
        '
        'nudAvatarLifetime
        '
        Me.nudAvatarLifetime.DecimalPlaces = 6
        Me.nudAvatarLifetime.Location = New System.Drawing.Point(358, 66)
        Me.nudAvatarLifetime.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudAvatarLifetime.Name = "nudAvatarLifetime"
        Me.nudAvatarLifetime.Size = New System.Drawing.Size(103, 20)
        Me.nudAvatarLifetime.TabIndex = 31
        Me.nudAvatarLifetime.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'nudAvatarSummonTime
        '
        Me.nudAvatarSummonTime.DecimalPlaces = 6
        Me.nudAvatarSummonTime.Location = New System.Drawing.Point(358, 107)
        Me.nudAvatarSummonTime.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudAvatarSummonTime.Name = "nudAvatarSummonTime"
        Me.nudAvatarSummonTime.Size = New System.Drawing.Size(103, 20)
        Me.nudAvatarSummonTime.TabIndex = 32
        Me.nudAvatarSummonTime.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'chkAvatarsDisabled
        '
        Me.chkAvatarsDisabled.AutoSize = True
        Me.chkAvatarsDisabled.Location = New System.Drawing.Point(358, 28)
        Me.chkAvatarsDisabled.Name = "chkAvatarsDisabled"
        Me.chkAvatarsDisabled.Size = New System.Drawing.Size(106, 17)
        Me.chkAvatarsDisabled.TabIndex = 30
        Me.chkAvatarsDisabled.Text = "Avatars Disabled"
        Me.chkAvatarsDisabled.UseVisualStyleBackColor = True
        '
        'txtConfigVersion
        '
        Me.txtConfigVersion.Location = New System.Drawing.Point(358, 145)
        Me.txtConfigVersion.Name = "txtConfigVersion"
        Me.txtConfigVersion.ReadOnly = True
        Me.txtConfigVersion.Size = New System.Drawing.Size(40, 20)
        Me.txtConfigVersion.TabIndex = 189
        Me.txtConfigVersion.TabStop = False
        Me.txtConfigVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBlueprintConfigVersion
        '
        Me.txtBlueprintConfigVersion.Location = New System.Drawing.Point(358, 183)
        Me.txtBlueprintConfigVersion.Name = "txtBlueprintConfigVersion"
        Me.txtBlueprintConfigVersion.ReadOnly = True
        Me.txtBlueprintConfigVersion.Size = New System.Drawing.Size(40, 20)
        Me.txtBlueprintConfigVersion.TabIndex = 190
        Me.txtBlueprintConfigVersion.TabStop = False
        Me.txtBlueprintConfigVersion.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkServerParamServer
        '
        Me.chkServerParamServer.AutoSize = True
        Me.chkServerParamServer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkServerParamServer.Location = New System.Drawing.Point(402, 328)
        Me.chkServerParamServer.Name = "chkServerParamServer"
        Me.chkServerParamServer.Size = New System.Drawing.Size(57, 17)
        Me.chkServerParamServer.TabIndex = 18
        Me.chkServerParamServer.Text = "Server"
        Me.chkServerParamServer.UseVisualStyleBackColor = True
        '
        'txtGameServerPort
        '
        Me.txtGameServerPort.Location = New System.Drawing.Point(446, 206)
        Me.txtGameServerPort.MaxLength = 6
        Me.txtGameServerPort.Name = "txtGameServerPort"
        Me.txtGameServerPort.Size = New System.Drawing.Size(59, 20)
        Me.txtGameServerPort.TabIndex = 22
        Me.txtGameServerPort.Text = "7777"
        '
        'chkServerParamGame
        '
        Me.chkServerParamGame.AutoSize = True
        Me.chkServerParamGame.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkServerParamGame.Location = New System.Drawing.Point(405, 305)
        Me.chkServerParamGame.Name = "chkServerParamGame"
        Me.chkServerParamGame.Size = New System.Drawing.Size(54, 17)
        Me.chkServerParamGame.TabIndex = 17
        Me.chkServerParamGame.Text = "Game"
        Me.chkServerParamGame.UseVisualStyleBackColor = True
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(349, 209)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(91, 13)
        Me.Label55.TabIndex = 15
        Me.Label55.Text = "Game Server Port"
        '
        'chkUpgradeValidateFiles
        '
        Me.chkUpgradeValidateFiles.AutoSize = True
        Me.chkUpgradeValidateFiles.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUpgradeValidateFiles.Location = New System.Drawing.Point(447, 76)
        Me.chkUpgradeValidateFiles.Name = "chkUpgradeValidateFiles"
        Me.chkUpgradeValidateFiles.Size = New System.Drawing.Size(85, 17)
        Me.chkUpgradeValidateFiles.TabIndex = 231
        Me.chkUpgradeValidateFiles.Text = "Validate files"
        Me.chkUpgradeValidateFiles.UseVisualStyleBackColor = True
        '
        'llSteamCMDInfo
        '
        Me.llSteamCMDInfo.AutoSize = True
        Me.llSteamCMDInfo.Location = New System.Drawing.Point(476, 24)
        Me.llSteamCMDInfo.Name = "llSteamCMDInfo"
        Me.llSteamCMDInfo.Size = New System.Drawing.Size(25, 13)
        Me.llSteamCMDInfo.TabIndex = 237
        Me.llSteamCMDInfo.TabStop = True
        Me.llSteamCMDInfo.Text = "Info"
        '
        'txtMultihome
        '
        Me.txtMultihome.Location = New System.Drawing.Point(446, 232)
        Me.txtMultihome.Name = "txtMultihome"
        Me.txtMultihome.Size = New System.Drawing.Size(100, 20)
        Me.txtMultihome.TabIndex = 23
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(385, 235)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(55, 13)
        Me.Label62.TabIndex = 11
        Me.Label62.Text = "Multihome"
        '
        'llSteamCMDDownload
        '
        Me.llSteamCMDDownload.AutoSize = True
        Me.llSteamCMDDownload.Location = New System.Drawing.Point(507, 24)
        Me.llSteamCMDDownload.Name = "llSteamCMDDownload"
        Me.llSteamCMDDownload.Size = New System.Drawing.Size(55, 13)
        Me.llSteamCMDDownload.TabIndex = 236
        Me.llSteamCMDDownload.TabStop = True
        Me.llSteamCMDDownload.Text = "Download"
        '
        'btnSteamCMDFolder
        '
        Me.btnSteamCMDFolder.Image = CType(resources.GetObject("btnSteamCMDFolder.Image"), System.Drawing.Image)
        Me.btnSteamCMDFolder.Location = New System.Drawing.Point(447, 19)
        Me.btnSteamCMDFolder.Name = "btnSteamCMDFolder"
        Me.btnSteamCMDFolder.Size = New System.Drawing.Size(24, 23)
        Me.btnSteamCMDFolder.TabIndex = 227
        Me.btnSteamCMDFolder.UseVisualStyleBackColor = True
        '
        'txtSteamCMDFolder
        '
        Me.txtSteamCMDFolder.Location = New System.Drawing.Point(122, 21)
        Me.txtSteamCMDFolder.Name = "txtSteamCMDFolder"
        Me.txtSteamCMDFolder.Size = New System.Drawing.Size(319, 20)
        Me.txtSteamCMDFolder.TabIndex = 226
        Me.txtSteamCMDFolder.Text = "h:\steamcmd"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(23, 24)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(93, 13)
        Me.Label63.TabIndex = 235
        Me.Label63.Text = "SteamCMD Folder"
        Me.ttSettings.SetToolTip(Me.Label63, "The folder where steamcmd.exe is located")
        '
        'btnServerInstallFolder
        '
        Me.btnServerInstallFolder.Image = CType(resources.GetObject("btnServerInstallFolder.Image"), System.Drawing.Image)
        Me.btnServerInstallFolder.Location = New System.Drawing.Point(447, 45)
        Me.btnServerInstallFolder.Name = "btnServerInstallFolder"
        Me.btnServerInstallFolder.Size = New System.Drawing.Size(24, 23)
        Me.btnServerInstallFolder.TabIndex = 229
        Me.btnServerInstallFolder.UseVisualStyleBackColor = True
        '
        'txtServerExeFile
        '
        Me.txtServerExeFile.Location = New System.Drawing.Point(122, 73)
        Me.txtServerExeFile.Name = "txtServerExeFile"
        Me.txtServerExeFile.Size = New System.Drawing.Size(319, 20)
        Me.txtServerExeFile.TabIndex = 230
        Me.txtServerExeFile.Tag = "ConanSandboxServer.exe"
        Me.txtServerExeFile.Text = "ConanSandboxServer.exe"
        '
        'txtServerInstallFolder
        '
        Me.txtServerInstallFolder.Location = New System.Drawing.Point(122, 47)
        Me.txtServerInstallFolder.Name = "txtServerInstallFolder"
        Me.txtServerInstallFolder.Size = New System.Drawing.Size(319, 20)
        Me.txtServerInstallFolder.TabIndex = 228
        Me.txtServerInstallFolder.Tag = "h:\conands"
        Me.txtServerInstallFolder.Text = "h:\conancat"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(35, 77)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(81, 13)
        Me.Label67.TabIndex = 234
        Me.Label67.Text = "Server EXE File"
        Me.ttSettings.SetToolTip(Me.Label67, "The name of your CE server executable, default is: ConanSandboxServer.exe")
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(16, 50)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(100, 13)
        Me.Label70.TabIndex = 233
        Me.Label70.Text = "Server Install Folder"
        Me.ttSettings.SetToolTip(Me.Label70, "The folder where ConanSandboxServer.exe is located")
        '
        'btnMaskAdminPW
        '
        Me.btnMaskAdminPW.Image = CType(resources.GetObject("btnMaskAdminPW.Image"), System.Drawing.Image)
        Me.btnMaskAdminPW.Location = New System.Drawing.Point(552, 154)
        Me.btnMaskAdminPW.Name = "btnMaskAdminPW"
        Me.btnMaskAdminPW.Size = New System.Drawing.Size(24, 23)
        Me.btnMaskAdminPW.TabIndex = 201
        Me.btnMaskAdminPW.UseVisualStyleBackColor = True
        '
        'btnMaskServerPW
        '
        Me.btnMaskServerPW.Image = CType(resources.GetObject("btnMaskServerPW.Image"), System.Drawing.Image)
        Me.btnMaskServerPW.Location = New System.Drawing.Point(552, 126)
        Me.btnMaskServerPW.Name = "btnMaskServerPW"
        Me.btnMaskServerPW.Size = New System.Drawing.Size(24, 23)
        Me.btnMaskServerPW.TabIndex = 200
        Me.btnMaskServerPW.UseVisualStyleBackColor = True
        '
        'txtServerPassword
        '
        Me.txtServerPassword.Location = New System.Drawing.Point(446, 128)
        Me.txtServerPassword.Name = "txtServerPassword"
        Me.txtServerPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtServerPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtServerPassword.TabIndex = 7
        '
        'txtSteamServerQueryPort
        '
        Me.txtSteamServerQueryPort.Location = New System.Drawing.Point(446, 180)
        Me.txtSteamServerQueryPort.Name = "txtSteamServerQueryPort"
        Me.txtSteamServerQueryPort.Size = New System.Drawing.Size(100, 20)
        Me.txtSteamServerQueryPort.TabIndex = 9
        Me.txtSteamServerQueryPort.Text = "27016"
        '
        'txtServerName
        '
        Me.txtServerName.Location = New System.Drawing.Point(122, 101)
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(424, 20)
        Me.txtServerName.TabIndex = 1
        '
        'txtAdminPassword
        '
        Me.txtAdminPassword.Location = New System.Drawing.Point(446, 154)
        Me.txtAdminPassword.Name = "txtAdminPassword"
        Me.txtAdminPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAdminPassword.Size = New System.Drawing.Size(100, 20)
        Me.txtAdminPassword.TabIndex = 8
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(340, 129)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 16)
        Me.Label41.TabIndex = 199
        Me.Label41.Text = "Server Password"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(307, 181)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(133, 16)
        Me.Label40.TabIndex = 197
        Me.Label40.Text = "Steam Server Query Port"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudMaxTickRate
        '
        Me.nudMaxTickRate.Location = New System.Drawing.Point(123, 154)
        Me.nudMaxTickRate.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.nudMaxTickRate.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMaxTickRate.Name = "nudMaxTickRate"
        Me.nudMaxTickRate.Size = New System.Drawing.Size(52, 20)
        Me.nudMaxTickRate.TabIndex = 3
        Me.nudMaxTickRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMaxTickRate.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(17, 154)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 195
        Me.Label9.Text = "Max Tick Rate"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudMaxPlayers
        '
        Me.nudMaxPlayers.Location = New System.Drawing.Point(122, 129)
        Me.nudMaxPlayers.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.nudMaxPlayers.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudMaxPlayers.Name = "nudMaxPlayers"
        Me.nudMaxPlayers.Size = New System.Drawing.Size(52, 20)
        Me.nudMaxPlayers.TabIndex = 2
        Me.nudMaxPlayers.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudMaxPlayers.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(16, 129)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 193
        Me.Label8.Text = "Max Players"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(16, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 191
        Me.Label7.Text = "Server Name"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbServerVoiceChat
        '
        Me.cmbServerVoiceChat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbServerVoiceChat.FormattingEnabled = True
        Me.cmbServerVoiceChat.Items.AddRange(New Object() {"Disabled", "VoiceChatUE4"})
        Me.cmbServerVoiceChat.Location = New System.Drawing.Point(122, 290)
        Me.cmbServerVoiceChat.Name = "cmbServerVoiceChat"
        Me.cmbServerVoiceChat.Size = New System.Drawing.Size(99, 21)
        Me.cmbServerVoiceChat.TabIndex = 11
        '
        'cmbServerCommunity
        '
        Me.cmbServerCommunity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbServerCommunity.FormattingEnabled = True
        Me.cmbServerCommunity.Items.AddRange(New Object() {"None", "Purist", "Relaxed", "Hardcore", "Roleplaying", "Experimental"})
        Me.cmbServerCommunity.Location = New System.Drawing.Point(123, 182)
        Me.cmbServerCommunity.Name = "cmbServerCommunity"
        Me.cmbServerCommunity.Size = New System.Drawing.Size(88, 21)
        Me.cmbServerCommunity.TabIndex = 5
        '
        'cmbNudityLevel
        '
        Me.cmbNudityLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNudityLevel.FormattingEnabled = True
        Me.cmbNudityLevel.Items.AddRange(New Object() {"None", "Partial", "Full"})
        Me.cmbNudityLevel.Location = New System.Drawing.Point(123, 209)
        Me.cmbNudityLevel.Name = "cmbNudityLevel"
        Me.cmbNudityLevel.Size = New System.Drawing.Size(88, 21)
        Me.cmbNudityLevel.TabIndex = 6
        '
        'cmbNPCMindReading
        '
        Me.cmbNPCMindReading.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNPCMindReading.FormattingEnabled = True
        Me.cmbNPCMindReading.Items.AddRange(New Object() {"0", "1", "2", "3"})
        Me.cmbNPCMindReading.Location = New System.Drawing.Point(123, 236)
        Me.cmbNPCMindReading.Name = "cmbNPCMindReading"
        Me.cmbNPCMindReading.Size = New System.Drawing.Size(53, 21)
        Me.cmbNPCMindReading.TabIndex = 4
        '
        'cmbServerRegion
        '
        Me.cmbServerRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbServerRegion.FormattingEnabled = True
        Me.cmbServerRegion.Items.AddRange(New Object() {"EU", "America", "Asia"})
        Me.cmbServerRegion.Location = New System.Drawing.Point(122, 263)
        Me.cmbServerRegion.Name = "cmbServerRegion"
        Me.cmbServerRegion.Size = New System.Drawing.Size(100, 21)
        Me.cmbServerRegion.TabIndex = 10
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkRBNorthAmerica)
        Me.GroupBox2.Controls.Add(Me.chkRBSouthAmerica)
        Me.GroupBox2.Controls.Add(Me.chkRBCentralEurope)
        Me.GroupBox2.Controls.Add(Me.txtRBList)
        Me.GroupBox2.Controls.Add(Me.chkRBEasternEurope)
        Me.GroupBox2.Controls.Add(Me.chkRBOceania)
        Me.GroupBox2.Controls.Add(Me.chkRBWesterEurope)
        Me.GroupBox2.Controls.Add(Me.chkRBAsia)
        Me.GroupBox2.Controls.Add(Me.chkRBAfrica)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Location = New System.Drawing.Point(604, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(381, 174)
        Me.GroupBox2.TabIndex = 96
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Allowed Regions"
        '
        'chkRBNorthAmerica
        '
        Me.chkRBNorthAmerica.AutoSize = True
        Me.chkRBNorthAmerica.Checked = True
        Me.chkRBNorthAmerica.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRBNorthAmerica.Location = New System.Drawing.Point(66, 31)
        Me.chkRBNorthAmerica.Name = "chkRBNorthAmerica"
        Me.chkRBNorthAmerica.Size = New System.Drawing.Size(93, 17)
        Me.chkRBNorthAmerica.TabIndex = 12
        Me.chkRBNorthAmerica.Text = "North America"
        Me.chkRBNorthAmerica.UseVisualStyleBackColor = True
        '
        'chkRBSouthAmerica
        '
        Me.chkRBSouthAmerica.AutoSize = True
        Me.chkRBSouthAmerica.Checked = True
        Me.chkRBSouthAmerica.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRBSouthAmerica.Location = New System.Drawing.Point(66, 54)
        Me.chkRBSouthAmerica.Name = "chkRBSouthAmerica"
        Me.chkRBSouthAmerica.Size = New System.Drawing.Size(95, 17)
        Me.chkRBSouthAmerica.TabIndex = 13
        Me.chkRBSouthAmerica.Text = "South America"
        Me.chkRBSouthAmerica.UseVisualStyleBackColor = True
        '
        'chkRBCentralEurope
        '
        Me.chkRBCentralEurope.AutoSize = True
        Me.chkRBCentralEurope.Checked = True
        Me.chkRBCentralEurope.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRBCentralEurope.Location = New System.Drawing.Point(66, 77)
        Me.chkRBCentralEurope.Name = "chkRBCentralEurope"
        Me.chkRBCentralEurope.Size = New System.Drawing.Size(96, 17)
        Me.chkRBCentralEurope.TabIndex = 14
        Me.chkRBCentralEurope.Text = "Central Europe"
        Me.chkRBCentralEurope.UseVisualStyleBackColor = True
        '
        'txtRBList
        '
        Me.txtRBList.Location = New System.Drawing.Point(66, 133)
        Me.txtRBList.Name = "txtRBList"
        Me.txtRBList.Size = New System.Drawing.Size(229, 20)
        Me.txtRBList.TabIndex = 20
        '
        'chkRBEasternEurope
        '
        Me.chkRBEasternEurope.AutoSize = True
        Me.chkRBEasternEurope.Checked = True
        Me.chkRBEasternEurope.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRBEasternEurope.Location = New System.Drawing.Point(66, 100)
        Me.chkRBEasternEurope.Name = "chkRBEasternEurope"
        Me.chkRBEasternEurope.Size = New System.Drawing.Size(99, 17)
        Me.chkRBEasternEurope.TabIndex = 15
        Me.chkRBEasternEurope.Text = "Eastern Europe"
        Me.chkRBEasternEurope.UseVisualStyleBackColor = True
        '
        'chkRBOceania
        '
        Me.chkRBOceania.AutoSize = True
        Me.chkRBOceania.Checked = True
        Me.chkRBOceania.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRBOceania.Location = New System.Drawing.Point(229, 100)
        Me.chkRBOceania.Name = "chkRBOceania"
        Me.chkRBOceania.Size = New System.Drawing.Size(66, 17)
        Me.chkRBOceania.TabIndex = 19
        Me.chkRBOceania.Text = "Oceania"
        Me.chkRBOceania.UseVisualStyleBackColor = True
        '
        'chkRBWesterEurope
        '
        Me.chkRBWesterEurope.AutoSize = True
        Me.chkRBWesterEurope.Checked = True
        Me.chkRBWesterEurope.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRBWesterEurope.Location = New System.Drawing.Point(229, 31)
        Me.chkRBWesterEurope.Name = "chkRBWesterEurope"
        Me.chkRBWesterEurope.Size = New System.Drawing.Size(103, 17)
        Me.chkRBWesterEurope.TabIndex = 16
        Me.chkRBWesterEurope.Text = "Western Europe"
        Me.chkRBWesterEurope.UseVisualStyleBackColor = True
        '
        'chkRBAsia
        '
        Me.chkRBAsia.AutoSize = True
        Me.chkRBAsia.Checked = True
        Me.chkRBAsia.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRBAsia.Location = New System.Drawing.Point(229, 77)
        Me.chkRBAsia.Name = "chkRBAsia"
        Me.chkRBAsia.Size = New System.Drawing.Size(46, 17)
        Me.chkRBAsia.TabIndex = 18
        Me.chkRBAsia.Text = "Asia"
        Me.chkRBAsia.UseVisualStyleBackColor = True
        '
        'chkRBAfrica
        '
        Me.chkRBAfrica.AutoSize = True
        Me.chkRBAfrica.Checked = True
        Me.chkRBAfrica.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRBAfrica.Location = New System.Drawing.Point(229, 54)
        Me.chkRBAfrica.Name = "chkRBAfrica"
        Me.chkRBAfrica.Size = New System.Drawing.Size(53, 17)
        Me.chkRBAfrica.TabIndex = 17
        Me.chkRBAfrica.Text = "Africa"
        Me.chkRBAfrica.UseVisualStyleBackColor = True
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(20, 137)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(50, 16)
        Me.Label75.TabIndex = 76
        Me.Label75.Text = "Blocklist"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkDropOnDeathToolbar)
        Me.GroupBox1.Controls.Add(Me.chkDropOnDeathBackpack)
        Me.GroupBox1.Controls.Add(Me.chkDropOnDeathEquipment)
        Me.GroupBox1.Location = New System.Drawing.Point(1008, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(118, 174)
        Me.GroupBox1.TabIndex = 95
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Drop on Death"
        '
        'chkDropOnDeathToolbar
        '
        Me.chkDropOnDeathToolbar.AutoSize = True
        Me.chkDropOnDeathToolbar.Location = New System.Drawing.Point(26, 111)
        Me.chkDropOnDeathToolbar.Name = "chkDropOnDeathToolbar"
        Me.chkDropOnDeathToolbar.Size = New System.Drawing.Size(62, 17)
        Me.chkDropOnDeathToolbar.TabIndex = 22
        Me.chkDropOnDeathToolbar.Text = "Toolbar"
        Me.chkDropOnDeathToolbar.UseVisualStyleBackColor = True
        '
        'chkDropOnDeathBackpack
        '
        Me.chkDropOnDeathBackpack.AutoSize = True
        Me.chkDropOnDeathBackpack.Location = New System.Drawing.Point(26, 70)
        Me.chkDropOnDeathBackpack.Name = "chkDropOnDeathBackpack"
        Me.chkDropOnDeathBackpack.Size = New System.Drawing.Size(75, 17)
        Me.chkDropOnDeathBackpack.TabIndex = 21
        Me.chkDropOnDeathBackpack.Text = "Backback"
        Me.chkDropOnDeathBackpack.UseVisualStyleBackColor = True
        '
        'chkDropOnDeathEquipment
        '
        Me.chkDropOnDeathEquipment.AutoSize = True
        Me.chkDropOnDeathEquipment.Location = New System.Drawing.Point(26, 31)
        Me.chkDropOnDeathEquipment.Name = "chkDropOnDeathEquipment"
        Me.chkDropOnDeathEquipment.Size = New System.Drawing.Size(76, 17)
        Me.chkDropOnDeathEquipment.TabIndex = 23
        Me.chkDropOnDeathEquipment.Text = "Equipment"
        Me.chkDropOnDeathEquipment.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(22, 293)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(100, 16)
        Me.Label68.TabIndex = 63
        Me.Label68.Text = "Server Voice Chat"
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(39, 264)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(77, 16)
        Me.Label52.TabIndex = 49
        Me.Label52.Text = "Server Region"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 183)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 16)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Server Community"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 210)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 16)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "Nudity Level"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 237)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 16)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "NPC Mindreading Mode"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(359, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Admin Password"
        '
        'tcSettings
        '
        Me.tcSettings.Controls.Add(Me.tpLocalServer)
        Me.tcSettings.Controls.Add(Me.tpSettingsServer1)
        Me.tcSettings.Controls.Add(Me.tpSettingsServer2)
        Me.tcSettings.Controls.Add(Me.tpPVPAvatars)
        Me.tcSettings.Controls.Add(Me.tpStructures)
        Me.tcSettings.Location = New System.Drawing.Point(12, 28)
        Me.tcSettings.Name = "tcSettings"
        Me.tcSettings.SelectedIndex = 0
        Me.tcSettings.Size = New System.Drawing.Size(1154, 617)
        Me.tcSettings.TabIndex = 76
        '
        'tpLocalServer
        '
        Me.tpLocalServer.Controls.Add(Me.GroupBox8)
        Me.tpLocalServer.Location = New System.Drawing.Point(4, 22)
        Me.tpLocalServer.Name = "tpLocalServer"
        Me.tpLocalServer.Size = New System.Drawing.Size(1146, 591)
        Me.tpLocalServer.TabIndex = 3
        Me.tpLocalServer.Text = "CAT"
        Me.tpLocalServer.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chkCATAlphaUpdateOnStartEnabled)
        Me.GroupBox8.Controls.Add(Me.txtTimeFormat)
        Me.GroupBox8.Controls.Add(Me.Label78)
        Me.GroupBox8.Controls.Add(Me.txtDateFormat)
        Me.GroupBox8.Controls.Add(Me.Label79)
        Me.GroupBox8.Controls.Add(Me.txtDateTimeFormat)
        Me.GroupBox8.Controls.Add(Me.Label80)
        Me.GroupBox8.Controls.Add(Me.chkCATUpdateOnStartEnabled)
        Me.GroupBox8.Controls.Add(Me.Label77)
        Me.GroupBox8.Controls.Add(Me.Label76)
        Me.GroupBox8.Controls.Add(Me.Label74)
        Me.GroupBox8.Controls.Add(Me.Label73)
        Me.GroupBox8.Controls.Add(Me.cmbPlayerListDefault)
        Me.GroupBox8.Controls.Add(Me.chkPlayerChatAutoRefresh)
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.nudPlayerChatRefreshInterval)
        Me.GroupBox8.Controls.Add(Me.chkPlayerListAutoRefresh)
        Me.GroupBox8.Controls.Add(Me.Label71)
        Me.GroupBox8.Controls.Add(Me.nudPlayerListRefreshInterval)
        Me.GroupBox8.Controls.Add(Me.chkMin2Tray)
        Me.GroupBox8.Controls.Add(Me.Label2)
        Me.GroupBox8.Controls.Add(Me.chkHealthCheckEnabled)
        Me.GroupBox8.Controls.Add(Me.chkUpdateCheckImmediate)
        Me.GroupBox8.Controls.Add(Me.chkStartWithWindows)
        Me.GroupBox8.Controls.Add(Me.Label1)
        Me.GroupBox8.Controls.Add(Me.Label4)
        Me.GroupBox8.Controls.Add(Me.Label5)
        Me.GroupBox8.Controls.Add(Me.chkUpdateCheckEnabled)
        Me.GroupBox8.Controls.Add(Me.nudUpdateCheckMinutes)
        Me.GroupBox8.Controls.Add(Me.nudHealthCheckInterval)
        Me.GroupBox8.Location = New System.Drawing.Point(17, 14)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(616, 350)
        Me.GroupBox8.TabIndex = 215
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "CAT Settings"
        '
        'chkCATAlphaUpdateOnStartEnabled
        '
        Me.chkCATAlphaUpdateOnStartEnabled.AutoSize = True
        Me.chkCATAlphaUpdateOnStartEnabled.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkCATAlphaUpdateOnStartEnabled.Location = New System.Drawing.Point(114, 56)
        Me.chkCATAlphaUpdateOnStartEnabled.Name = "chkCATAlphaUpdateOnStartEnabled"
        Me.chkCATAlphaUpdateOnStartEnabled.Size = New System.Drawing.Size(242, 17)
        Me.chkCATAlphaUpdateOnStartEnabled.TabIndex = 230
        Me.chkCATAlphaUpdateOnStartEnabled.Text = "Check for CAT Alpha Tester Updates on Start"
        Me.ttSettings.SetToolTip(Me.chkCATAlphaUpdateOnStartEnabled, resources.GetString("chkCATAlphaUpdateOnStartEnabled.ToolTip"))
        Me.chkCATAlphaUpdateOnStartEnabled.UseVisualStyleBackColor = True
        '
        'txtTimeFormat
        '
        Me.txtTimeFormat.Location = New System.Drawing.Point(114, 198)
        Me.txtTimeFormat.Name = "txtTimeFormat"
        Me.txtTimeFormat.Size = New System.Drawing.Size(162, 20)
        Me.txtTimeFormat.TabIndex = 229
        Me.txtTimeFormat.Text = "HH:mm:ss"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(43, 201)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(65, 13)
        Me.Label78.TabIndex = 228
        Me.Label78.Text = "Time Format"
        '
        'txtDateFormat
        '
        Me.txtDateFormat.Location = New System.Drawing.Point(114, 172)
        Me.txtDateFormat.Name = "txtDateFormat"
        Me.txtDateFormat.Size = New System.Drawing.Size(162, 20)
        Me.txtDateFormat.TabIndex = 227
        Me.txtDateFormat.Text = "yyyy-MM-dd"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(43, 175)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(65, 13)
        Me.Label79.TabIndex = 226
        Me.Label79.Text = "Date Format"
        '
        'txtDateTimeFormat
        '
        Me.txtDateTimeFormat.Location = New System.Drawing.Point(114, 146)
        Me.txtDateTimeFormat.Name = "txtDateTimeFormat"
        Me.txtDateTimeFormat.Size = New System.Drawing.Size(162, 20)
        Me.txtDateTimeFormat.TabIndex = 225
        Me.txtDateTimeFormat.Text = "yyyy-MM-dd HH:mm:ss"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(10, 149)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(100, 13)
        Me.Label80.TabIndex = 224
        Me.Label80.Text = "Date && Time Format"
        '
        'chkCATUpdateOnStartEnabled
        '
        Me.chkCATUpdateOnStartEnabled.AutoSize = True
        Me.chkCATUpdateOnStartEnabled.Location = New System.Drawing.Point(114, 30)
        Me.chkCATUpdateOnStartEnabled.Name = "chkCATUpdateOnStartEnabled"
        Me.chkCATUpdateOnStartEnabled.Size = New System.Drawing.Size(179, 17)
        Me.chkCATUpdateOnStartEnabled.TabIndex = 223
        Me.chkCATUpdateOnStartEnabled.Text = "Check for CAT Updates on Start"
        Me.chkCATUpdateOnStartEnabled.UseVisualStyleBackColor = True
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(514, 257)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(53, 13)
        Me.Label77.TabIndex = 222
        Me.Label77.Text = "second(s)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(514, 200)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(53, 13)
        Me.Label76.TabIndex = 221
        Me.Label76.Text = "second(s)"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(384, 313)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(80, 13)
        Me.Label74.TabIndex = 220
        Me.Label74.Text = "Player List Filter"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(354, 292)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(97, 13)
        Me.Label73.TabIndex = 219
        Me.Label73.Text = "When starting CAT"
        '
        'cmbPlayerListDefault
        '
        Me.cmbPlayerListDefault.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPlayerListDefault.FormattingEnabled = True
        Me.cmbPlayerListDefault.Items.AddRange(New Object() {"All", "Online", "Offline", "Alive", "Dead"})
        Me.cmbPlayerListDefault.Location = New System.Drawing.Point(470, 310)
        Me.cmbPlayerListDefault.Name = "cmbPlayerListDefault"
        Me.cmbPlayerListDefault.Size = New System.Drawing.Size(75, 21)
        Me.cmbPlayerListDefault.TabIndex = 218
        '
        'chkPlayerChatAutoRefresh
        '
        Me.chkPlayerChatAutoRefresh.AutoSize = True
        Me.chkPlayerChatAutoRefresh.Location = New System.Drawing.Point(387, 232)
        Me.chkPlayerChatAutoRefresh.Name = "chkPlayerChatAutoRefresh"
        Me.chkPlayerChatAutoRefresh.Size = New System.Drawing.Size(145, 17)
        Me.chkPlayerChatAutoRefresh.TabIndex = 215
        Me.chkPlayerChatAutoRefresh.Text = "Player Chat Auto Refresh"
        Me.chkPlayerChatAutoRefresh.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(406, 257)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(34, 13)
        Me.Label72.TabIndex = 217
        Me.Label72.Text = "Every"
        '
        'nudPlayerChatRefreshInterval
        '
        Me.nudPlayerChatRefreshInterval.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudPlayerChatRefreshInterval.Location = New System.Drawing.Point(446, 255)
        Me.nudPlayerChatRefreshInterval.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.nudPlayerChatRefreshInterval.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudPlayerChatRefreshInterval.Name = "nudPlayerChatRefreshInterval"
        Me.nudPlayerChatRefreshInterval.Size = New System.Drawing.Size(62, 20)
        Me.nudPlayerChatRefreshInterval.TabIndex = 216
        Me.nudPlayerChatRefreshInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudPlayerChatRefreshInterval.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'chkPlayerListAutoRefresh
        '
        Me.chkPlayerListAutoRefresh.AutoSize = True
        Me.chkPlayerListAutoRefresh.Location = New System.Drawing.Point(387, 174)
        Me.chkPlayerListAutoRefresh.Name = "chkPlayerListAutoRefresh"
        Me.chkPlayerListAutoRefresh.Size = New System.Drawing.Size(139, 17)
        Me.chkPlayerListAutoRefresh.TabIndex = 212
        Me.chkPlayerListAutoRefresh.Text = "Player List Auto Refresh"
        Me.chkPlayerListAutoRefresh.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(406, 199)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(34, 13)
        Me.Label71.TabIndex = 214
        Me.Label71.Text = "Every"
        '
        'nudPlayerListRefreshInterval
        '
        Me.nudPlayerListRefreshInterval.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudPlayerListRefreshInterval.Location = New System.Drawing.Point(446, 197)
        Me.nudPlayerListRefreshInterval.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.nudPlayerListRefreshInterval.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudPlayerListRefreshInterval.Name = "nudPlayerListRefreshInterval"
        Me.nudPlayerListRefreshInterval.Size = New System.Drawing.Size(62, 20)
        Me.nudPlayerListRefreshInterval.TabIndex = 213
        Me.nudPlayerListRefreshInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudPlayerListRefreshInterval.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'chkMin2Tray
        '
        Me.chkMin2Tray.AutoSize = True
        Me.chkMin2Tray.Location = New System.Drawing.Point(114, 85)
        Me.chkMin2Tray.Name = "chkMin2Tray"
        Me.chkMin2Tray.Size = New System.Drawing.Size(102, 17)
        Me.chkMin2Tray.TabIndex = 1
        Me.chkMin2Tray.Text = "Minimize to Tray"
        Me.chkMin2Tray.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(510, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 206
        Me.Label2.Text = "minute(s)"
        '
        'chkHealthCheckEnabled
        '
        Me.chkHealthCheckEnabled.AutoSize = True
        Me.chkHealthCheckEnabled.Location = New System.Drawing.Point(387, 116)
        Me.chkHealthCheckEnabled.Name = "chkHealthCheckEnabled"
        Me.chkHealthCheckEnabled.Size = New System.Drawing.Size(133, 17)
        Me.chkHealthCheckEnabled.TabIndex = 6
        Me.chkHealthCheckEnabled.Text = "Health Check Enabled"
        Me.chkHealthCheckEnabled.UseVisualStyleBackColor = True
        '
        'chkUpdateCheckImmediate
        '
        Me.chkUpdateCheckImmediate.AutoSize = True
        Me.chkUpdateCheckImmediate.Location = New System.Drawing.Point(409, 79)
        Me.chkUpdateCheckImmediate.Name = "chkUpdateCheckImmediate"
        Me.chkUpdateCheckImmediate.Size = New System.Drawing.Size(119, 17)
        Me.chkUpdateCheckImmediate.TabIndex = 5
        Me.chkUpdateCheckImmediate.Text = "Update Immediately"
        Me.ttSettings.SetToolTip(Me.chkUpdateCheckImmediate, "Update the server as soon as as new patch is detected, otherwise, wait for no pla" &
        "yers to be online, then patch.")
        Me.chkUpdateCheckImmediate.UseVisualStyleBackColor = True
        '
        'chkStartWithWindows
        '
        Me.chkStartWithWindows.AutoSize = True
        Me.chkStartWithWindows.Location = New System.Drawing.Point(114, 115)
        Me.chkStartWithWindows.Name = "chkStartWithWindows"
        Me.chkStartWithWindows.Size = New System.Drawing.Size(117, 17)
        Me.chkStartWithWindows.TabIndex = 2
        Me.chkStartWithWindows.Text = "Start with Windows"
        Me.chkStartWithWindows.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(406, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 205
        Me.Label1.Text = "Every"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(406, 141)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 211
        Me.Label4.Text = "Every"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(514, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 210
        Me.Label5.Text = "minute(s)"
        '
        'chkUpdateCheckEnabled
        '
        Me.chkUpdateCheckEnabled.AutoSize = True
        Me.chkUpdateCheckEnabled.Location = New System.Drawing.Point(387, 30)
        Me.chkUpdateCheckEnabled.Name = "chkUpdateCheckEnabled"
        Me.chkUpdateCheckEnabled.Size = New System.Drawing.Size(200, 17)
        Me.chkUpdateCheckEnabled.TabIndex = 3
        Me.chkUpdateCheckEnabled.Text = "Automatically Check For CE Updates"
        Me.chkUpdateCheckEnabled.UseVisualStyleBackColor = True
        '
        'nudUpdateCheckMinutes
        '
        Me.nudUpdateCheckMinutes.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudUpdateCheckMinutes.Location = New System.Drawing.Point(446, 53)
        Me.nudUpdateCheckMinutes.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.nudUpdateCheckMinutes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudUpdateCheckMinutes.Name = "nudUpdateCheckMinutes"
        Me.nudUpdateCheckMinutes.Size = New System.Drawing.Size(58, 20)
        Me.nudUpdateCheckMinutes.TabIndex = 4
        Me.nudUpdateCheckMinutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudUpdateCheckMinutes.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'nudHealthCheckInterval
        '
        Me.nudHealthCheckInterval.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudHealthCheckInterval.Location = New System.Drawing.Point(446, 139)
        Me.nudHealthCheckInterval.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.nudHealthCheckInterval.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudHealthCheckInterval.Name = "nudHealthCheckInterval"
        Me.nudHealthCheckInterval.Size = New System.Drawing.Size(62, 20)
        Me.nudHealthCheckInterval.TabIndex = 7
        Me.nudHealthCheckInterval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nudHealthCheckInterval.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'tpPVPAvatars
        '
        Me.tpPVPAvatars.Controls.Add(Me.dtpAvatarWeekendEnd)
        Me.tpPVPAvatars.Controls.Add(Me.Label87)
        Me.tpPVPAvatars.Controls.Add(Me.Label88)
        Me.tpPVPAvatars.Controls.Add(Me.dtpAvatarWeekendStart)
        Me.tpPVPAvatars.Controls.Add(Me.dtpAvatarWeekdayEnd)
        Me.tpPVPAvatars.Controls.Add(Me.Label89)
        Me.tpPVPAvatars.Controls.Add(Me.Label90)
        Me.tpPVPAvatars.Controls.Add(Me.dtpAvatarWeekdayStart)
        Me.tpPVPAvatars.Controls.Add(Me.dtpBuildingWeekendEnd)
        Me.tpPVPAvatars.Controls.Add(Me.Label83)
        Me.tpPVPAvatars.Controls.Add(Me.Label84)
        Me.tpPVPAvatars.Controls.Add(Me.dtpBuildingWeekendStart)
        Me.tpPVPAvatars.Controls.Add(Me.dtpBuildingWeekdayEnd)
        Me.tpPVPAvatars.Controls.Add(Me.Label85)
        Me.tpPVPAvatars.Controls.Add(Me.Label86)
        Me.tpPVPAvatars.Controls.Add(Me.dtpBuildingWeekdayStart)
        Me.tpPVPAvatars.Controls.Add(Me.dtpPVPWeekendEnd)
        Me.tpPVPAvatars.Controls.Add(Me.Label81)
        Me.tpPVPAvatars.Controls.Add(Me.Label82)
        Me.tpPVPAvatars.Controls.Add(Me.dtpPVPWeekendStart)
        Me.tpPVPAvatars.Controls.Add(Me.dtpPVPWeekdayEnd)
        Me.tpPVPAvatars.Controls.Add(Me.Label58)
        Me.tpPVPAvatars.Controls.Add(Me.Label51)
        Me.tpPVPAvatars.Controls.Add(Me.dtpPVPWeekdayStart)
        Me.tpPVPAvatars.Controls.Add(Me.chkRestrictAvatarSummoningEnabled)
        Me.tpPVPAvatars.Controls.Add(Me.chkRestrictPVPBuildingEnabled)
        Me.tpPVPAvatars.Controls.Add(Me.chkRestrictPVPEnabled)
        Me.tpPVPAvatars.Location = New System.Drawing.Point(4, 22)
        Me.tpPVPAvatars.Name = "tpPVPAvatars"
        Me.tpPVPAvatars.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPVPAvatars.Size = New System.Drawing.Size(1146, 591)
        Me.tpPVPAvatars.TabIndex = 4
        Me.tpPVPAvatars.Text = "PVP & Avatars"
        Me.tpPVPAvatars.UseVisualStyleBackColor = True
        '
        'dtpAvatarWeekendEnd
        '
        Me.dtpAvatarWeekendEnd.CustomFormat = "HH:mm"
        Me.dtpAvatarWeekendEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAvatarWeekendEnd.Location = New System.Drawing.Point(543, 162)
        Me.dtpAvatarWeekendEnd.Name = "dtpAvatarWeekendEnd"
        Me.dtpAvatarWeekendEnd.ShowUpDown = True
        Me.dtpAvatarWeekendEnd.Size = New System.Drawing.Size(59, 20)
        Me.dtpAvatarWeekendEnd.TabIndex = 27
        Me.dtpAvatarWeekendEnd.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(459, 168)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(76, 13)
        Me.Label87.TabIndex = 26
        Me.Label87.Text = "Weekend End"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(459, 142)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(79, 13)
        Me.Label88.TabIndex = 25
        Me.Label88.Text = "Weekend Start"
        '
        'dtpAvatarWeekendStart
        '
        Me.dtpAvatarWeekendStart.CustomFormat = "HH:mm"
        Me.dtpAvatarWeekendStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAvatarWeekendStart.Location = New System.Drawing.Point(543, 136)
        Me.dtpAvatarWeekendStart.Name = "dtpAvatarWeekendStart"
        Me.dtpAvatarWeekendStart.ShowUpDown = True
        Me.dtpAvatarWeekendStart.Size = New System.Drawing.Size(59, 20)
        Me.dtpAvatarWeekendStart.TabIndex = 24
        Me.dtpAvatarWeekendStart.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'dtpAvatarWeekdayEnd
        '
        Me.dtpAvatarWeekdayEnd.CustomFormat = "HH:mm"
        Me.dtpAvatarWeekdayEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAvatarWeekdayEnd.Location = New System.Drawing.Point(543, 96)
        Me.dtpAvatarWeekdayEnd.Name = "dtpAvatarWeekdayEnd"
        Me.dtpAvatarWeekdayEnd.ShowUpDown = True
        Me.dtpAvatarWeekdayEnd.Size = New System.Drawing.Size(59, 20)
        Me.dtpAvatarWeekdayEnd.TabIndex = 23
        Me.dtpAvatarWeekdayEnd.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(459, 102)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(75, 13)
        Me.Label89.TabIndex = 22
        Me.Label89.Text = "Weekday End"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(459, 76)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(78, 13)
        Me.Label90.TabIndex = 21
        Me.Label90.Text = "Weekday Start"
        '
        'dtpAvatarWeekdayStart
        '
        Me.dtpAvatarWeekdayStart.CustomFormat = "HH:mm"
        Me.dtpAvatarWeekdayStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpAvatarWeekdayStart.Location = New System.Drawing.Point(543, 70)
        Me.dtpAvatarWeekdayStart.Name = "dtpAvatarWeekdayStart"
        Me.dtpAvatarWeekdayStart.ShowUpDown = True
        Me.dtpAvatarWeekdayStart.Size = New System.Drawing.Size(59, 20)
        Me.dtpAvatarWeekdayStart.TabIndex = 20
        Me.dtpAvatarWeekdayStart.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'dtpBuildingWeekendEnd
        '
        Me.dtpBuildingWeekendEnd.CustomFormat = "HH:mm"
        Me.dtpBuildingWeekendEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBuildingWeekendEnd.Location = New System.Drawing.Point(312, 163)
        Me.dtpBuildingWeekendEnd.Name = "dtpBuildingWeekendEnd"
        Me.dtpBuildingWeekendEnd.ShowUpDown = True
        Me.dtpBuildingWeekendEnd.Size = New System.Drawing.Size(59, 20)
        Me.dtpBuildingWeekendEnd.TabIndex = 19
        Me.dtpBuildingWeekendEnd.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(228, 169)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(76, 13)
        Me.Label83.TabIndex = 18
        Me.Label83.Text = "Weekend End"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(228, 143)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(79, 13)
        Me.Label84.TabIndex = 17
        Me.Label84.Text = "Weekend Start"
        '
        'dtpBuildingWeekendStart
        '
        Me.dtpBuildingWeekendStart.CustomFormat = "HH:mm"
        Me.dtpBuildingWeekendStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBuildingWeekendStart.Location = New System.Drawing.Point(312, 137)
        Me.dtpBuildingWeekendStart.Name = "dtpBuildingWeekendStart"
        Me.dtpBuildingWeekendStart.ShowUpDown = True
        Me.dtpBuildingWeekendStart.Size = New System.Drawing.Size(59, 20)
        Me.dtpBuildingWeekendStart.TabIndex = 16
        Me.dtpBuildingWeekendStart.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'dtpBuildingWeekdayEnd
        '
        Me.dtpBuildingWeekdayEnd.CustomFormat = "HH:mm"
        Me.dtpBuildingWeekdayEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBuildingWeekdayEnd.Location = New System.Drawing.Point(312, 96)
        Me.dtpBuildingWeekdayEnd.Name = "dtpBuildingWeekdayEnd"
        Me.dtpBuildingWeekdayEnd.ShowUpDown = True
        Me.dtpBuildingWeekdayEnd.Size = New System.Drawing.Size(59, 20)
        Me.dtpBuildingWeekdayEnd.TabIndex = 15
        Me.dtpBuildingWeekdayEnd.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(228, 102)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(75, 13)
        Me.Label85.TabIndex = 14
        Me.Label85.Text = "Weekday End"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(228, 76)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(78, 13)
        Me.Label86.TabIndex = 13
        Me.Label86.Text = "Weekday Start"
        '
        'dtpBuildingWeekdayStart
        '
        Me.dtpBuildingWeekdayStart.CustomFormat = "HH:mm"
        Me.dtpBuildingWeekdayStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBuildingWeekdayStart.Location = New System.Drawing.Point(312, 70)
        Me.dtpBuildingWeekdayStart.Name = "dtpBuildingWeekdayStart"
        Me.dtpBuildingWeekdayStart.ShowUpDown = True
        Me.dtpBuildingWeekdayStart.Size = New System.Drawing.Size(59, 20)
        Me.dtpBuildingWeekdayStart.TabIndex = 12
        Me.dtpBuildingWeekdayStart.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'dtpPVPWeekendEnd
        '
        Me.dtpPVPWeekendEnd.CustomFormat = "HH:mm"
        Me.dtpPVPWeekendEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPVPWeekendEnd.Location = New System.Drawing.Point(107, 164)
        Me.dtpPVPWeekendEnd.Name = "dtpPVPWeekendEnd"
        Me.dtpPVPWeekendEnd.ShowUpDown = True
        Me.dtpPVPWeekendEnd.Size = New System.Drawing.Size(59, 20)
        Me.dtpPVPWeekendEnd.TabIndex = 11
        Me.dtpPVPWeekendEnd.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(23, 170)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(76, 13)
        Me.Label81.TabIndex = 10
        Me.Label81.Text = "Weekend End"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(23, 144)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(79, 13)
        Me.Label82.TabIndex = 9
        Me.Label82.Text = "Weekend Start"
        '
        'dtpPVPWeekendStart
        '
        Me.dtpPVPWeekendStart.CustomFormat = "HH:mm"
        Me.dtpPVPWeekendStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPVPWeekendStart.Location = New System.Drawing.Point(107, 138)
        Me.dtpPVPWeekendStart.Name = "dtpPVPWeekendStart"
        Me.dtpPVPWeekendStart.ShowUpDown = True
        Me.dtpPVPWeekendStart.Size = New System.Drawing.Size(59, 20)
        Me.dtpPVPWeekendStart.TabIndex = 8
        Me.dtpPVPWeekendStart.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'dtpPVPWeekdayEnd
        '
        Me.dtpPVPWeekdayEnd.CustomFormat = "HH:mm"
        Me.dtpPVPWeekdayEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPVPWeekdayEnd.Location = New System.Drawing.Point(107, 97)
        Me.dtpPVPWeekdayEnd.Name = "dtpPVPWeekdayEnd"
        Me.dtpPVPWeekdayEnd.ShowUpDown = True
        Me.dtpPVPWeekdayEnd.Size = New System.Drawing.Size(59, 20)
        Me.dtpPVPWeekdayEnd.TabIndex = 7
        Me.dtpPVPWeekdayEnd.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(23, 103)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(75, 13)
        Me.Label58.TabIndex = 6
        Me.Label58.Text = "Weekday End"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(23, 77)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(78, 13)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "Weekday Start"
        '
        'dtpPVPWeekdayStart
        '
        Me.dtpPVPWeekdayStart.CustomFormat = "HH:mm"
        Me.dtpPVPWeekdayStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPVPWeekdayStart.Location = New System.Drawing.Point(107, 71)
        Me.dtpPVPWeekdayStart.Name = "dtpPVPWeekdayStart"
        Me.dtpPVPWeekdayStart.ShowUpDown = True
        Me.dtpPVPWeekdayStart.Size = New System.Drawing.Size(59, 20)
        Me.dtpPVPWeekdayStart.TabIndex = 4
        Me.dtpPVPWeekdayStart.Value = New Date(2017, 3, 7, 0, 0, 0, 0)
        '
        'chkRestrictAvatarSummoningEnabled
        '
        Me.chkRestrictAvatarSummoningEnabled.AutoSize = True
        Me.chkRestrictAvatarSummoningEnabled.Location = New System.Drawing.Point(462, 47)
        Me.chkRestrictAvatarSummoningEnabled.Name = "chkRestrictAvatarSummoningEnabled"
        Me.chkRestrictAvatarSummoningEnabled.Size = New System.Drawing.Size(180, 17)
        Me.chkRestrictAvatarSummoningEnabled.TabIndex = 3
        Me.chkRestrictAvatarSummoningEnabled.Text = "Restrict Avatar Summoning Time"
        Me.chkRestrictAvatarSummoningEnabled.UseVisualStyleBackColor = True
        '
        'chkRestrictPVPBuildingEnabled
        '
        Me.chkRestrictPVPBuildingEnabled.AutoSize = True
        Me.chkRestrictPVPBuildingEnabled.Location = New System.Drawing.Point(231, 47)
        Me.chkRestrictPVPBuildingEnabled.Name = "chkRestrictPVPBuildingEnabled"
        Me.chkRestrictPVPBuildingEnabled.Size = New System.Drawing.Size(195, 17)
        Me.chkRestrictPVPBuildingEnabled.TabIndex = 2
        Me.chkRestrictPVPBuildingEnabled.Text = "Restrict PVP Building Damage Time"
        Me.chkRestrictPVPBuildingEnabled.UseVisualStyleBackColor = True
        '
        'chkRestrictPVPEnabled
        '
        Me.chkRestrictPVPEnabled.AutoSize = True
        Me.chkRestrictPVPEnabled.Location = New System.Drawing.Point(26, 48)
        Me.chkRestrictPVPEnabled.Name = "chkRestrictPVPEnabled"
        Me.chkRestrictPVPEnabled.Size = New System.Drawing.Size(112, 17)
        Me.chkRestrictPVPEnabled.TabIndex = 0
        Me.chkRestrictPVPEnabled.Text = "Restrict PVP Time"
        Me.chkRestrictPVPEnabled.UseVisualStyleBackColor = True
        '
        'tpStructures
        '
        Me.tpStructures.Controls.Add(Me.GroupBox9)
        Me.tpStructures.Controls.Add(Me.GroupBox7)
        Me.tpStructures.Controls.Add(Me.GroupBox6)
        Me.tpStructures.Location = New System.Drawing.Point(4, 22)
        Me.tpStructures.Name = "tpStructures"
        Me.tpStructures.Padding = New System.Windows.Forms.Padding(3)
        Me.tpStructures.Size = New System.Drawing.Size(1146, 591)
        Me.tpStructures.TabIndex = 5
        Me.tpStructures.Text = "Misc"
        Me.tpStructures.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.nudLocalChatRadius)
        Me.GroupBox9.Controls.Add(Me.chkChatHasGlobal)
        Me.GroupBox9.Controls.Add(Me.Label104)
        Me.GroupBox9.Controls.Add(Me.nudMaxMessageLength)
        Me.GroupBox9.Controls.Add(Me.Label103)
        Me.GroupBox9.Location = New System.Drawing.Point(825, 22)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(302, 165)
        Me.GroupBox9.TabIndex = 247
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Chat"
        '
        'nudLocalChatRadius
        '
        Me.nudLocalChatRadius.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudLocalChatRadius.Location = New System.Drawing.Point(160, 36)
        Me.nudLocalChatRadius.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudLocalChatRadius.Name = "nudLocalChatRadius"
        Me.nudLocalChatRadius.Size = New System.Drawing.Size(103, 20)
        Me.nudLocalChatRadius.TabIndex = 242
        Me.nudLocalChatRadius.Value = New Decimal(New Integer() {5000, 0, 0, 0})
        '
        'chkChatHasGlobal
        '
        Me.chkChatHasGlobal.AutoSize = True
        Me.chkChatHasGlobal.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkChatHasGlobal.Location = New System.Drawing.Point(73, 88)
        Me.chkChatHasGlobal.Name = "chkChatHasGlobal"
        Me.chkChatHasGlobal.Size = New System.Drawing.Size(101, 17)
        Me.chkChatHasGlobal.TabIndex = 246
        Me.chkChatHasGlobal.Text = "Chat has Global"
        Me.chkChatHasGlobal.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(59, 36)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(95, 16)
        Me.Label104.TabIndex = 243
        Me.Label104.Text = "Local Chat Radius"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudMaxMessageLength
        '
        Me.nudMaxMessageLength.Cursor = System.Windows.Forms.Cursors.Default
        Me.nudMaxMessageLength.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudMaxMessageLength.Location = New System.Drawing.Point(160, 62)
        Me.nudMaxMessageLength.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        Me.nudMaxMessageLength.Name = "nudMaxMessageLength"
        Me.nudMaxMessageLength.Size = New System.Drawing.Size(103, 20)
        Me.nudMaxMessageLength.TabIndex = 244
        Me.nudMaxMessageLength.Value = New Decimal(New Integer() {512, 0, 0, 0})
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(44, 62)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(110, 16)
        Me.Label103.TabIndex = 245
        Me.Label103.Text = "Max Message Length"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.Label48)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.Label54)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.cmbPathFollowingAvoidanceMode)
        Me.GroupBox7.Controls.Add(Me.Label47)
        Me.GroupBox7.Controls.Add(Me.chkValidatePhysNavWalkwithRaycast)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.chkPathFollowingSendsAngularVelocity)
        Me.GroupBox7.Controls.Add(Me.nudWeaponEffectBounds)
        Me.GroupBox7.Controls.Add(Me.chkRotateTargetSendsAngularVelocity)
        Me.GroupBox7.Controls.Add(Me.nudNPCUnarmedStepBack)
        Me.GroupBox7.Controls.Add(Me.chkClipVelocityNavmesh)
        Me.GroupBox7.Controls.Add(Me.nudTargetPredictionMax)
        Me.GroupBox7.Controls.Add(Me.chkEnforceRotationRateInCombat)
        Me.GroupBox7.Controls.Add(Me.nudTargetPredictionAllow)
        Me.GroupBox7.Controls.Add(Me.chkEnforceRotationRateRoaming)
        Me.GroupBox7.Controls.Add(Me.nudMaxAggroRange)
        Me.GroupBox7.Controls.Add(Me.nudLocalNavmeshVisualFrequency)
        Me.GroupBox7.Controls.Add(Me.nudLandClaimRadius)
        Me.GroupBox7.Controls.Add(Me.nudConciousDamage)
        Me.GroupBox7.Controls.Add(Me.nudItemConversion)
        Me.GroupBox7.Controls.Add(Me.Label64)
        Me.GroupBox7.Controls.Add(Me.nudUnconciousTime)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Location = New System.Drawing.Point(19, 22)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(480, 476)
        Me.GroupBox7.TabIndex = 225
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Misc"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(111, 29)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(120, 16)
        Me.Label42.TabIndex = 175
        Me.Label42.Text = "Weapon Effect Bounds"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(101, 56)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(130, 16)
        Me.Label48.TabIndex = 176
        Me.Label48.Text = "NPC Unarmed Step Back"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(72, 86)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(159, 16)
        Me.Label45.TabIndex = 177
        Me.Label45.Text = "Target Prediction Max Seconds"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(14, 113)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(217, 16)
        Me.Label54.TabIndex = 178
        Me.Label54.Text = "Target Prediciton Allow Seconds for Attack"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(137, 135)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(94, 16)
        Me.Label53.TabIndex = 179
        Me.Label53.Text = "Max Aggro Range"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPathFollowingAvoidanceMode
        '
        Me.cmbPathFollowingAvoidanceMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPathFollowingAvoidanceMode.FormattingEnabled = True
        Me.cmbPathFollowingAvoidanceMode.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.cmbPathFollowingAvoidanceMode.Location = New System.Drawing.Point(237, 429)
        Me.cmbPathFollowingAvoidanceMode.Name = "cmbPathFollowingAvoidanceMode"
        Me.cmbPathFollowingAvoidanceMode.Size = New System.Drawing.Size(121, 21)
        Me.cmbPathFollowingAvoidanceMode.TabIndex = 49
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(69, 430)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(162, 16)
        Me.Label47.TabIndex = 209
        Me.Label47.Text = "Path Following Avoidance Mode"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkValidatePhysNavWalkwithRaycast
        '
        Me.chkValidatePhysNavWalkwithRaycast.AutoSize = True
        Me.chkValidatePhysNavWalkwithRaycast.Location = New System.Drawing.Point(237, 406)
        Me.chkValidatePhysNavWalkwithRaycast.Name = "chkValidatePhysNavWalkwithRaycast"
        Me.chkValidatePhysNavWalkwithRaycast.Size = New System.Drawing.Size(205, 17)
        Me.chkValidatePhysNavWalkwithRaycast.TabIndex = 48
        Me.chkValidatePhysNavWalkwithRaycast.Text = "Validate Phys Nav Walk with Raycast"
        Me.chkValidatePhysNavWalkwithRaycast.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(117, 161)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(114, 16)
        Me.Label50.TabIndex = 180
        Me.Label50.Text = "Land Claim Radius"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(140, 187)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(91, 16)
        Me.Label59.TabIndex = 181
        Me.Label59.Text = "Item Conversion"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(134, 213)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(97, 16)
        Me.Label57.TabIndex = 182
        Me.Label57.Text = "Unconscious Time"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkPathFollowingSendsAngularVelocity
        '
        Me.chkPathFollowingSendsAngularVelocity.AutoSize = True
        Me.chkPathFollowingSendsAngularVelocity.Location = New System.Drawing.Point(237, 383)
        Me.chkPathFollowingSendsAngularVelocity.Name = "chkPathFollowingSendsAngularVelocity"
        Me.chkPathFollowingSendsAngularVelocity.Size = New System.Drawing.Size(207, 17)
        Me.chkPathFollowingSendsAngularVelocity.TabIndex = 47
        Me.chkPathFollowingSendsAngularVelocity.Text = "Path Following Sends Angular Velocity"
        Me.chkPathFollowingSendsAngularVelocity.UseVisualStyleBackColor = True
        '
        'nudWeaponEffectBounds
        '
        Me.nudWeaponEffectBounds.DecimalPlaces = 6
        Me.nudWeaponEffectBounds.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudWeaponEffectBounds.Location = New System.Drawing.Point(237, 29)
        Me.nudWeaponEffectBounds.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudWeaponEffectBounds.Name = "nudWeaponEffectBounds"
        Me.nudWeaponEffectBounds.Size = New System.Drawing.Size(103, 20)
        Me.nudWeaponEffectBounds.TabIndex = 33
        Me.nudWeaponEffectBounds.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'chkRotateTargetSendsAngularVelocity
        '
        Me.chkRotateTargetSendsAngularVelocity.AutoSize = True
        Me.chkRotateTargetSendsAngularVelocity.Location = New System.Drawing.Point(237, 360)
        Me.chkRotateTargetSendsAngularVelocity.Name = "chkRotateTargetSendsAngularVelocity"
        Me.chkRotateTargetSendsAngularVelocity.Size = New System.Drawing.Size(216, 17)
        Me.chkRotateTargetSendsAngularVelocity.TabIndex = 46
        Me.chkRotateTargetSendsAngularVelocity.Text = "Rotate to Target Sends Angular Velocity"
        Me.chkRotateTargetSendsAngularVelocity.UseVisualStyleBackColor = True
        '
        'nudNPCUnarmedStepBack
        '
        Me.nudNPCUnarmedStepBack.DecimalPlaces = 6
        Me.nudNPCUnarmedStepBack.Location = New System.Drawing.Point(237, 56)
        Me.nudNPCUnarmedStepBack.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNPCUnarmedStepBack.Name = "nudNPCUnarmedStepBack"
        Me.nudNPCUnarmedStepBack.Size = New System.Drawing.Size(103, 20)
        Me.nudNPCUnarmedStepBack.TabIndex = 34
        Me.nudNPCUnarmedStepBack.Value = New Decimal(New Integer() {400, 0, 0, 0})
        '
        'chkClipVelocityNavmesh
        '
        Me.chkClipVelocityNavmesh.AutoSize = True
        Me.chkClipVelocityNavmesh.Location = New System.Drawing.Point(237, 337)
        Me.chkClipVelocityNavmesh.Name = "chkClipVelocityNavmesh"
        Me.chkClipVelocityNavmesh.Size = New System.Drawing.Size(132, 17)
        Me.chkClipVelocityNavmesh.TabIndex = 45
        Me.chkClipVelocityNavmesh.Text = "Clip Velocity NavMesh"
        Me.chkClipVelocityNavmesh.UseVisualStyleBackColor = True
        '
        'nudTargetPredictionMax
        '
        Me.nudTargetPredictionMax.DecimalPlaces = 6
        Me.nudTargetPredictionMax.Location = New System.Drawing.Point(237, 82)
        Me.nudTargetPredictionMax.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudTargetPredictionMax.Name = "nudTargetPredictionMax"
        Me.nudTargetPredictionMax.Size = New System.Drawing.Size(103, 20)
        Me.nudTargetPredictionMax.TabIndex = 35
        Me.nudTargetPredictionMax.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkEnforceRotationRateInCombat
        '
        Me.chkEnforceRotationRateInCombat.AutoSize = True
        Me.chkEnforceRotationRateInCombat.Location = New System.Drawing.Point(237, 314)
        Me.chkEnforceRotationRateInCombat.Name = "chkEnforceRotationRateInCombat"
        Me.chkEnforceRotationRateInCombat.Size = New System.Drawing.Size(182, 17)
        Me.chkEnforceRotationRateInCombat.TabIndex = 44
        Me.chkEnforceRotationRateInCombat.Text = "Enforce Rotation Rate in Combat"
        Me.chkEnforceRotationRateInCombat.UseVisualStyleBackColor = True
        '
        'nudTargetPredictionAllow
        '
        Me.nudTargetPredictionAllow.DecimalPlaces = 6
        Me.nudTargetPredictionAllow.Location = New System.Drawing.Point(237, 109)
        Me.nudTargetPredictionAllow.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudTargetPredictionAllow.Name = "nudTargetPredictionAllow"
        Me.nudTargetPredictionAllow.Size = New System.Drawing.Size(103, 20)
        Me.nudTargetPredictionAllow.TabIndex = 36
        Me.nudTargetPredictionAllow.Value = New Decimal(New Integer() {4, 0, 0, 65536})
        '
        'chkEnforceRotationRateRoaming
        '
        Me.chkEnforceRotationRateRoaming.AutoSize = True
        Me.chkEnforceRotationRateRoaming.Location = New System.Drawing.Point(237, 291)
        Me.chkEnforceRotationRateRoaming.Name = "chkEnforceRotationRateRoaming"
        Me.chkEnforceRotationRateRoaming.Size = New System.Drawing.Size(177, 17)
        Me.chkEnforceRotationRateRoaming.TabIndex = 43
        Me.chkEnforceRotationRateRoaming.Text = "Enforce Rotation Rate Roaming"
        Me.chkEnforceRotationRateRoaming.UseVisualStyleBackColor = True
        '
        'nudMaxAggroRange
        '
        Me.nudMaxAggroRange.DecimalPlaces = 6
        Me.nudMaxAggroRange.Location = New System.Drawing.Point(237, 135)
        Me.nudMaxAggroRange.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudMaxAggroRange.Name = "nudMaxAggroRange"
        Me.nudMaxAggroRange.Size = New System.Drawing.Size(103, 20)
        Me.nudMaxAggroRange.TabIndex = 37
        Me.nudMaxAggroRange.Value = New Decimal(New Integer() {9000, 0, 0, 0})
        '
        'nudLocalNavmeshVisualFrequency
        '
        Me.nudLocalNavmeshVisualFrequency.DecimalPlaces = 6
        Me.nudLocalNavmeshVisualFrequency.Location = New System.Drawing.Point(237, 265)
        Me.nudLocalNavmeshVisualFrequency.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudLocalNavmeshVisualFrequency.Minimum = New Decimal(New Integer() {100000, 0, 0, -2147483648})
        Me.nudLocalNavmeshVisualFrequency.Name = "nudLocalNavmeshVisualFrequency"
        Me.nudLocalNavmeshVisualFrequency.Size = New System.Drawing.Size(103, 20)
        Me.nudLocalNavmeshVisualFrequency.TabIndex = 42
        Me.nudLocalNavmeshVisualFrequency.Value = New Decimal(New Integer() {1, 0, 0, -2147483648})
        '
        'nudLandClaimRadius
        '
        Me.nudLandClaimRadius.DecimalPlaces = 6
        Me.nudLandClaimRadius.Location = New System.Drawing.Point(237, 161)
        Me.nudLandClaimRadius.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudLandClaimRadius.Name = "nudLandClaimRadius"
        Me.nudLandClaimRadius.Size = New System.Drawing.Size(103, 20)
        Me.nudLandClaimRadius.TabIndex = 38
        Me.nudLandClaimRadius.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudConciousDamage
        '
        Me.nudConciousDamage.DecimalPlaces = 6
        Me.nudConciousDamage.Location = New System.Drawing.Point(237, 239)
        Me.nudConciousDamage.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudConciousDamage.Name = "nudConciousDamage"
        Me.nudConciousDamage.Size = New System.Drawing.Size(103, 20)
        Me.nudConciousDamage.TabIndex = 41
        Me.nudConciousDamage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nudItemConversion
        '
        Me.nudItemConversion.DecimalPlaces = 6
        Me.nudItemConversion.Location = New System.Drawing.Point(237, 187)
        Me.nudItemConversion.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudItemConversion.Name = "nudItemConversion"
        Me.nudItemConversion.Size = New System.Drawing.Size(103, 20)
        Me.nudItemConversion.TabIndex = 39
        Me.nudItemConversion.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(58, 265)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(173, 16)
        Me.Label64.TabIndex = 192
        Me.Label64.Text = "Local Navmesh Visual Frequency"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudUnconciousTime
        '
        Me.nudUnconciousTime.DecimalPlaces = 6
        Me.nudUnconciousTime.Location = New System.Drawing.Point(237, 213)
        Me.nudUnconciousTime.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudUnconciousTime.Name = "nudUnconciousTime"
        Me.nudUnconciousTime.Size = New System.Drawing.Size(103, 20)
        Me.nudUnconciousTime.TabIndex = 40
        Me.nudUnconciousTime.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(114, 239)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(117, 16)
        Me.Label56.TabIndex = 191
        Me.Label56.Text = "Conciousness Damage"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.nudLQAVPFadeTime)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.chkLQAVPEnabled)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.nudLQAVPUseTime)
        Me.GroupBox6.Controls.Add(Me.cmbLQAVPMethod)
        Me.GroupBox6.Controls.Add(Me.nudLQAVPnetworkSimSmoothRotationTime)
        Me.GroupBox6.Location = New System.Drawing.Point(517, 22)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(292, 166)
        Me.GroupBox6.TabIndex = 224
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "LQAVP"
        '
        'nudLQAVPFadeTime
        '
        Me.nudLQAVPFadeTime.DecimalPlaces = 6
        Me.nudLQAVPFadeTime.Location = New System.Drawing.Point(166, 42)
        Me.nudLQAVPFadeTime.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudLQAVPFadeTime.Name = "nudLQAVPFadeTime"
        Me.nudLQAVPFadeTime.Size = New System.Drawing.Size(103, 20)
        Me.nudLQAVPFadeTime.TabIndex = 29
        Me.nudLQAVPFadeTime.Value = New Decimal(New Integer() {10, 0, 0, 131072})
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(60, 42)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(100, 16)
        Me.Label61.TabIndex = 195
        Me.Label61.Text = "LQAVP Fade Time"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(60, 93)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(100, 16)
        Me.Label60.TabIndex = 196
        Me.Label60.Text = "LQAVP Method"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(5, 119)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(155, 16)
        Me.Label69.TabIndex = 197
        Me.Label69.Text = "Network Smooth Rotation Time"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'chkLQAVPEnabled
        '
        Me.chkLQAVPEnabled.AutoSize = True
        Me.chkLQAVPEnabled.Location = New System.Drawing.Point(166, 19)
        Me.chkLQAVPEnabled.Name = "chkLQAVPEnabled"
        Me.chkLQAVPEnabled.Size = New System.Drawing.Size(126, 17)
        Me.chkLQAVPEnabled.TabIndex = 28
        Me.chkLQAVPEnabled.Text = "Use LQAV Prediction"
        Me.chkLQAVPEnabled.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(60, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 200
        Me.Label6.Text = "LQAVP Use Time"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudLQAVPUseTime
        '
        Me.nudLQAVPUseTime.DecimalPlaces = 6
        Me.nudLQAVPUseTime.Location = New System.Drawing.Point(166, 66)
        Me.nudLQAVPUseTime.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudLQAVPUseTime.Name = "nudLQAVPUseTime"
        Me.nudLQAVPUseTime.Size = New System.Drawing.Size(103, 20)
        Me.nudLQAVPUseTime.TabIndex = 30
        Me.nudLQAVPUseTime.Value = New Decimal(New Integer() {15, 0, 0, 131072})
        '
        'cmbLQAVPMethod
        '
        Me.cmbLQAVPMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLQAVPMethod.FormattingEnabled = True
        Me.cmbLQAVPMethod.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.cmbLQAVPMethod.Location = New System.Drawing.Point(166, 92)
        Me.cmbLQAVPMethod.Name = "cmbLQAVPMethod"
        Me.cmbLQAVPMethod.Size = New System.Drawing.Size(103, 21)
        Me.cmbLQAVPMethod.TabIndex = 31
        '
        'nudLQAVPnetworkSimSmoothRotationTime
        '
        Me.nudLQAVPnetworkSimSmoothRotationTime.DecimalPlaces = 6
        Me.nudLQAVPnetworkSimSmoothRotationTime.Location = New System.Drawing.Point(166, 119)
        Me.nudLQAVPnetworkSimSmoothRotationTime.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudLQAVPnetworkSimSmoothRotationTime.Name = "nudLQAVPnetworkSimSmoothRotationTime"
        Me.nudLQAVPnetworkSimSmoothRotationTime.Size = New System.Drawing.Size(103, 20)
        Me.nudLQAVPnetworkSimSmoothRotationTime.TabIndex = 32
        Me.nudLQAVPnetworkSimSmoothRotationTime.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.nudShieldDurabilityMultiplier)
        Me.GroupBox13.Controls.Add(Me.Label105)
        Me.GroupBox13.Controls.Add(Me.nudDurabilityMultiplier)
        Me.GroupBox13.Controls.Add(Me.Label106)
        Me.GroupBox13.Location = New System.Drawing.Point(343, 385)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(336, 94)
        Me.GroupBox13.TabIndex = 246
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Durability"
        '
        'nudShieldDurabilityMultiplier
        '
        Me.nudShieldDurabilityMultiplier.DecimalPlaces = 6
        Me.nudShieldDurabilityMultiplier.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudShieldDurabilityMultiplier.Location = New System.Drawing.Point(163, 53)
        Me.nudShieldDurabilityMultiplier.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudShieldDurabilityMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudShieldDurabilityMultiplier.Name = "nudShieldDurabilityMultiplier"
        Me.nudShieldDurabilityMultiplier.Size = New System.Drawing.Size(106, 20)
        Me.nudShieldDurabilityMultiplier.TabIndex = 235
        Me.nudShieldDurabilityMultiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(24, 27)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(133, 16)
        Me.Label105.TabIndex = 234
        Me.Label105.Text = "Durability Multiplier"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudDurabilityMultiplier
        '
        Me.nudDurabilityMultiplier.DecimalPlaces = 6
        Me.nudDurabilityMultiplier.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudDurabilityMultiplier.Location = New System.Drawing.Point(163, 27)
        Me.nudDurabilityMultiplier.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudDurabilityMultiplier.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudDurabilityMultiplier.Name = "nudDurabilityMultiplier"
        Me.nudDurabilityMultiplier.Size = New System.Drawing.Size(106, 20)
        Me.nudDurabilityMultiplier.TabIndex = 233
        Me.nudDurabilityMultiplier.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(5, 53)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(152, 16)
        Me.Label106.TabIndex = 236
        Me.Label106.Text = "Shield Durability Multiplier"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1174, 657)
        Me.Controls.Add(Me.tcSettings)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tpSettingsServer2.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.nudDayCycleSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCatchUpTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDayTimeSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDuskDawnTimeSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNightTimeSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.nudResourceRespawnMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudItemSpoilRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHarvestAmountMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.nudBuildingDecayTimeMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStructureRadialForceMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStructureHealth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStructureDamage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCraftingCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudStructureDamageTaken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.nudMinionDamageTaken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNPCHealth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNPCRespawn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNPCKnockback, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMinionDamage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNPCDamage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNPCDamageTaken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.nudPlayerKnockback, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerSprintStaminaCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerDamageTaken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerDamage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerMovementSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerEncumbrancePenalty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerEncumbrance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerStaminaCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerHealthRegen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerStaminaRegen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerSprintSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerXPRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerXPTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerXPCraft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerXPHarvest, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerXPKill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSettingsServer1.ResumeLayout(False)
        Me.tpSettingsServer1.PerformLayout()
        CType(Me.nudMaxClanSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.nudAvatarLifetime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudAvatarSummonTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMaxTickRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMaxPlayers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tcSettings.ResumeLayout(False)
        Me.tpLocalServer.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.nudPlayerChatRefreshInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPlayerListRefreshInterval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUpdateCheckMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudHealthCheckInterval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpPVPAvatars.ResumeLayout(False)
        Me.tpPVPAvatars.PerformLayout()
        Me.tpStructures.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.nudLocalChatRadius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMaxMessageLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.nudWeaponEffectBounds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNPCUnarmedStepBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTargetPredictionMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTargetPredictionAllow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMaxAggroRange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLocalNavmeshVisualFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLandClaimRadius, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudConciousDamage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudItemConversion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUnconciousTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.nudLQAVPFadeTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLQAVPUseTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLQAVPnetworkSimSmoothRotationTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        CType(Me.nudShieldDurabilityMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudDurabilityMultiplier, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
