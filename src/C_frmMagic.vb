''' <summary>
''' Edits the records of one magic master: parameterKbn, set by the caller before the form loads,
''' decides which of three shared masters in modComCopyOfFile clsM points at and which boxes and
''' panels are enabled. Load fills a two-column ID and name list through DrowList, and choosing a
''' row copies every field of that record into the boxes and ID labels. Add passes all fields back
''' through AddOrUpdateRecord, Delete blanks the ID of the matching record, and both then call
''' HashToFile and redraw the list. Reference buttons hand a master and two of this form's labels to
''' the shared C_frmMasterList, clear buttons empty those labels, and each numeric box goes to
''' ChkNum when it loses focus.
''' </summary>
Public Class C_frmMagic
    ''' <summary>
    ''' Read only in Load: 1 picks the physical attack master, 2 the magic attack master and 3 the
    ''' recovery master.
    ''' </summary>
    Public parameterKbn As Integer											'パラメータ区分
    ''' <summary>
    ''' Set once in Load and then used by DrowList, add, delete and selection alike, so all of them
    ''' read and write the same master.
    ''' </summary>
    Private clsM As clsMagic2												'魔法マスタのサマリークラス

#Region "フォーム関連処理"
    '-------------------------------------------------------------
    '　フォームクローズイベント
    '-------------------------------------------------------------
    Private Sub C_frmMagic_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Shows the menu again and closes the shared master list, so a list opened from this form
        ' does not stay open after it; this runs for the close button and for any other way the
        ' form is closed.
        Call C_frmMenu.Show()
        Call C_frmMasterList.Close()
    End Sub

    '-------------------------------------------------------------
    '　フォームロードイベント
    '-------------------------------------------------------------
    '　　押されたボタンにより、画面の設定を行う
    '-------------------------------------------------------------
    Private Sub C_frmMagic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '初期設定
        Me.Panel1.Enabled = False											'【強化】画面用パネル
        Me.Panel2.Enabled = False											'【強化】画面用パネル
        ' Together with the two panel lines above, these defaults are set before the Select Case
        ' so that case 3 can replace them; cases 1 and 2 keep them as set here.
        Me.lblHealth.Text = "敵に与える状態異常"										'【攻撃物理魔法】状態異常
        Me.lblAttributionMatterAttack.Text = "攻撃時物理属性"						'【攻撃物理魔法】攻撃時物理属性ヘッダー
        Me.lbllblAttributionMagicAttack.Text = "攻撃時魔法属性"					'【攻撃物理魔法】攻撃時魔法属性ヘッダー
        '攻撃魔法回復魔法強化魔法のファイル情報を事前取得
        Select Case parameterKbn
            ' Case 1 enables only the attack correction box, case 2 only the magic attack
            ' correction box, and case 3 disables both. Any other value leaves clsM unset here,
            ' yet DrowList at the end of Load reads it, so the caller must set parameterKbn to 1,
            ' 2 or 3 before the form loads.
            Case 1
                clsM = modComCopyOfFile.clsMatterAttackMaster
                Me.txtPoworCorrectionValue.Enabled = True										'【攻撃物理魔法】攻撃力補正値
                Me.lblPoworCorrectionValue.Enabled = True										'【攻撃物理魔法】攻撃力補正値
                Me.txtMagicPoworCorrectionValue.Enabled = False								'【攻撃物理魔法】魔法攻撃力補正値
                Me.lblMagicPoworCorrectionValue.Enabled = False								'【攻撃物理魔法】魔法攻撃力補正値
            Case 2
                clsM = modComCopyOfFile.clsMagicAttackMaster
                Me.txtPoworCorrectionValue.Enabled = False									'【攻撃物理魔法】攻撃力補正値
                Me.lblPoworCorrectionValue.Enabled = False									'【攻撃物理魔法】攻撃力補正値
                Me.txtMagicPoworCorrectionValue.Enabled = True								'【攻撃物理魔法】魔法攻撃力補正値
                Me.lblMagicPoworCorrectionValue.Enabled = True								'【攻撃物理魔法】魔法攻撃力補正値
            Case 3
                clsM = modComCopyOfFile.clsMagicRecoveryMaster
                Me.txtPoworCorrectionValue.Enabled = False									'【攻撃物理魔法】攻撃力補正値
                Me.lblPoworCorrectionValue.Enabled = False									'【攻撃物理魔法】攻撃力補正値
                Me.txtMagicPoworCorrectionValue.Enabled = False								'【攻撃物理魔法】魔法攻撃力補正値
                Me.lblMagicPoworCorrectionValue.Enabled = False								'【攻撃物理魔法】魔法攻撃力補正値
                ' Only the recovery master enables the two panels, so for cases 1 and 2 whatever
                ' those panels hold can be filled in by a list selection but not edited.
                Me.Panel1.Enabled = True														'【強化】画面用パネル
                Me.Panel2.Enabled = True														'【強化】画面用パネル
                Me.lblHealth.Text = "治療する状態異常"													'【攻撃物理魔法】状態異常
                Me.lblAttributionMatterAttack.Text = "付加する攻撃時物理属性"						'【攻撃物理魔法】攻撃時物理属性ヘッダー
                Me.lbllblAttributionMagicAttack.Text = "付加する攻撃時魔法属性"					'【攻撃物理魔法】攻撃時魔法属性ヘッダー
        End Select

        '-------------------------------------------------------------
        '　リストビューコントロールの設定
        '-------------------------------------------------------------
        Me.lv_List.View = View.Details							'リストビューの表示形式(明細)
        Me.lv_List.HideSelection = True							'選択時にハイライトさせる
        Me.lv_List.FullRowSelect = True							'行選択を全体にする
        Me.lv_List.CheckBoxes = False								'チェックボックスを非表示
        Me.lv_List.HeaderStyle = ColumnHeaderStyle.Nonclickable				'カラムヘッダークリック時の動きを無効化
        '列の追加
        Call Me.lv_List.Columns.Add("ID", 50, HorizontalAlignment.Left)
        Call Me.lv_List.Columns.Add("名前", 150, HorizontalAlignment.Left)
        ' DrowList has to come after the columns are added and after clsM has been chosen above.
        Call DrowList()
    End Sub

    '-------------------------------------------------------------
    '　リストビューへの一覧表示
    '-------------------------------------------------------------
    '　　事前export ⇒ 表示 
    '-------------------------------------------------------------
    Private Sub DrowList()
        ' Clearing first turns every call into a full redraw, so Add and Delete can call this
        ' again without duplicating rows.
        Call Me.lv_List.Items.Clear()								'リストビューのデータを全てクリア
        'データの取得とリストビューへの追加（ここだけ別処理）
        Dim iList As System.Windows.Forms.ListViewItem
        Dim i As Integer
        With clsM
            ' Walks each index from 0 to getLastIndex; if that returns -1 the body never runs and
            ' the list stays empty. Rows are then sorted by item text, which is the ID compared as
            ' a string, so ID 10 is placed before ID 9.
            For i = 0 To .getLastIndex()
                iList = New System.Windows.Forms.ListViewItem
                iList.Text = .ID(i)
                iList.SubItems.Add(.Name(i))
                Call Me.lv_List.Items.Add(iList)
            Next
        End With
        '表示順のセット
        Me.lv_List.Sorting = SortOrder.Ascending					'昇順
    End Sub

#End Region

#Region "更新処理"
    '-------------------------------------------------------------
    '　追加更新ボタンをクリック
    '-------------------------------------------------------------
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        'IDの入力チェック
        If Trim(Me.txtID.Text) = "" Then
            ' Only the ID is required here; every other field, blank or not, is passed on exactly
            ' as typed.
            Call MsgBox("IDを入力してください。")
            Call Me.txtID.Focus()
            Exit Sub
        End If
        '既に登録されている場合、変更される
        With clsM
            ' Arguments are positional, so their order must stay in step with AddOrUpdateRecord;
            ' the slot between the sound effect and the minimum range always gets an empty string.
            ' The note replaces vbCrLf before vbLf, because the other order would leave the
            ' carriage return behind: a note of a, CRLF, b is stored as a<BR>b.
            Call .AddOrUpdateRecord(
            Me.txtID.Text,
            Me.txtName.Text,
            Replace(Replace(Me.txtNote.Text, vbCrLf, "<BR>"), vbLf, "<BR>"),
            Me.txtPoworCorrectionValue.Text,
            Me.txtMagicPoworCorrectionValue.Text,
            Me.txtMPConsumption.Text,
            Me.lblJobID.Text,
            Me.txtLV.Text,
            Me.lblSexID.Text,
            Me.lblAbleToUse.Text,
            Me.lblUnitID.Text,
            Me.txtPrice.Text,
            Me.lblSoundEfect.Text,
            "",
            Me.txtMinRange.Text,
            Me.txtMaxRange.Text,
            Me.txtAriaOfWeapon.Text,
            Me.lblIFF.Text,
            Me.lblHealthID.Text,
            Me.txtHP.Text,
            Me.txtPowor.Text,
            Me.txtMagicPowor.Text,
            Me.txtGuard.Text,
            Me.txtMagicGuard.Text,
            Me.txtInstantaneous.Text,
            Me.txtTecnic.Text,
            Me.txtReflexes.Text,
            Me.txtCharm.Text,
            Me.txtMovingRange.Text,
            Me.lblAttributionMatterAttackID.Text,
            Me.lblAttributionMatterGuardID.Text,
            Me.lblAttributionMagicAttackID.Text,
            Me.lblAttributionMagicGuardID.Text)
            ' HashToFile follows every add or update, and DrowList then rebuilds the list from
            ' clsM. Afterwards only the ID box is cleared; every other field keeps its value for
            ' the next entry.
            Call .HashToFile()
            'リスト再表示
            Call Me.DrowList()
        End With
        '手入力項目は全クリア
        Me.txtID.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　削除ボタンをクリック
    '-------------------------------------------------------------
    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click
        Dim Index As Integer
        With clsM
            'マスタの中身を空にする
            Index = .getIndexFromID(Trim(Me.txtID.Text()))
            If Index < 0 Then
                Exit Sub
            Else
                ' The record is emptied by blanking its ID; nothing is removed from clsM at this
                ' step.
                .ID(Index) = ""
            End If
            'ファイルを再作成
            Call .HashToFile()
            ' HashToFile writes first and FileToHash reads back before DrowList, so the redraw
            ' uses what was just reloaded. Unlike Add, this leaves the ID box and every other
            ' field as they were.
            Call .FileToHash()
            'リストボックスに表示
            Call Me.DrowList()
        End With
    End Sub

#End Region

#Region "取得データクリア・呼び出しフォームの設定処理"
    '-------------------------------------------------------------
    '　リストビューの動き
    '-------------------------------------------------------------
    Private Sub lv_List_KeyDown(sender As Object, e As KeyEventArgs) Handles lv_List.KeyDown
        ' Every key press on the list is handed to NoShiftKey with its event args.
        Call NoShiftKey(e)
    End Sub


    '-------------------------------------------------------------
    '　リストビューの項目選択
    '-------------------------------------------------------------
    Private Sub lv_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lv_List.SelectedIndexChanged
        Dim Index As Integer

        ' This reads as (Count > 0) = False, so it leaves when the list has no rows or no focused
        ' row. That happens, for example, while DrowList clears and refills it.
        If Me.lv_List.Items.Count > 0 = False OrElse Me.lv_List.FocusedItem Is Nothing Then Exit Sub

        With clsM
            ' The focused row's text is the ID written by DrowList; it is turned back into an
            ' index into clsM, and every field below is read at that one index.
            Index = .getIndexFromID(Me.lv_List.FocusedItem.Text)
            ' The name labels beside the ID labels are looked up from their masters.
            Me.txtID.Text = .ID(Index)
            Me.txtName.Text = .Name(Index)
            ' Reverses the replacement made in btnAdd_Click: a stored a<BR>b shows as two lines,
            ' and a note typed with a literal <BR> also comes back as a line break.
            Me.txtNote.Text = Replace(.Note(Index), "<BR>", vbCrLf)
            Me.txtPoworCorrectionValue.Text = .PoworCorrectionValue(Index)							'【攻撃物理魔法】攻撃力補正値
            Me.txtMagicPoworCorrectionValue.Text = .MagicPoworCorrectionValue(Index)			'【攻撃物理魔法】魔法攻撃力補正値
            Me.txtMPConsumption.Text = .MPConsumption(Index)										'【攻撃物理魔法】MP消費
            Me.lblJobID.Text = .Job(Index)
            ' Each ID label below is paired with a name label, the same pairs that the reference
            ' and clear buttons further down write to or empty.
            Me.lblJobData.Text = modComCopyOfFile.clsMasterJob.Data(.Job(Index))
            Me.txtLV.Text = .LV(Index)
            Me.lblSexID.Text = .Sex(Index)
            Me.lblSexData.Text = modComCopyOfFile.clsMasterSex.Data(.Sex(Index))
            Me.lblAbleToUse.Text = .AbleToUse(Index)
            Me.lblUnitID.Text = .UnitID(Index)
            ' The unit name comes from getNameFromID; every other name label is filled through
            ' Data.
            Me.lblUnitName.Text = modComCopyOfFile.clsUnitMaster.getNameFromID(.UnitID(Index))
            Me.txtPrice.Text = .Price(Index)
            Me.lblSoundEfect.Text = .SoundEfect(Index)
            Me.txtMinRange.Text = .MinRange(Index)													'【攻撃物理魔法】最短射程距離
            Me.txtMaxRange.Text = .MaxRange(Index)													'【攻撃物理魔法】最大射程距離
            Me.txtAriaOfWeapon.Text = .AriaOfWeapon(Index)											'【攻撃物理魔法】攻撃影響範囲
            Me.lblIFF.Text = .IFF(Index)																'【攻撃物理魔法】照射をもたなければtrue
            Me.lblHealthID.Text = .Health(Index)													'【攻撃物理魔法】状態異常ID
            Me.lblHealthData.Text = modComCopyOfFile.clsMasterStatusAbnormality.Data(.Health(Index))
            Me.txtHP.Text = .HP(Index)																'【強化】回復するHP
            Me.txtPowor.Text = .Powor(Index)															'【強化】増加攻撃力
            Me.txtMagicPowor.Text = .MagicPowor(Index)												'【強化】増加魔法攻撃力
            Me.txtGuard.Text = .Guard(Index)															'【強化】増加防御力
            Me.txtMagicGuard.Text = .MagicGuard(Index)												'【強化】増加魔法防御
            Me.txtInstantaneous.Text = .Instantaneous(Index)												'【強化】増加する瞬発力
            Me.txtTecnic.Text = .Tecnic(Index)															'【強化】増加する技量
            Me.txtReflexes.Text = .Reflexes(Index)													'【強化】増加する反射神経
            Me.txtCharm.Text = .Charm(Index)															'【強化】増加する魅力
            Me.txtMovingRange.Text = .MovingRange(Index)												'【強化】増カロする移動可能範囲
            Me.lblAttributionMatterAttackID.Text = .AttributionMatterAttack(Index)					'【強化】付加する物理属性（攻撃時）
            ' Physical attack and physical guard both look up clsMasterAttributionMatter, while
            ' the two magic attributes both use clsMasterAttributionMagic.
            Me.lblAttributionMatterAttackData.Text = modComCopyOfFile.clsMasterAttributionMatter.Data(.AttributionMatterAttack(Index))
            Me.lblAttributionMatterGuardID.Text = .AttributionMatterGuard(Index)					'【強化】付加する物理属性（防御時）
            Me.lblAttributionMatterGuardData.Text = modComCopyOfFile.clsMasterAttributionMatter.Data(.AttributionMatterGuard(Index))
            Me.lblAttributionMagicAttackID.Text = .AttributionMagicAttack(Index)					'【強化】付加する魔法属性（攻撃時）
            Me.lblAttributionMagicAttackData.Text = modComCopyOfFile.clsMasterAttributionMagic.Data(.AttributionMagicAttack(Index))
            Me.lblAttributionMagicGuardID.Text = .AttributionMagicGuard(Index)					'【強化】付加する魔法属性（防御時）
            Me.lblAttributionMagicGuardData.Text = modComCopyOfFile.clsMasterAttributionMagic.Data(.AttributionMagicGuard(Index))
        End With
    End Sub


    '-------------------------------------------------------------
    '　敵味方識別のクリック
    '-------------------------------------------------------------
    Private Sub btnIFF1_Click(sender As Object, e As EventArgs) Handles btnIFF1.Click
        ' The IFF flag lives only as the text 1 or 0 of lblIFF, and btnAdd_Click passes that text
        ' on unchanged.
        Me.lblIFF.Text = CStr(1)
    End Sub

    '-------------------------------------------------------------
    '　敵味方識別のクリック
    '-------------------------------------------------------------
    Private Sub btnIFF0_Click(sender As Object, e As EventArgs) Handles btnIFF0.Click
        Me.lblIFF.Text = CStr(0)
    End Sub

    '-------------------------------------------------------------
    '　使用可能フラグ
    '-------------------------------------------------------------
    Private Sub btnAbleToUse1_Click(sender As Object, e As EventArgs) Handles btnAbleToUse1.Click
        ' The usable flag works the same way through lblAbleToUse.
        Me.lblAbleToUse.Text = CStr(1)
    End Sub

    '-------------------------------------------------------------
    '　使用可能フラグ
    '-------------------------------------------------------------
    Private Sub btnAbleToUse0_Click(sender As Object, e As EventArgs) Handles btnAbleToUse0.Click
        Me.lblAbleToUse.Text = CStr(0)
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照性別のクリックイベント
    '-------------------------------------------------------------
    Private Sub btnSex_Click(sender As Object, e As EventArgs) Handles btnSex.Click
        ' Each reference button sets the same three parameters on the one shared C_frmMasterList
        ' and shows it: the master to browse, this form's ID label and its name label. Opening
        ' another reference replaces all three on that same instance.
        C_frmMasterList.parameterClsMaster = modComCopyOfFile.clsMasterSex
        C_frmMasterList.parameterObjID = Me.lblSexID
        C_frmMasterList.parameterObjData = Me.lblSexData
        Call C_frmMasterList.Show()
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照兵種のクリックイベント
    '-------------------------------------------------------------
    Private Sub btnJob_Click(sender As Object, e As EventArgs) Handles btnJob.Click
        ' Same pattern with the job master and the job label pair.
        C_frmMasterList.parameterClsMaster = modComCopyOfFile.clsMasterJob
        C_frmMasterList.parameterObjID = Me.lblJobID
        C_frmMasterList.parameterObjData = Me.lblJobData
        Call C_frmMasterList.Show()
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照状態異常マスターのクリックイベント
    '-------------------------------------------------------------
    Private Sub btnHealth_Click(sender As Object, e As EventArgs) Handles btnHealth.Click
        C_frmMasterList.parameterClsMaster = modComCopyOfFile.clsMasterStatusAbnormality
        C_frmMasterList.parameterObjID = Me.lblHealthID
        C_frmMasterList.parameterObjData = Me.lblHealthData
        Call C_frmMasterList.Show()
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照用ユニットのクリックイベント
    '-------------------------------------------------------------
    Private Sub btnUnit_Click(sender As Object, e As EventArgs) Handles btnUnit.Click
        ' The unit pair uses lblUnitName as its name label, the one the selection handler fills
        ' through getNameFromID.
        C_frmMasterList.parameterClsMaster = modComCopyOfFile.clsUnitMaster
        C_frmMasterList.parameterObjID = Me.lblUnitID
        C_frmMasterList.parameterObjData = Me.lblUnitName
        Call C_frmMasterList.Show()
    End Sub

    '-------------------------------------------------------------
    '　効果音ファイル選択
    '-------------------------------------------------------------
    Private Sub btnSoundEfect_Click(sender As Object, e As EventArgs) Handles btnSoundEfect.Click
        ' subFile receives the sound effect folder PATH_SE and the label that btnAdd_Click saves
        ' as the sound effect; btnImport_Click uses the same folder.
        Call subFile(PATH_SE, Me.lblSoundEfect)
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照攻撃時物理属性
    '-------------------------------------------------------------
    Private Sub btnAttributionMatterAttack_Click(sender As Object, e As EventArgs) Handles btnAttributionMatterAttack.Click
        ' Shares clsMasterAttributionMatter with the guard button below; only the target labels
        ' differ.
        C_frmMasterList.parameterClsMaster = modComCopyOfFile.clsMasterAttributionMatter
        C_frmMasterList.parameterObjID = Me.lblAttributionMatterAttackID
        C_frmMasterList.parameterObjData = Me.lblAttributionMatterAttackData
        Call C_frmMasterList.Show()
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照防御時物理属性
    '-------------------------------------------------------------
    Private Sub btnAttributionMatterGuard_Click(sender As Object, e As EventArgs) Handles btnAttributionMatterGuard.Click
        C_frmMasterList.parameterClsMaster = modComCopyOfFile.clsMasterAttributionMatter
        C_frmMasterList.parameterObjID = Me.lblAttributionMatterGuardID
        C_frmMasterList.parameterObjData = Me.lblAttributionMatterGuardData
        Call C_frmMasterList.Show()
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照攻撃時魔法属性
    '-------------------------------------------------------------
    Private Sub btnAttributionMagicAttack_Click(sender As Object, e As EventArgs) Handles btnAttributionMagicAttack.Click
        ' Shares clsMasterAttributionMagic with the guard button below; only the target labels
        ' differ.
        C_frmMasterList.parameterClsMaster = modComCopyOfFile.clsMasterAttributionMagic
        C_frmMasterList.parameterObjID = Me.lblAttributionMagicAttackID
        C_frmMasterList.parameterObjData = Me.lblAttributionMagicAttackData
        Call C_frmMasterList.Show()
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照防御時魔法属性
    '-------------------------------------------------------------
    Private Sub btnAttributionMagicGuard_Click(sender As Object, e As EventArgs) Handles btnAttributionMagicGuard.Click
        C_frmMasterList.parameterClsMaster = modComCopyOfFile.clsMasterAttributionMagic
        C_frmMasterList.parameterObjID = Me.lblAttributionMagicGuardID
        C_frmMasterList.parameterObjData = Me.lblAttributionMagicGuardData
        Call C_frmMasterList.Show()
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照性別のクリアイベント
    '-------------------------------------------------------------
    Private Sub btnClearSex_Click(sender As Object, e As EventArgs) Handles btnClearSex.Click
        ' Clearing empties both the ID and its name label, so the next add saves an empty string
        ' for this field.
        Me.lblSexID.Text = ""
        Me.lblSexData.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照兵種のクリアイベント
    '-------------------------------------------------------------
    Private Sub btnClearJob_Click(sender As Object, e As EventArgs) Handles btnClearJob.Click
        Me.lblJobID.Text = ""
        Me.lblJobData.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照用ユニットのクリアイベント
    '-------------------------------------------------------------
    Private Sub btnClearUnit_Click(sender As Object, e As EventArgs) Handles btnClearUnit.Click
        Me.lblUnitID.Text = ""
        Me.lblUnitName.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　効果音クリアイベント
    '-------------------------------------------------------------
    Private Sub btnClearSoundEfect_Click(sender As Object, e As EventArgs) Handles btnClearSoundEfect.Click
        ' The sound effect has a single label, so only that label is emptied.
        Me.lblSoundEfect.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照状態異常マスタークリックイベント
    '-------------------------------------------------------------
    Private Sub btnClearHealth_Click(sender As Object, e As EventArgs) Handles btnClearHealth.Click
        Me.lblHealthID.Text = ""
        Me.lblHealthData.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照攻撃時物理属性クリックイベント
    '-------------------------------------------------------------
    Private Sub btnClearAttributionMatterAttack_Click(sender As Object, e As EventArgs) Handles btnClearAttributionMatterAttack.Click
        Me.lblAttributionMatterAttackID.Text = ""
        Me.lblAttributionMatterAttackData.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照防御時物理属性クリックイベント
    '-------------------------------------------------------------
    Private Sub btnClearAttributionMatterGuard_Click(sender As Object, e As EventArgs) Handles btnClearAttributionMatterGuard.Click
        Me.lblAttributionMatterGuardID.Text = ""
        Me.lblAttributionMatterGuardData.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照攻撃時魔法属性クリックイベント
    '-------------------------------------------------------------
    Private Sub btnClearAttributionMagicAttack_Click(sender As Object, e As EventArgs) Handles btnClearAttributionMagicAttack.Click
        Me.lblAttributionMagicAttackID.Text = ""
        Me.lblAttributionMagicAttackData.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　対象マスター参照防御時魔法属性クリックイベント
    '-------------------------------------------------------------
    Private Sub btnClearAttributionMagicGuard_Click(sender As Object, e As EventArgs) Handles btnClearAttributionMagicGuard.Click
        ' As with every clear button, nothing reaches clsM until the next add.
        Me.lblAttributionMagicGuardID.Text = ""
        Me.lblAttributionMagicGuardData.Text = ""
    End Sub

    '-------------------------------------------------------------
    '　閉じるボタンクリックイベント
    '-------------------------------------------------------------
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Closing runs C_frmMagic_FormClosing, which shows the menu again and closes the master
        ' list.
        Call Me.Close()
    End Sub

#End Region

#Region "インポート処理"

    '-------------------------------------------------------------
    '　音声を取り込み
    '-------------------------------------------------------------
    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        ' ImportFile gets the folder dialog held by C_frmMenu, the sound folder PATH_SE and this
        ' form.
        Call ImportFile(C_frmMenu.fbd, PATH_SE, Me)
    End Sub

#End Region

#Region "txtボックスの数字チェック"
    ''' <summary>
    ''' Each numeric box calls ChkNum with itself when it loses focus; the ID, name and note boxes
    ''' have no such handler.
    ''' </summary>
    Private Sub txtPoworCorrectionValue_LostFocus(sender As Object, e As EventArgs) Handles txtPoworCorrectionValue.LostFocus					'攻撃力補正値
        Call ChkNum(Me.txtPoworCorrectionValue)
    End Sub
    ''' <summary>
    ''' A box disabled in Load, as this one is for cases 1 and 3, cannot take focus, so its handler
    ''' runs only while the box is enabled.
    ''' </summary>
    Private Sub txtMagicPoworCorrectionValue_LostFocus(sender As Object, e As EventArgs) Handles txtMagicPoworCorrectionValue.LostFocus		'魔法攻撃力補値
        Call ChkNum(Me.txtMagicPoworCorrectionValue)
    End Sub
    Private Sub txtMPConsumption_LostFocus(sender As Object, e As EventArgs) Handles txtMPConsumption.LostFocus		'MP消費
        Call ChkNum(Me.txtMPConsumption)
    End Sub
    Private Sub txtLV_LostFocus(sender As Object, e As EventArgs) Handles txtLV.LostFocus							'使用可能最小レベル
        Call ChkNum(Me.txtLV)
    End Sub
    Private Sub txtPrice_LostFocus(sender As Object, e As EventArgs) Handles txtPrice.LostFocus							'価格
        Call ChkNum(Me.txtPrice)
    End Sub
    Private Sub txtMinRange_LostFocus(sender As Object, e As EventArgs) Handles txtMinRange.LostFocus						'最小射程
        Call ChkNum(Me.txtMinRange)
    End Sub
    Private Sub txtMaxRange_LostFocus(sender As Object, e As EventArgs) Handles txtMaxRange.LostFocus						'最大射程
        Call ChkNum(Me.txtMaxRange)
    End Sub
    Private Sub txtAriaOfWeapon_LostFocus(sender As Object, e As EventArgs) Handles txtAriaOfWeapon.LostFocus				'攻撃影響範囲
        Call ChkNum(Me.txtAriaOfWeapon)
    End Sub
    Private Sub txtHP_LostFocus(sender As Object, e As EventArgs) Handles txtHP.LostFocus										'【強化】回復するHP
        Call ChkNum(Me.txtHP)
    End Sub
    Private Sub txtPowor_LostFocus(sender As Object, e As EventArgs) Handles txtPowor.LostFocus									'【強化】増加攻撃力
        Call ChkNum(Me.txtPowor)
    End Sub
    Private Sub txtMagicPowor_LostFocus(sender As Object, e As EventArgs) Handles txtMagicPowor.LostFocus						'【強化】増加魔法攻撃力
        Call ChkNum(Me.txtMagicPowor)
    End Sub
    Private Sub txtGuard_LostFocus(sender As Object, e As EventArgs) Handles txtGuard.LostFocus									'【強化】増加防御力
        Call ChkNum(Me.txtGuard)
    End Sub
    Private Sub txtMagicGuard_LostFocus(sender As Object, e As EventArgs) Handles txtMagicGuard.LostFocus						'【強化】増加魔法防御
        Call ChkNum(Me.txtMagicGuard)
    End Sub
    Private Sub txtInstantaneous_LostFocus(sender As Object, e As EventArgs) Handles txtInstantaneous.LostFocus							'【強化】増加する瞬発力
        Call ChkNum(Me.txtInstantaneous)
    End Sub
    Private Sub txtTecnic_LostFocus(sender As Object, e As EventArgs) Handles txtTecnic.LostFocus						'【強化】増加する技量
        Call ChkNum(Me.txtTecnic)
    End Sub
    Private Sub txtReflexes_LostFocus(sender As Object, e As EventArgs) Handles txtReflexes.LostFocus							'【強化】増加する反射神経
        Call ChkNum(Me.txtReflexes)
    End Sub
    Private Sub txtCharm_LostFocus(sender As Object, e As EventArgs) Handles txtCharm.LostFocus									'【強化】増加する魅力
        Call ChkNum(Me.txtCharm)
    End Sub
    ''' <summary>
    ''' A numeric box added later needs its own handler like these to be checked at all.
    ''' </summary>
    Private Sub txtMovingRange_LostFocus(sender As Object, e As EventArgs) Handles txtMovingRange.LostFocus						'【強化】増カロする移動可能範囲
        Call ChkNum(Me.txtMovingRange)
    End Sub
#End Region

End Class
