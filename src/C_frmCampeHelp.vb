''' <summary>
''' Builds a fixed reference text when the form loads and shows it in lblHelp, listing each KBN (区分)
''' key beside its Japanese description. Keys are grouped by screen (camp, unit, shop and equipment
''' screens), and a blank line separates each group. Each entry is appended to a local string ending
''' in vbNewLine, so the text keeps the order it is written in. Nothing is read from outside, and
''' nothing else in the form changes the text afterwards. To add a key, append another line in its
''' group before the final assignment to lblHelp.Text.
''' </summary>
Public Class C_frmCampeHelp
    Private Sub C_frmCampeHelp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim help As String = ""

        help = help & "KBN(区分)の説明" & vbNewLine
        help = help & "" & vbNewLine
        help = help & "Campe_FO　　　　：キャンプ画面" & vbNewLine
        help = help & "Campe_NO　　　　：キャンプ画面　Note部分" & vbNewLine
        help = help & "Campe_NE　　　　：キャンプ画面　次へボタン" & vbNewLine
        help = help & "Campe_UN　　　　：キャンプ画面　ユニットボタン" & vbNewLine
        help = help & "Campe_ShopCBuy　：キャンプ画面　ショップ(消耗品)購入ボタン" & vbNewLine
        help = help & "Campe_ShopEBuy　：キャンプ画面　ショップ(装備品)購入ボタン" & vbNewLine
        help = help & "Campe_ShopCSell ：キャンプ画面　ショップ(消耗品)購入ボタン" & vbNewLine
        help = help & "Campe_ShopESell ：キャンプ画面　ショップ(装備品)購入ボタン" & vbNewLine
        help = help & "Campe_SL　　　　：キャンプ画面　Save/Loadボタン" & vbNewLine
        help = help & "Campe_SD　　　　：キャンプ画面　ShutDownボタン" & vbNewLine
        help = help & "Campe_CH　　　　：キャンプ画面　次へボタンを押したとき出撃可不可ユニットの設定" & vbNewLine
        help = help & "" & vbNewLine
        help = help & "Unit_FO　　　　　　　：ユニット画面" & vbNewLine
        help = help & "Unit_LI　　　　　　　：ユニット画面　ユニット一覧部" & vbNewLine
        help = help & "Unit_ST　　　　　　　：ユニット画面　ユニットステータス部" & vbNewLine
        help = help & "Unit_STDetail　　　　：ユニット画面　ユニットステータス部の装備品表示部分" & vbNewLine
        help = help & "Unit_BU　　　　　　　：ユニット画面　装備変更ボタン" & vbNewLine
        help = help & "Unit_BtnMatterAttack ：ユニット画面　特殊物理攻撃ボタン" & vbNewLine
        help = help & "Unit_BtnMagicAttack　：ユニット画面　攻撃魔法ボタン" & vbNewLine
        help = help & "Unit_BtnMagicRecovery：ユニット画面　回復魔法ボタン" & vbNewLine
        help = help & "Unit_BtnClose　　　　：ユニット画面　Closeボタン" & vbNewLine
        help = help & "Unit_MagicList　　　 ：ユニット画面　魔法一覧部" & vbNewLine
        help = help & "" & vbNewLine
        help = help & "Shop_FO　　　　：ショップ画面" & vbNewLine
        help = help & "Shop_LI　　　　：ショップ画面　アイテム一覧部" & vbNewLine
        help = help & "Shop_ST　　　　：ショップ画面　アイテムス詳細部" & vbNewLine
        help = help & "Shop_BtnBuy　　：ショップ画面　購入ボタン" & vbNewLine
        help = help & "Shop_BtnSell　 ：ショップ画面　売却ボタン" & vbNewLine
        help = help & "Shop_BtnClose　：ショップ画面　Closeボタン" & vbNewLine
        help = help & "Shop_ListStatus：ショップ画面　装備可不可ユニット一覧部" & vbNewLine
        help = help & "" & vbNewLine
        help = help & "Equipment_FO　　　　：装備品画面" & vbNewLine
        help = help & "Equipment_LI　　　　：装備品画面　装備品一覧部" & vbNewLine
        help = help & "Equipment_ST　　　　：装備品画面　装備品ステータス部" & vbNewLine
        help = help & "Equipment_BtnRemove ：装備品画面　はずすボタン" & vbNewLine
        help = help & "Equipment_BtnChange ：装備品画面　変更ボタン" & vbNewLine
        help = help & "Equipment_BtnClose　：装備品画面　Closeボタン" & vbNewLine
        help = help & "Equipment_ListStatus：装備品画面　装備変更後のステータス変化表示部" & vbNewLine
        Me.lblHelp.Text = help
    End Sub
End Class
