' Runs a camp screen driven by a script file: each tab-separated row configures this form's
' buttons, note panel, music and background, and also styles the unit, shop and equipment forms
' ahead of time. FormLoad2 is the entry point; it may autosave, reads the script named by the
' shared sNextScriptFile, calls DrawForm, then closes the loading screen. DrawForm stores
' per-button sound names, the go-next target and the sortie rules in fields, and the click
' handlers read them later. The go-next handler checks the sortie rules against the player's units
' before leaving, while the other buttons open the unit, shop, save/load, debug or volume screens.
Imports System.Windows.Forms

Public Class frmCampe

#Region "変数・定数・構造体・クラス宣言部"
    ' --- 変数 ------------------------------------------------------------
    Private oScriptFile As Structure_ScriptFile
    ''' <summary>
    ''' Filled only by a Campe_NE row and read only in btnGoNext_Click, so the screen change waits
    ''' until the sortie checks pass.
    ''' </summary>
    Private GoNext As strctur_go_next ' btnGoNextに使用する
    ''' <summary>
    ''' Sound effect names for the buttons, each taken from its row's SE column in DrawForm and
    ''' played first in that button's click handler; a field keeps its previous value when the
    ''' script has no row for its button.
    ''' </summary>
    Private sSE_GO_NEXT As String
    Private sSE_UNIT As String
    Private sSE_SHOP_C_BUY As String
    Private sSE_SHOP_E_BUY As String
    Private sSE_SHOP_C_SELL As String
    Private sSE_SHOP_E_SELL As String
    Private sSE_SAVE_LOAD As String
    Private sSE_SHUT_DOWN As String
    Private sShopC_NextFile As String ' ショップ（コスト）　で読み込む次のスクリプトファイル名を格納する
    Private sShopE_NextFile As String ' ショップ（エネミー）　で読み込む次のスクリプトファイル名を格納する

    ''' <summary>
    ''' Holds the fields of the script row being drawn. Split replaces the whole array on each row,
    ''' so its length follows that row's field count, not the declared bound. set_btn reads this
    ''' field directly, so it only works while the wanted row is loaded.
    ''' </summary>
    Private Line(13) As String

    ''' <summary>
    ''' Column positions within a tab-split row. For example, a Campe_NE row reads the target form
    ''' from field 10, the script from field 11 and the animation from field 12, so that row needs
    ''' at least 13 fields or indexing fails.
    ''' </summary>
    Private Const KBN As Integer = 0
    Private Const BGI As Integer = 1
    Private Const BGM As Integer = 2
    Private Const SE As Integer = 3

    Private Const UNIT_ABLE_TO_SALLY As Integer = 4
    Private Const MAX_UNIT_ABLE_TO_SALLY As Integer = 5
    Private Const UNIT_COMPULSORY_SALLY As Integer = 6
    Private Const FONT_SIZE As Integer = 7
    Private Const CONF_NOTE_ID As Integer = 8
    Private Const TXT As Integer = 9
    Private Const NEXT_FORM As Integer = 10
    Private Const NEXT_SCRIPT_FILE As Integer = 11
    Private Const NEXT_ANIME As Integer = 12

    ''' <summary>
    ''' Sortie rules from the Campe_CH row, kept as raw trimmed strings: a space-separated list of
    ''' unit IDs allowed to sortie, a maximum sortie count, and a space-separated list of IDs that
    ''' must sortie. An empty string turns that rule off in btnGoNext_Click.
    ''' </summary>
    Private sUnitAbleToSally As String
    Public sMaxUnitAbleToSally As String
    Private sUnitCompulsorySally As String

    ''' <summary>
    ''' Built at the end of DrawForm from PATH_SHOP_ITEM plus sShopC_NextFile or sShopE_NextFile,
    ''' and handed to frmShop by the matching buy button.
    ''' </summary>
    Private clsShopItemC As clsItemC
    Private clsShopItemE As clsItemE

    ' --- 構造体 ----------------------------------------------------------
    Private Structure strctur_go_next
        Dim NextForm As String
        Dim NextScriptFile As String
        Dim NextAnime As String
    End Structure

#End Region

#Region "フォームロード・描画"
    ''' <summary>
    ''' Expects sNextScriptFile to already name this camp script. SaveAuto is ByRef and is set back
    ''' to True after it is checked, so a caller that passed its own variable as False for a load
    ''' finds it True again afterwards.
    ''' </summary>
    Public Sub FormLoad2(ByRef SaveAuto As Boolean)

        ' --- 最大化 ---
        Me.WindowState = FormWindowState.Maximized

        ' --- セーブ ---
        If SaveAuto = True Then 'ロードの際はSaveAutoはfalseで本プロシージャに制御がわたる
            ' The autosave runs before the script is read and stores the "CA" code with the script
            ' name this call is about to load.
            frmSaveLoad.SaveFiles(PATH_FILE_SAVED_AUTO, "CA", sNextScriptFile)
        End If
        ' SaveAuto フラグの有無を判定するので、save フラグをここで初期化する
        SaveAuto = True

        ' --- スクリプトファイルを読み込む ---
        oScriptFile = ReadScriptFile(PATH_CAMPE_SCRIPT & sNextScriptFile, oScriptFile, MAX_LINE_ON_CAMPE_SCRIPT_FILE)

        ' --- 描画 ---
        Call DrawForm()

        ' --- フォームをロード後にロード画面を閉じる ---
        frmLoadingData.CloseFrm()

    End Sub

    ''' <summary>
    ''' Sets only script-independent styling; everything that depends on the script happens later in
    ''' DrawForm.
    ''' </summary>
    Private Sub frmCampe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' --- ウィンドウの閉じるボタン、最大化ボタン、最小化ボタンを不活性化にする ---
        Me.ControlBox = False

        ' --- コントロールの初期化 ---
        Call ConIni(Me)

        '------------------------------------------------------------------------------------
        ' ここからコントロールのカスタマイズはじめ
        '------------------------------------------------------------------------------------
        lblNoteBase.BackColor = Color.Transparent
        ' AutoSize lets each button grow to fit the text set from the script, including the extra
        ' lines that <BR> produces.
        btnGoNext.AutoSize = True
        btnSaveLoad.AutoSize = True
        btnShopCBuy.AutoSize = True
        btnShopEBuy.AutoSize = True
        btnShopCSell.AutoSize = True
        btnShopESell.AutoSize = True
        btnShutDown.AutoSize = True
        btnUnit.AutoSize = True
        subVolume(lblVolume)
        lblNote.TextAlign = ContentAlignment.TopLeft
        '------------------------------------------------------------------------------------
        ' ここまでコントロールのカスタマイズ
        '------------------------------------------------------------------------------------

    End Sub

    ''' <summary>
    ''' Walks every script row once and dispatches on the trimmed kind in field 0. Campe_ rows set
    ''' up this form, while Unit_, Shop_ and Equipment_ rows style those forms through their default
    ''' instances before they are shown. The shop item lists are built only after the loop finishes.
    ''' </summary>
    Private Sub DrawForm()
        '---------------------------
        '変数宣言はじめ
        '---------------------------

        Dim sU As String
        Dim sUEx As String
        Dim oFont As Font

        sU = ""

        '---------------------------
        '描画処理はじめ
        '---------------------------
        With oScriptFile
            ' The loop counter is the inx member of oScriptFile itself, so the position is kept in
            ' the structure. The loop runs from 0 through LastIndex inclusive.
            For .inx = 0 To oScriptFile.LastIndex Step 1
                Line = Split(.Line(.inx), vbTab)

                ' Each row is tested in turn against four Select blocks. The kind prefixes differ,
                ' so in practice a row matches in at most one of them.
                Select Case Trim(Line(0))

                        '-----------------------------
                    Case "EN"

                        ' The EN row switches to the named form straight away with no animation.
                        ' The loop is not left, so rows after it are still applied.
                        sNextScriptFile = Trim(Line(NEXT_SCRIPT_FILE))
                        ChangeFrm(Line(NEXT_FORM), Me, "")

                        '-----------------------------
                    Case "Campe_FO"

                        Call Lib_frmBGM.PlayBGM(Line(BGM))
                        SetBGI(Me, PATH_BGI, Line(BGI))
                        Call PlaySE(Line(SE))

                        '-----------------------------
                    Case "Campe_NO"
                        ' The note panel is shown only when the row gives text or a background
                        ' image; otherwise the label is hidden.
                        If Trim(Line(TXT)) <> "" Or Trim(Line(BGI)) <> "" Then
                            lblNote.Font = getFont(Line(FONT_SIZE))
                            lblNote.Text = Replace(Line(TXT), "<BR>", vbCrLf)
                            SetBGI(lblNote, PATH_NOTE, Line(BGI))

                            ' The CONF_NOTE_ID field picks a note configuration. setLocation and
                            ' setSize get the default position and size alongside the configured
                            ' ones.
                            With clsMasterConfNote
                                sUEx = Line(CONF_NOTE_ID)
                                SetBGI(lblNoteBase, PATH_NOTE, .Img(sUEx))
                                Call setLocation(lblNote, DEFAULT_LOCATION_NOTE_X, DEFAULT_LOCATION_NOTE_Y, .LocationX(sUEx), .LocationY(sUEx))
                                Call setSize(lblNote, DEFAULT_NOTE_WIDTH, DEFAULT_NOTE_HEIGHT, .Width(sUEx), .Height(sUEx))
                            End With

                            ' Keeps the base's bottom edge fixed while fitting a taller image. For
                            ' example, with a height of 100 and a 150-pixel image, Top moves up by
                            ' 50 and Height becomes 150.
                            If lblNoteBase.Image IsNot Nothing Then
                                If lblNoteBase.Height < lblNoteBase.Image.Height Then
                                    lblNoteBase.Top = lblNoteBase.Top - (lblNoteBase.Image.Height - lblNoteBase.Height)
                                    lblNoteBase.Height = lblNoteBase.Image.Height
                                End If
                            End If
                        Else
                            lblNote.Hide()
                        End If

                        '-----------------------------
                    Case "Campe_NE"
                        ' Only stored here; btnGoNext_Click copies NextScriptFile into
                        ' sNextScriptFile and calls ChangeFrm after its checks.
                        GoNext.NextForm = Trim(Line(NEXT_FORM))
                        GoNext.NextScriptFile = Trim(Line(NEXT_SCRIPT_FILE))
                        GoNext.NextAnime = Trim(Line(NEXT_ANIME))
                        set_btn(btnGoNext)
                        sSE_GO_NEXT = Trim(Line(SE))
                        btnGoNext.Font = getFont(Line(FONT_SIZE))

                        '-----------------------------
                    Case "Campe_UN"
                        ' set_btn relies on the Line field still holding this row, so it must stay
                        ' inside this case.
                        set_btn(btnUnit)
                        sSE_UNIT = Trim(Line(SE))
                        btnUnit.Font = getFont(Line(FONT_SIZE))

                        '-----------------------------
                    Case "Campe_ShopCBuy"
                        set_btn(btnShopCBuy)
                        sSE_SHOP_C_BUY = Trim(Line(SE))
                        ' The shop file names are used only after the loop, so the buy rows can
                        ' appear anywhere in the script.
                        sShopC_NextFile = Trim(Line(NEXT_SCRIPT_FILE))
                        btnShopCBuy.Font = getFont(Line(FONT_SIZE))

                        '-----------------------------
                    Case "Campe_ShopEBuy"
                        set_btn(btnShopEBuy)
                        sSE_SHOP_E_BUY = Trim(Line(SE))
                        sShopE_NextFile = Trim(Line(NEXT_SCRIPT_FILE))
                        btnShopEBuy.Font = getFont(Line(FONT_SIZE))

                        '-----------------------------
                    Case "Campe_ShopCSell"
                        set_btn(btnShopCSell)
                        sSE_SHOP_C_SELL = Trim(Line(SE))
                        btnShopCSell.Font = getFont(Line(FONT_SIZE))

                        '-----------------------------
                    Case "Campe_ShopESell"
                        set_btn(btnShopESell)
                        sSE_SHOP_E_SELL = Trim(Line(SE))
                        btnShopESell.Font = getFont(Line(FONT_SIZE))

                        '-----------------------------
                    Case "Campe_SL"
                        set_btn(btnSaveLoad)
                        sSE_SAVE_LOAD = Trim(Line(SE))
                        btnSaveLoad.Font = getFont(Line(FONT_SIZE))

                        '-----------------------------
                    Case "Campe_SD"
                        set_btn(btnShutDown)
                        sSE_SHUT_DOWN = Trim(Line(SE))
                        btnShutDown.Font = getFont(Line(FONT_SIZE))

                        '-----------------------------
                    Case "Campe_CH"
                        ' The values are trimmed but not validated here; problems surface only
                        ' when go-next is clicked.
                        sUnitAbleToSally = Trim(Line(UNIT_ABLE_TO_SALLY))
                        sMaxUnitAbleToSally = Trim(Line(MAX_UNIT_ABLE_TO_SALLY))
                        sUnitCompulsorySally = Trim(Line(UNIT_COMPULSORY_SALLY))

                End Select
                '-----------------------------
                'unit
                '-----------------------------
                With frmUnit
                    ' The same row is matched again, this time against the Unit_ kinds, and
                    ' applied to the frmUnit default instance.
                    Select Case Trim(Line(0))
                        Case "Unit_FO"
                            SetBGI(frmUnit, PATH_BGI, Line(BGI))

                        Case "Unit_LI"
                            SetBGI(.lv_UnitList, PATH_BGI, Line(BGI))
                            .sUnitListSE = Line(SE)
                            .lv_UnitList.Font = getFont(Line(FONT_SIZE))

                        Case "Unit_ST"
                            SetBGI(.lblName, PATH_BGI, Line(BGI))
                            SetBGI(.lblPosition, PATH_BGI, Line(BGI))
                            SetBGI(.lblImg, PATH_BGI, Line(BGI))
                            SetBGI(.lblNote, PATH_BGI, Line(BGI))
                            SetBGI(.lblJob, PATH_BGI, Line(BGI))
                            SetBGI(.lblSex, PATH_BGI, Line(BGI))
                            SetBGI(.lblUnitType, PATH_BGI, Line(BGI))
                            SetBGI(.lblEquipmentRight, PATH_BGI, Line(BGI))
                            SetBGI(.lblEquipmentLeft, PATH_BGI, Line(BGI))
                            SetBGI(.lblEquipmentHead, PATH_BGI, Line(BGI))
                            SetBGI(.lblEquipmentBody, PATH_BGI, Line(BGI))
                            SetBGI(.lblEquipmentFoot, PATH_BGI, Line(BGI))
                            SetBGI(.lblEquipmentAccessories, PATH_BGI, Line(BGI))
                            SetBGI(.lblLV, PATH_BGI, Line(BGI))
                            SetBGI(.lblMovingRange, PATH_BGI, Line(BGI))
                            SetBGI(.lblRound, PATH_BGI, Line(BGI))
                            SetBGI(.lblSumUnit, PATH_BGI, Line(BGI))
                            SetBGI(.lblUnitID, PATH_BGI, Line(BGI))
                            ' One Font instance is shared by all the labels below.
                            oFont = getFont(Line(FONT_SIZE))
                            .lblName.Font = oFont
                            .lblPosition.Font = oFont
                            .lblImg.Font = oFont
                            .lblNote.Font = oFont
                            .lblJob.Font = oFont
                            .lblSex.Font = oFont
                            .lblUnitType.Font = oFont
                            .lblEquipmentRight.Font = oFont
                            .lblEquipmentLeft.Font = oFont
                            .lblEquipmentHead.Font = oFont
                            .lblEquipmentBody.Font = oFont
                            .lblEquipmentFoot.Font = oFont
                            .lblEquipmentAccessories.Font = oFont
                            .lblLV.Font = oFont
                            .lblMovingRange.Font = oFont
                            .lblRound.Font = oFont
                            .lblSumUnit.Font = oFont

                        Case "Unit_STDetail"
                            SetBGI(.lblStatus2, PATH_BGI, Line(BGI))
                            .lblStatus2.Font = getFont(Line(FONT_SIZE))

                        Case "Unit_BU"
                            ' All six equipment buttons take the image, text and font from this
                            ' single row. Each call returns the same SE value, so
                            ' SEChangeEquipment ends up as that row's sound.
                            .SEChangeEquipment = funcButton(.btnEquipmentRight, Line)
                            .SEChangeEquipment = funcButton(.btnEquipmentLeft, Line)
                            .SEChangeEquipment = funcButton(.btnEquipmentHead, Line)
                            .SEChangeEquipment = funcButton(.btnEquipmentBody, Line)
                            .SEChangeEquipment = funcButton(.btnEquipmentFoot, Line)
                            .SEChangeEquipment = funcButton(.btnEquipmentAccessories, Line)

                        Case "Unit_BtnMatterAttack"
                            .SEMatterAttack = funcButton(.btnMatterAttack, Line)

                        Case "Unit_BtnMagicAttack"
                            .SEMagicAttack = funcButton(.btnMagicAttack, Line)

                        Case "Unit_BtnMagicRecovery"
                            .SEMagicRecovery = funcButton(.btnMagicRecovery, Line)

                        Case "Unit_BtnClose"
                            .SE_BTN_ClOSE = funcButton(.btnClose, Line)

                        Case "Unit_MagicList"
                            SetBGI(.lv_Magic, PATH_BGI, Line(BGI))
                            .lv_Magic.Font = getFont(Line(FONT_SIZE))

                    End Select
                End With

                '-----------------------------
                'shop
                '-----------------------------
                With frmShop
                    ' The same pattern again, this time for the Shop_ kinds applied to frmShop.
                    Select Case Trim(Line(0))
                        Case "Shop_FO"
                            SetBGI(frmShop, PATH_BGI, Line(BGI))

                        Case "Shop_LI"
                            SetBGI(.lv_ItemList, PATH_BGI, Line(BGI))
                            .SE_ITEM_LIST = Line(SE)
                            .lv_ItemList.Font = getFont(Line(FONT_SIZE))

                        Case "Shop_ST"
                            SetBGI(.lblName, PATH_BGI, Line(BGI))
                            SetBGI(.lblImg, PATH_BGI, Line(BGI))
                            SetBGI(.lblNote, PATH_BGI, Line(BGI))
                            SetBGI(.lblPrice, PATH_BGI, Line(BGI))
                            SetBGI(.lblMoney, PATH_BGI, Line(BGI))
                            SetBGI(.lblM, PATH_BGI, Line(BGI))
                            SetBGI(.lblItemID, PATH_BGI, Line(BGI))
                            SetBGI(.lblAmount, PATH_BGI, Line(BGI))
                            SetBGI(.lblAttribution, PATH_BGI, Line(BGI))
                            SetBGI(.lblEquAmount, PATH_BGI, Line(BGI))
                            SetBGI(.lblArm, PATH_BGI, Line(BGI))
                            oFont = getFont(Line(FONT_SIZE))
                            .lblName.Font = oFont
                            .lblImg.Font = oFont
                            .lblNote.Font = oFont
                            .lblPrice.Font = oFont
                            .lblMoney.Font = oFont
                            .lblM.Font = oFont
                            .lblItemID.Font = oFont
                            .lblAmount.Font = oFont
                            .lblAttribution.Font = oFont
                            .lblArm.Font = oFont

                        Case "Shop_BtnBuy"
                            .SE_BTN_BUY = funcButton(.btnBuy, Line)

                        Case "Shop_BtnSell"
                            .SE_BTN_SELL = funcButton(.btnSell, Line)

                        Case "Shop_BtnClose"
                            .SE_BTN_ClOSE = funcButton(.btnClose, Line)

                        Case "Shop_ListStatus"
                            SetBGI(.lv_Status, PATH_BGI, Line(BGI))
                            .lv_Status.Font = getFont(Line(FONT_SIZE))

                    End Select
                End With

                '-----------------------------
                'equipment
                '-----------------------------
                With frmEquipment
                    ' The same pattern again, this time for the Equipment_ kinds applied to
                    ' frmEquipment.
                    Select Case Trim(Line(0))
                        Case "Equipment_FO"
                            SetBGI(frmEquipment, PATH_BGI, Line(BGI))

                        Case "Equipment_LI"
                            SetBGI(.lv_ItemList, PATH_BGI, Line(BGI))
                            .SE_ITEM_LIST = Line(SE)
                            .lv_ItemList.Font = getFont(Line(FONT_SIZE))

                        Case "Equipment_ST"
                            SetBGI(.lblName, PATH_BGI, Line(BGI))
                            SetBGI(.lblImg, PATH_BGI, Line(BGI))
                            SetBGI(.lblNote, PATH_BGI, Line(BGI))
                            SetBGI(.lblItemID, PATH_BGI, Line(BGI))
                            SetBGI(.lblAmount, PATH_BGI, Line(BGI))
                            SetBGI(.lblNE, PATH_BGI, Line(BGI))
                            SetBGI(.lblNameEquipped, PATH_BGI, Line(BGI))
                            SetBGI(.lblEquippedItemID, PATH_BGI, Line(BGI))
                            SetBGI(.lblAttribution, PATH_BGI, Line(BGI))
                            SetBGI(.lblEquAmount, PATH_BGI, Line(BGI))
                            SetBGI(.lblArm, PATH_BGI, Line(BGI))
                            oFont = getFont(Line(FONT_SIZE))
                            .lblName.Font = oFont
                            .lblImg.Font = oFont
                            .lblNote.Font = oFont
                            .lblItemID.Font = oFont
                            .lblAmount.Font = oFont
                            .lblNE.Font = oFont
                            .lblNameEquipped.Font = oFont
                            .lblEquippedItemID.Font = oFont
                            .lblAttribution.Font = oFont
                            .lblArm.Font = oFont

                        Case "Equipment_BtnRemove"
                            .SE_BTN_REMOVE = funcButton(.btnRemove, Line)

                        Case "Equipment_BtnChange"
                            .SE_BTN_CHANGE = funcButton(.btnChange, Line)

                        Case "Equipment_BtnClose"
                            .SE_BTN_ClOSE = funcButton(.btnClose, Line)

                        Case "Equipment_ListStatus"
                            SetBGI(.lv_Status, PATH_BGI, Line(BGI))
                            .lv_Status.Font = getFont(Line(FONT_SIZE))

                    End Select
                End With

            Next
        End With

        ' --- ショップ ---
        Me.clsShopItemC = New clsItemC(PATH_SHOP_ITEM & sShopC_NextFile)
        ' Both shop lists are built after the loop, so they use whatever file names the buy rows
        ' last set.
        Me.clsShopItemE = New clsItemE(PATH_SHOP_ITEM & sShopE_NextFile)


    End Sub

    ''' <summary>
    ''' Takes the row as a parameter, so it does not depend on the Line field. Unlike set_btn it
    ''' does not turn &lt;BR&gt; into line breaks, and it returns the row's SE so the caller can
    ''' store that button's sound.
    ''' </summary>
    Private Function funcButton(ByRef oBtn As Control, ByRef Line() As String) As String
        SetBGI(oBtn, PATH_BUTTON, Line(BGI))
        oBtn.Text = Line(TXT)
        oBtn.Font = getFont(Line(FONT_SIZE))
        Return Line(SE)
    End Function

    ''' <summary>
    ''' Reads the shared Line field rather than a parameter. It sets the button image and text but
    ''' not the font, which the callers set themselves.
    ''' </summary>
    Private Sub set_btn(ByRef oBtn As Button)

        SetBGI(oBtn, PATH_BUTTON, Line(BGI))

        oBtn.Text = Replace(Line(TXT), "<BR>", vbCrLf)

    End Sub

#End Region

#Region "以下イベントプロシージャ"
    ''' <summary>
    ''' Three sortie checks run in order: allowed units, the maximum count, then compulsory units.
    ''' The first failure shows a message, closes this form, opens the unit screen and returns. Only
    ''' when all three pass does the screen change.
    ''' </summary>
    Private Sub btnGoNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoNext.Click
        Dim i As Integer
        Dim j As Integer
        Dim sMsg As String
        Dim NumStr() As String

        sMsg = ""

        Call PlaySE(sSE_GO_NEXT)
        ' The save/load window, if it was opened from this screen, is closed before the checks
        ' run.
        frmSaveLoad.Close()

        '----------------------------
        '出撃不可能なユニットをえり好みしていた場合の判定
        '----------------------------
        If sUnitAbleToSally = "" Then
            '何もしない
        Else
            ' Only units whose Sally flag is "1" are tested against the allowed list. For example,
            ' with the list "3 12", ID 1 is refused because " 1 " is not found in " 3 12 ".
            For i = 0 To clsUnitPlayres.getLastIndex Step 1

                If clsUnitPlayres.Sally(i) = "1" Then
                    ' A unit counts as allowed when its ID is one of the space-separated IDs of the
                    ' allowed list, as the compulsory list below is split.
                    If InStr(" " & sUnitAbleToSally & " ", " " & clsUnitPlayres.ID(i) & " ") = 0 Then
                        sMsg = clsUnitPlayres.Name(i) & clsMasterConvertTerms.Data("frmCampe_Msg_CantSally")
                        MsgFrm(sMsg, Me)
                        CloseFrm(Me)
                        ' The unit screen opens on the refused unit, so the player can change that
                        ' unit's sortie directly.
                        Call frmUnit.FormLoad9(clsUnitPlayres.ID(i), True)
                        Exit Sub
                    End If
                End If

            Next i
        End If

        '----------------------------
        '最大出撃人数を超えていないか
        '----------------------------
        If sMaxUnitAbleToSally = "" Then
            '何もしない
        Else
            ' Compares the count of sortied units with the limit from Campe_CH. For example, with
            ' a limit of "5", six sortied units fail this check.
            If clsUnitPlayres.CountSallyUnit > sMaxUnitAbleToSally Then

                With clsMasterConvertTerms.Data
                    sMsg = "frmCampe_Msg_ToManyUnit"
                    MsgFrm(.Item(sMsg), Me)
                End With

                CloseFrm(Me)
                ' Unlike the other two checks, no single unit is at fault, so the unit screen
                ' opens with an empty ID.
                Call frmUnit.FormLoad9("", True)
                Exit Sub
            End If
        End If

        '----------------------------
        '強制的に出撃すべきユニットが出撃していない場合の判定
        '----------------------------
        If sUnitCompulsorySally = "" Then
            '何もしない
        Else
            ' IDs must be separated by exactly one space; two spaces in a row produce an empty
            ' token that is looked up like any other ID.
            NumStr = Split(sUnitCompulsorySally, " ")
            For j = 0 To UBound(NumStr) Step 1
                i = clsUnitPlayres.getIndexFromID(NumStr(j))
                Select Case i
                    ' An ID that is not found is reported through ErrMsg, together with the
                    ' current script name, as a script error.
                    Case Is < 0
                        sMsg = "wrong UnitID at UnitCompulsorySally in CampeScriptFile. UNIT_COMPULSORY_SALLY:" & sUnitCompulsorySally
                        Call ErrMsg(sMsg, sNextScriptFile)
                End Select

                ' Any Sally value other than "1" counts as not sortied.
                Select Case clsUnitPlayres.Sally(i)

                    Case "1"
                        '何もしない
                    Case Else
                        sMsg = clsUnitPlayres.Name(i) & clsMasterConvertTerms.Data("frmCampe_Msg_MustSally")
                        MsgFrm(sMsg, Me)
                        CloseFrm(Me)
                        Call frmUnit.FormLoad9(clsUnitPlayres.ID(i), True)
                        Exit Sub

                End Select
            Next
        End If

        '----------------------------
        '次の画面へ移行
        '----------------------------
        sNextScriptFile = GoNext.NextScriptFile
        ' sNextScriptFile is set first because the next screen reads its script name from that
        ' shared variable, as FormLoad2 does here.
        ChangeFrm(GoNext.NextForm, Me, GoNext.NextAnime)

    End Sub

    Private Sub btnShutDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShutDown.Click
        Call PlaySE(sSE_SHUT_DOWN)
        ' Closing MDIParent1 closes the parent window and, in WinForms, all of its MDI children.
        MDIParent1.Close()
    End Sub

    Private Sub btnSaveLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLoad.Click
        Call PlaySE(sSE_SAVE_LOAD)
        ' Enables saving and passes the same "CA" code that FormLoad2 gives to SaveFiles.
        frmSaveLoad.parameterShowBtnSave = True
        frmSaveLoad.parameterNextForm = "CA"
        frmSaveLoad.Show()
    End Sub

    Private Sub btnShowFrmDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowFrmDebug.Click
        frmDebug.Show()
    End Sub

    Private Sub btnUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnit.Click
        Call PlaySE(sSE_UNIT)
        ' This form is closed before the unit screen loads, and the empty ID means no unit is
        ' preselected.
        CloseFrm(Me)
        frmUnit.FormLoad9("", True)
    End Sub

    Private Sub btnShopCBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShopCBuy.Click
        Call PlaySE(sSE_SHOP_C_BUY)
        ' The buy and sell buttons on frmShop are toggled before it loads, so the shop opens in
        ' buy-only mode; the second argument is the player's cost-item inventory.
        frmShop.btnBuy.Enabled = True
        frmShop.btnSell.Enabled = False
        CloseFrm(Me)
        'frmCampeで保持しているclsShopItemCをそのまま渡す際には注意が必要
        frmShop.FormLoad9(Me.clsShopItemC, clsItemCPlayres)
    End Sub

    Private Sub btnShopEBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShopEBuy.Click
        Call PlaySE(sSE_SHOP_E_BUY)
        ' The same as the cost buy button, but it uses the enemy-item shop list and the player's
        ' enemy-item inventory.
        frmShop.btnBuy.Enabled = True
        frmShop.btnSell.Enabled = False
        CloseFrm(Me)
        'frmCampeで保持しているclsShopItemEをそのまま渡す際には注意が必要
        frmShop.FormLoad9(Me.clsShopItemE, clsItemEPlayres)
    End Sub

    Private Sub btnShopCSell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShopCSell.Click
        Call PlaySE(sSE_SHOP_C_SELL)
        ' Opens the shop in sell-only mode. The player's inventory is passed as both the list
        ' shown and the owned items.
        frmShop.btnBuy.Enabled = False
        frmShop.btnSell.Enabled = True
        CloseFrm(Me)
        'clsItemPlayresの初期値、frmCampe.clsShopItemCに関係なく、
        'clsItemCPlayresから都度読み込む。
        'なぜならバトル中にreload sellするかも知れないから
        frmShop.FormLoad9(clsItemCPlayres, clsItemCPlayres)
    End Sub

    Private Sub btnShopESell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShopESell.Click
        Call PlaySE(sSE_SHOP_E_SELL)
        ' The same sell-only setup, but for the enemy-item inventory.
        frmShop.btnBuy.Enabled = False
        frmShop.btnSell.Enabled = True
        CloseFrm(Me)
        'clsItemPlayresの初期値、frmCampe.clsShopItemEに関係なく、
        'clsItemEPlayresから都度読み込む。
        'なぜならバトル中にreload sellするかも知れないから
        frmShop.FormLoad9(clsItemEPlayres, clsItemEPlayres)
    End Sub

    Private Sub lblVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVolume.Click
        ' The volume window opens on top without closing this screen.
        frmVolume.Show()
    End Sub

#End Region

End Class
