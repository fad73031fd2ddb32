''' <summary>
''' Holds the game's folders and data-file paths as text relative to the program folder, and SetPath
''' turns them into full paths by putting Application.StartupPath in front. Folder values end in a
''' backslash so a file name can be appended directly. Player file names stay bare and are joined to
''' the start-game folder or a save-slot folder by the loader. SetPath has to run once before any
''' loader or player reads these values, since until then they lack the program folder.
''' </summary>
Module modComPath

    Public PATH_BGI As Object = "\GameData\ImgBackGround\"
    Public PATH_BGM As Object = "\GameData\SoundBGM\"
    Public PATH_BUTTON As Object = "\GameData\ImgButton\"
    Public PATH_FILE_SAVED_AUTO As Object = "\GameData\FileSavedAuto\"
    ''' <summary>
    ''' Save-slot folders built by SetPath; the bound of 11 gives indices 0 to 11, but only 1 to 10
    ''' are filled, so slots 0 and 11 stay Nothing.
    ''' </summary>
    Public aryPATH_FILE_SAVED(11) As String
    ''' <summary>
    ''' Base for the save-slot folders; it has no trailing backslash because SetPath appends the
    ''' two-character slot number and then the backslash.
    ''' </summary>
    Public path_file_saved As Object = "\GameData\FileSaved"
    Public PATH_FACE As Object = "\GameData\ImgFace\"
    ''' <summary>
    ''' The trailing backslash matters: PlayresToHash appends bare file names such as
    ''' UnitPlayres.txt to this folder.
    ''' </summary>
    Public PATH_FILE_START_GAME As Object = "\GameData\FileStartGame\"
    Public PATH_FUKIDASI As Object = "\GameData\ImgFukidasi\"
    Public PATH_FOWORD_IMG As Object = "\GameData\ImgFoword\"
    Public PATH_SHOP_ITEM As Object = "\GameData\ShopItem\"
    Public PATH_IMG_ITEM As Object = "\GameData\ImgItem\"
    Public PATH_NARRATION As Object = "\GameData\ImgNarration\"
    Public PATH_IMG_NAME As Object = "\GameData\ImgName\"
    Public PATH_NOTE As Object = "\GameData\ImgNote\"
    Public PATH_PIECE As Object = "\GameData\ImgPiece\"
    Public PATH_SE As Object = "\GameData\SoundEfect\"
    Public PATH_SOUND_VOICE As Object = "\GameData\SoundVoice\"
    Public PATH_VIDEO As Object = "\GameData\Video\"
    Public PATH_CAMPE_SCRIPT As Object = "\GameData\ScriptCampe\"
    Public PATH_DRAMA_SCRIPT As Object = "\GameData\ScriptDrama\"
    Public PATH_SELECT_SCRIPT As Object = "\GameData\ScriptSelect\"
    ''' <summary>
    ''' The bare names here and in the next group are not prefixed by SetPath, so whoever uses them
    ''' must join them to a folder; PlayresToHash does so with the start-game folder or a save-slot
    ''' folder.
    ''' </summary>
    Public FILE_SYSTEM_STATUS As Object = "SystemStatus.txt"

    Public FILE_UNIT_PLAYRES As Object = "UnitPlayres.txt"
    Public FILE_ITEM_C_PLAYRES As Object = "ItemConsumablePlayres.txt"
    Public FILE_ITEM_E_PLAYRES As Object = "ItemEquipmentPlayres.txt"
    Public FILE_ITEM_EQUIPPED_PLAYRES As Object = "ItemEquippedPlayres.txt"
    Public FILE_MONEY As Object = "Money.txt"
    Public FILE_MATTER_ATTACK_PLAYRES As Object = "MatterAttackPlayres.txt"
    Public FILE_MAGIC_ATTACK_PLAYRES As Object = "MagicAttackPlayres.txt"
    Public FILE_MAGIC_RECOVERY_PLAYRES As Object = "MagicRecoveryPlayres.txt"
    Public FILE_VOLUME As Object = "Volume01.gif"

    ''' <summary>
    ''' Script and master paths carry their own subfolder, so SetPath only has to put the program
    ''' folder in front.
    ''' </summary>
    Public FILE_MSG_SCRIPT As Object = "\GameData\ScriptMsg\MsgScript.txt"
    Public FILE_SAVE_LOAD_SCRIPT As Object = "\GameData\ScriptSaveLoad\SaveLoadScript.txt"
    Public FILE_TITLE_SCRIPT As Object = "\GameData\ScriptTitle\TitleScript.txt"

    Public FILE_SYSTEM_INIT As Object = "\GameData\MasterFile\SystemInit.txt"
    Public FILE_UNIT_MASTER As Object = "\GameData\MasterFile\UnitMaster.txt"
    Public FILE_MASTER_ATTRIBUTION_MAGIC As Object = "\GameData\MasterFile\MasterAttributionMagic.txt"
    Public FILE_MASTER_ATTRIBUTION_MATTER As Object = "\GameData\MasterFile\MasterAttributionMatter.txt"
    Public FILE_MASTER_EQUIPMENT_POSITION As Object = "\GameData\MasterFile\MasterEquipmentPosition.txt"
    Public FILE_MASTER_JOB As Object = "\GameData\MasterFile\MasterJob.txt"
    Public FILE_MASTER_STATUS_ABNORMALITY As Object = "\GameData\MasterFile\MasterStatusAbnormality.txt"
    Public FILE_MASTER_UNIT_TYPE As Object = "\GameData\MasterFile\MasterUnitType.txt"
    Public FILE_MASTER_SEX As Object = "\GameData\MasterFile\MasterSex.txt"
    Public FILE_MASTER_CONVERT_TERMS As Object = "\GameData\MasterFile\MasterConvertTerms.txt"
    Public FILE_MASTER_ITEM_CONSUMABLE As Object = "\GameData\MasterFile\ItemConsumableMaster.txt"
    Public FILE_MASTER_ITEM_EQUIPMENT As Object = "\GameData\MasterFile\ItemEquipmentMaster.txt"
    Public FILE_MASTER_CONF_VOICE As Object = "\GameData\MasterFile\MasterConfVoice.txt"
    Public FILE_MASTER_CONF_NOTE As Object = "\GameData\MasterFile\MasterConfNote.txt"
    Public FILE_MASTER_CONF_NARRATION As Object = "\GameData\MasterFile\MasterConfNarration.txt"
    Public FILE_MATTER_ATTACK_MASTER As Object = "\GameData\MasterFile\MatterAttackMaster.txt"
    Public FILE_MAGIC_ATTACK_MASTER As Object = "\GameData\MasterFile\MagicAttackMaster.txt"
    Public FILE_MAGIC_RECOVERY_MASTER As Object = "\GameData\MasterFile\MagicRecoveryMaster.txt"

    ''' <summary>
    ''' Run it once, before FileToHash or any playback, because each call puts the program folder in
    ''' front again and a second call would give paths containing the folder twice.
    ''' </summary>
    Public Sub SetPath()

        Dim ShortPath As String
        ' StartupPath has no trailing backslash, which is why every relative value above begins
        ' with one.
        ShortPath = System.Windows.Forms.Application.StartupPath

        ' Folders are prefixed first, then single files; the order among them does not matter
        ' because each assignment reads only its own old value.
        PATH_BGI = ShortPath & PATH_BGI
        PATH_BGM = ShortPath & PATH_BGM
        PATH_BUTTON = ShortPath & PATH_BUTTON
        PATH_CAMPE_SCRIPT = ShortPath & PATH_CAMPE_SCRIPT
        PATH_DRAMA_SCRIPT = ShortPath & PATH_DRAMA_SCRIPT
        PATH_FACE = ShortPath & PATH_FACE
        PATH_FILE_SAVED_AUTO = ShortPath & PATH_FILE_SAVED_AUTO
        PATH_FILE_START_GAME = ShortPath & PATH_FILE_START_GAME
        PATH_FUKIDASI = ShortPath & PATH_FUKIDASI
        PATH_FOWORD_IMG = ShortPath & PATH_FOWORD_IMG
        PATH_SHOP_ITEM = ShortPath & PATH_SHOP_ITEM
        PATH_IMG_ITEM = ShortPath & PATH_IMG_ITEM
        PATH_NARRATION = ShortPath & PATH_NARRATION
        PATH_IMG_NAME = ShortPath & PATH_IMG_NAME
        PATH_NOTE = ShortPath & PATH_NOTE
        PATH_PIECE = ShortPath & PATH_PIECE
        PATH_SE = ShortPath & PATH_SE
        PATH_SELECT_SCRIPT = ShortPath & PATH_SELECT_SCRIPT
        PATH_SOUND_VOICE = ShortPath & PATH_SOUND_VOICE
        PATH_VIDEO = ShortPath & PATH_VIDEO

        FILE_SYSTEM_INIT = ShortPath & FILE_SYSTEM_INIT
        FILE_MASTER_ATTRIBUTION_MAGIC = ShortPath & FILE_MASTER_ATTRIBUTION_MAGIC
        FILE_MASTER_ATTRIBUTION_MATTER = ShortPath & FILE_MASTER_ATTRIBUTION_MATTER
        FILE_MASTER_EQUIPMENT_POSITION = ShortPath & FILE_MASTER_EQUIPMENT_POSITION
        FILE_MASTER_STATUS_ABNORMALITY = ShortPath & FILE_MASTER_STATUS_ABNORMALITY
        FILE_MASTER_JOB = ShortPath & FILE_MASTER_JOB
        FILE_MASTER_UNIT_TYPE = ShortPath & FILE_MASTER_UNIT_TYPE
        FILE_MASTER_SEX = ShortPath & FILE_MASTER_SEX
        FILE_MASTER_CONVERT_TERMS = ShortPath & FILE_MASTER_CONVERT_TERMS
        FILE_MASTER_ITEM_CONSUMABLE = ShortPath & FILE_MASTER_ITEM_CONSUMABLE
        FILE_MASTER_ITEM_EQUIPMENT = ShortPath & FILE_MASTER_ITEM_EQUIPMENT
        FILE_MASTER_CONF_VOICE = ShortPath & FILE_MASTER_CONF_VOICE
        FILE_MASTER_CONF_NOTE = ShortPath & FILE_MASTER_CONF_NOTE
        FILE_MASTER_CONF_NARRATION = ShortPath & FILE_MASTER_CONF_NARRATION
        FILE_MATTER_ATTACK_MASTER = ShortPath & FILE_MATTER_ATTACK_MASTER
        FILE_MAGIC_ATTACK_MASTER = ShortPath & FILE_MAGIC_ATTACK_MASTER
        FILE_MAGIC_RECOVERY_MASTER = ShortPath & FILE_MAGIC_RECOVERY_MASTER
        FILE_UNIT_MASTER = ShortPath & FILE_UNIT_MASTER
        FILE_TITLE_SCRIPT = ShortPath & FILE_TITLE_SCRIPT
        FILE_MSG_SCRIPT = ShortPath & FILE_MSG_SCRIPT
        FILE_SAVE_LOAD_SCRIPT = ShortPath & FILE_SAVE_LOAD_SCRIPT

        path_file_saved = ShortPath & path_file_saved
        Dim i As Integer
        ' Runs i from 1 to 10, filling one folder per save slot.
        For i = 1 To 11 - 1
            ' For slot 3 the entry is the full base path, then Pad0 applied to "3" with width 2,
            ' then a backslash, so each slot folder sits in GameData under a name that starts with
            ' FileSaved.
            aryPATH_FILE_SAVED(i) = path_file_saved & Lib_mod.Pad0(CStr(i), 2) & "\"
        Next

    End Sub


End Module
