' Declares the controls and state fields for a Windows Forms form whose class is split across
' partial parts, with no methods here. The controls are two tab pages, a group of radio buttons,
' and range inputs: pairs of text boxes and combo boxes ending in F and T, with a label between
' each pair. Since every control is WithEvents, event handlers elsewhere in the class can attach
' through Handles clauses. None of the state fields has an initializer, so each keeps its type's
' default until assigned.
Option Explicit On

Imports System.Xml.Serialization
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CustomerExtractForm
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, assigning a new control to one of these fields moves any Handles-based
    ''' handlers to that control, so designer code should be the only place that replaces them.
    ''' </summary>
    Friend WithEvents gbx対象範囲 As System.Windows.Forms.GroupBox
    Friend WithEvents rbn顧客のみ As System.Windows.Forms.RadioButton
    Friend WithEvents rbn全対象 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl郵便番号 As System.Windows.Forms.Label
    Friend WithEvents lblDM発行 As System.Windows.Forms.Label
    ''' <summary>
    ''' F and T controls come in pairs for each criterion, and code that reads one side of a range
    ''' needs the matching other side kept in step.
    ''' </summary>
    Friend WithEvents txt郵便番号F As NnsTextBox.NnsTextBox
    Friend WithEvents txt郵便番号T As NnsTextBox.NnsTextBox
    Friend WithEvents cbo郵便番号F As System.Windows.Forms.ComboBox
    Friend WithEvents lbl郵便番号から As System.Windows.Forms.Label
    Friend WithEvents cbo郵便番号T As System.Windows.Forms.ComboBox
    Friend WithEvents txtDM発行F As NnsTextBox.NnsTextBox
    Friend WithEvents txtDM発行T As NnsTextBox.NnsTextBox
    Friend WithEvents lblDM発行から As System.Windows.Forms.Label
    Friend WithEvents lblDM発行Note As System.Windows.Forms.Label
    Friend WithEvents lbl郵便番号F As System.Windows.Forms.Label
    Friend WithEvents lbl郵便番号T As System.Windows.Forms.Label
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl抽出顧客 As System.Windows.Forms.Label
    ''' <summary>
    ''' Together with rbn顧客のみ and rbn全対象, this button is one of three scope choices, and grouping
    ''' them lets only one be checked at a time.
    ''' </summary>
    Friend WithEvents rbn売上のみ As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The tab control holds two pages, one for customer criteria and one for sales criteria, and
    ''' switching pages does not clear inputs on the other page.
    ''' </summary>
    Friend WithEvents Tab選択 As System.Windows.Forms.TabControl
    Friend WithEvents Tab顧客選択 As System.Windows.Forms.TabPage
    Friend WithEvents Tab売上選択 As System.Windows.Forms.TabPage
    Friend WithEvents lbl結婚Note As System.Windows.Forms.Label
    Friend WithEvents lbl性別Note As System.Windows.Forms.Label
    Friend WithEvents lbl期間買上額から As System.Windows.Forms.Label
    Friend WithEvents lbl最終来店日から As System.Windows.Forms.Label
    Friend WithEvents lbl集計期間から As System.Windows.Forms.Label
    Friend WithEvents lblランクから As System.Windows.Forms.Label
    Friend WithEvents lbl地区から As System.Windows.Forms.Label
    Friend WithEvents lbl職業から As System.Windows.Forms.Label
    Friend WithEvents lbl結婚から As System.Windows.Forms.Label
    Friend WithEvents lbl性別から As System.Windows.Forms.Label
    Friend WithEvents lbl入会日付から As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分6から As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分5から As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分4から As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分3から As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分2から As System.Windows.Forms.Label
    Friend WithEvents lbl自由区分1から As System.Windows.Forms.Label
    Friend WithEvents lbl誕生月から As System.Windows.Forms.Label
    Friend WithEvents lbl抽出リストから As System.Windows.Forms.Label
    Friend WithEvents lbl商圏から As System.Windows.Forms.Label
    Friend WithEvents lbl担当者から As System.Windows.Forms.Label
    Friend WithEvents lbl加入店舗から As System.Windows.Forms.Label
    Friend WithEvents cbo最終来店日T As System.Windows.Forms.ComboBox
    Friend WithEvents cbo最終来店日F As System.Windows.Forms.ComboBox
    Friend WithEvents cbo集計期間T As System.Windows.Forms.ComboBox
    Friend WithEvents txt売上メーカーT As NnsTextBox.NnsTextBox
    Friend WithEvents txt売上メーカーF As NnsTextBox.NnsTextBox
    Friend WithEvents btn売上メーカー As System.Windows.Forms.Button
    Friend WithEvents lbl売上メーカーから As System.Windows.Forms.Label
    Friend WithEvents cbo売上メーカーT As System.Windows.Forms.ComboBox
    Friend WithEvents cbo売上メーカーF As System.Windows.Forms.ComboBox
    Friend WithEvents lbl売上メーカー As System.Windows.Forms.Label
    Friend WithEvents lbl売上メーカーF As System.Windows.Forms.Label
    Friend WithEvents lbl売上メーカーT As System.Windows.Forms.Label
    Friend WithEvents btn売上店舗 As System.Windows.Forms.Button
    Friend WithEvents lbl売上PSから As System.Windows.Forms.Label
    Friend WithEvents txt売上PST As NnsTextBox.NnsTextBox
    Friend WithEvents txt売上PSF As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売上PS As System.Windows.Forms.Label
    Friend WithEvents lbl売上属性から As System.Windows.Forms.Label
    Friend WithEvents txt売上属性T As NnsTextBox.NnsTextBox
    Friend WithEvents txt売上属性F As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売上属性 As System.Windows.Forms.Label
    Friend WithEvents txt売上ゾーンT As NnsTextBox.NnsTextBox
    Friend WithEvents txt売上ゾーンF As NnsTextBox.NnsTextBox
    Friend WithEvents lbl売上ゾーンから As System.Windows.Forms.Label
    Friend WithEvents cbo売上ゾーンT As System.Windows.Forms.ComboBox
    Friend WithEvents cbo売上ゾーンF As System.Windows.Forms.ComboBox
    Friend WithEvents lbl売上ゾーン As System.Windows.Forms.Label
    Friend WithEvents lbl売上ゾーンF As System.Windows.Forms.Label
    Friend WithEvents lbl売上ゾーンT As System.Windows.Forms.Label

#Region " 変数宣言 "

    ''' <summary>
    ''' As a Boolean with no initializer, this starts False until code sets it.
    ''' </summary>
    Dim mblnDBOpen As Boolean               '（True:ﾃﾞｰﾀﾍﾞｰｽOPEN専用/False:ﾃﾞｰﾀﾍﾞｰｽOPEN=False)

    ''' <summary>
    ''' Both path strings start as Nothing, and VB's = operator treats Nothing as equal to an empty
    ''' string.
    ''' </summary>
    Dim mstr画面定義_File As String
    Dim mstrXml画面定義_File As String
    ''' <summary>
    ''' This stays Nothing until assigned, so any read or write that uses it must come after it is
    ''' set.
    ''' </summary>
    Dim Shift_JIS As Encoding

    ''' <summary>
    ''' Public, so code outside the form can read or replace the loaded screen definition.
    ''' </summary>
    Public mXml画面定義 As XmlData
    ''' <summary>
    ''' An XmlSerializer is built for one root type, so this one must match the type it
    ''' deserializes.
    ''' </summary>
    Private serializer As XmlSerializer

    ''' <summary>
    ''' Decimal counts start at 0 and avoid the overflow limits of Integer.
    ''' </summary>
    Dim mdecRec_Cnt As Decimal

    '商品仕入マスタレコードカウント（抽出用）
    Dim mdecRec_Cnt_M As Decimal         '取得レコード数
    '商品仕入マスタレコードカウント（抽出処理月集計マスタ）
    Dim mdecRec_Cnt_T As Decimal         '取得レコード数

    ''' <summary>
    ''' Holds only a reference to one of the form's text boxes, so changes made through it show up
    ''' on that control.
    ''' </summary>
    Dim mTxtBox As NnsTextBox.NnsTextBox        'テキストボックス（詳細検索用）
    Dim mintTag As Integer                      'mTxtBox.Tag保存用
    ''' <summary>
    ''' Starts as Nothing until a command is chosen.
    ''' </summary>
    Dim mstrCommand As String                   '処理選択

#End Region

    ''' <summary>
    ''' Public, so callers of the form can read the extraction conditions after the form has filled
    ''' them in.
    ''' </summary>
    Public mudt抽出条件 As 抽出条件

End Class
