<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class C_frmDrama
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' GroupBox3 and every control declared after it are WithEvents fields, so any method in this
    ''' partial class with a Handles clause on one of them is attached when the field is assigned
    ''' and detached when the field is replaced or set to Nothing.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClearAddItemE As System.Windows.Forms.Button
    Friend WithEvents btnAddItemCAmount As System.Windows.Forms.Button
    ''' <summary>
    ''' The item ID and name are shown in Labels, which take no typed input, so these values change
    ''' only when code sets their Text.
    ''' </summary>
    Friend WithEvents lblAddItemEName As System.Windows.Forms.Label
    Friend WithEvents lblAddItemEID As System.Windows.Forms.Label
    ''' <summary>
    ''' The C item has its own clear button, add button and ID and name labels, separate from the E
    ''' item's controls above.
    ''' </summary>
    Friend WithEvents btnClearAddItemC As System.Windows.Forms.Button
    Friend WithEvents btnAddItemC As System.Windows.Forms.Button
    Friend WithEvents lblAddItemCName As System.Windows.Forms.Label
    Friend WithEvents lblAddItemCID As System.Windows.Forms.Label
    ''' <summary>
    ''' The item amounts and the money change arrive as TextBox text, not as numbers.
    ''' </summary>
    Friend WithEvents txtAddItemEAmount As System.Windows.Forms.TextBox
    ''' <summary>
    ''' As Friend fields, these boxes and the other controls can be read and written by any code in
    ''' the same assembly, not only by this form.
    ''' </summary>
    Friend WithEvents txtAddItemCAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtAddMoney As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox2 holds three parallel sets of controls, for matter attack, magic attack and magic
    ''' recovery. Each set has an ID button, a clear button, ID and name labels, an AbleToUse label
    ''' and a pair of buttons suffixed 0 and 1.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAbleToUse_MagicRecovery As System.Windows.Forms.Label
    ''' <summary>
    ''' Each pair of buttons suffixed 0 and 1 goes with the lblAbleToUse label of the same set.
    ''' </summary>
    Friend WithEvents btnAbleToUse_MagicRecovery0 As System.Windows.Forms.Button
    Friend WithEvents btnAbleToUse_MagicRecovery1 As System.Windows.Forms.Button
    Friend WithEvents btnClearMagicRecoveryID As System.Windows.Forms.Button
    Friend WithEvents lblMagicRecoveryName As System.Windows.Forms.Label
    Friend WithEvents lblMagicRecoveryID As System.Windows.Forms.Label
    Friend WithEvents btnMagicRecoveryID As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents lblAbleToUse_MagicAttack As System.Windows.Forms.Label
    Friend WithEvents btnAbleToUse_MagicAttack0 As System.Windows.Forms.Button
    Friend WithEvents btnAbleToUse_MagicAttack1 As System.Windows.Forms.Button
    Friend WithEvents btnClearMagicAttackID As System.Windows.Forms.Button
    Friend WithEvents lblMagicAttackName As System.Windows.Forms.Label
    Friend WithEvents lblMagicAttackID As System.Windows.Forms.Label
    Friend WithEvents btnMagicAttackID As System.Windows.Forms.Button
    Friend WithEvents lblAbleToUse_MatterAttack As System.Windows.Forms.Label
    Friend WithEvents btnAbleToUse_MatterAttack0 As System.Windows.Forms.Button
    Friend WithEvents btnAbleToUse_MatterAttack1 As System.Windows.Forms.Button
    Friend WithEvents btnClearMatterAttackID As System.Windows.Forms.Button
    Friend WithEvents lblMatterAttackName As System.Windows.Forms.Label
    Friend WithEvents lblMatterAttackID As System.Windows.Forms.Label
    Friend WithEvents btnMatterAttackID As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox4 holds the add-unit controls and the controls for going to another episode or
    ''' scenario.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents btnClearAddUnit As System.Windows.Forms.Button
    Friend WithEvents btnAddUnit As System.Windows.Forms.Button
    Friend WithEvents lblAddUnitName As System.Windows.Forms.Label
    Friend WithEvents lblAddUnitID As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order of these declarations does not set which container holds each control; chkGoOther,
    ''' PanelGoOther and the controls after it get their parents where they are added to a Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents chkGoOther As System.Windows.Forms.CheckBox
    Friend WithEvents PanelGoOther As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    ''' <summary>
    ''' Whether cmbGoOther accepts typed text or only picks from its list depends on its
    ''' DropDownStyle property.
    ''' </summary>
    Friend WithEvents cmbGoOther As System.Windows.Forms.ComboBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    ''' <summary>
    ''' The episode and scenario to go to are typed as free text, so nothing at the control level
    ''' limits what is entered.
    ''' </summary>
    Friend WithEvents txtGoOtherEpisode As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtGoOtherScenario As System.Windows.Forms.TextBox

    ''' <summary>
    ''' These parameters are Public String fields and hold Nothing until something assigns them.
    ''' Code that reads them before that sees Nothing, not text.
    ''' </summary>
    Public parameterScenario As String
    ''' <summary>
    ''' Like parameterScenario, these are instance fields, so each open instance of the form keeps
    ''' its own values.
    ''' </summary>
    Public parameterEpisode As String
    ''' <summary>
    ''' parameterNo is also a String, so any numeric use of it needs a parse first.
    ''' </summary>
    Public parameterNo As String

    'シナリオスクリプトファイル定義
    Dim oScriptFile As modCom.Structure_ScriptFile

    ''' <summary>
    ''' Dim at class level makes this field Private to the form. It holds Nothing until it is
    ''' assigned.
    ''' </summary>
    Dim sPathFile As String
End Class
