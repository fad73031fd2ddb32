Module modComCopyOfFile

    ''' <summary>
    ''' Shared by the whole program; each stays Nothing until FileToHash runs, and calling it again
    ''' replaces every instance with a fresh load.
    ''' </summary>
    Public clsUnitMaster As clsUnit3
    Public clsUnitPlayres As clsUnit3
    Public clsItemCPlayres As clsItemC
    Public clsItemConsumableMaster As clsItemC
    Public clsItemEPlayres As clsItemE
    Public clsItemEquippedPlayres As clsItemE
    Public clsItemEquipmentMaster As clsItemE
    Public clsMoneyPlayres As clsMoney
    Public clsMatterAttack As clsMagic2  '物質的攻撃
    Public clsMagicAttack As clsMagic2   '魔法攻撃
    Public clsMagicRecovery As clsMagic2 '魔法回復
    Public clsMatterAttackMaster As clsMagic2  '物質的攻撃
    Public clsMagicAttackMaster As clsMagic2   '魔法攻撃
    Public clsMagicRecoveryMaster As clsMagic2 '魔法回復
    Public clsSystemInit As clsMaster
    Public clsMasterAttributionMagic As clsMaster     '魔法属性
    Public clsMasterAttributionMatter As clsMaster    '物質的属性
    Public clsMasterEquipmentPosition As clsMaster    '武器位置
    Public clsMasterJob As clsMaster
    Public clsMasterStatusAbnormality As clsMaster
    Public clsMasterUnitType As clsMaster
    Public clsMasterSex As clsMaster
    Public clsMasterConvertTerms As clsMaster
    Public clsMasterConfVoice As clsMasterConfVoice2
    Public clsMasterConfNote As clsMasterConf2
    Public clsMasterConfNarration As clsMasterConf2
    Public clsFrmMsg As clsMaster
    Public clsTitleScript As clsMaster

    ''' <summary>
    ''' Run only after SetPath. Until then the FILE_ and PATH_ values still begin with "\GameData",
    ''' which resolves against the root of the current drive, not the install folder.
    ''' </summary>
    Public Sub FileToHash()

        clsMasterAttributionMagic = New clsMaster(FILE_MASTER_ATTRIBUTION_MAGIC)
        clsMasterAttributionMatter = New clsMaster(FILE_MASTER_ATTRIBUTION_MATTER)
        clsMasterEquipmentPosition = New clsMaster(FILE_MASTER_EQUIPMENT_POSITION)
        clsMasterJob = New clsMaster(FILE_MASTER_JOB)
        clsMasterStatusAbnormality = New clsMaster(FILE_MASTER_STATUS_ABNORMALITY)
        clsMasterUnitType = New clsMaster(FILE_MASTER_UNIT_TYPE)
        clsMasterSex = New clsMaster(FILE_MASTER_SEX)
        clsMasterConvertTerms = New clsMaster(FILE_MASTER_CONVERT_TERMS)
        ' Player data comes from the start-game folder, so these hold a new game's starting state.
        ' The bare file names carry no folder of their own and rely on PATH_FILE_START_GAME ending
        ' in a backslash. They come before clsUnitMaster, which sums the equipped items as it loads.
        Call PlayresToHash(PATH_FILE_START_GAME)
        clsUnitMaster = New clsUnit3(FILE_UNIT_MASTER)
        clsItemConsumableMaster = New clsItemC(FILE_MASTER_ITEM_CONSUMABLE)
        clsItemEquipmentMaster = New clsItemE(FILE_MASTER_ITEM_EQUIPMENT)
        clsMasterConfVoice = New clsMasterConfVoice2(FILE_MASTER_CONF_VOICE)
        clsMasterConfNote = New clsMasterConf2(FILE_MASTER_CONF_NOTE)
        clsMasterConfNarration = New clsMasterConf2(FILE_MASTER_CONF_NARRATION)
        clsMatterAttackMaster = New clsMagic2(FILE_MATTER_ATTACK_MASTER)
        clsMagicAttackMaster = New clsMagic2(FILE_MAGIC_ATTACK_MASTER)
        clsMagicRecoveryMaster = New clsMagic2(FILE_MAGIC_RECOVERY_MASTER)
        clsSystemInit = New clsMaster(FILE_SYSTEM_INIT)
        clsFrmMsg = New clsMaster(FILE_MSG_SCRIPT)
        clsTitleScript = New clsMaster(FILE_TITLE_SCRIPT)

    End Sub

    ''' <summary>
    ''' Loads the player's tables from one folder: the start-game folder or a save slot.
    ''' </summary>
    Public Sub PlayresToHash(ByRef sPath As String)
        ' clsUnit3 sums the equipped items as it loads, so the equipped table comes first.
        clsItemEquippedPlayres = New clsItemE(sPath & FILE_ITEM_EQUIPPED_PLAYRES)
        clsItemCPlayres = New clsItemC(sPath & FILE_ITEM_C_PLAYRES)
        clsItemEPlayres = New clsItemE(sPath & FILE_ITEM_E_PLAYRES)
        clsUnitPlayres = New clsUnit3(sPath & FILE_UNIT_PLAYRES)
        clsMoneyPlayres = New clsMoney(sPath & FILE_MONEY)
        clsMatterAttack = New clsMagic2(sPath & FILE_MATTER_ATTACK_PLAYRES)
        clsMagicAttack = New clsMagic2(sPath & FILE_MAGIC_ATTACK_PLAYRES)
        clsMagicRecovery = New clsMagic2(sPath & FILE_MAGIC_RECOVERY_PLAYRES)
    End Sub


End Module
