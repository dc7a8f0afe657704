' Declares the designer half of a Windows Forms form: it disposes the designer's component
' container, exposes a function-key panel, a header panel and many labels as WithEvents fields,
' and keeps the form's private state. Two separate sets of integer constants are defined,
' processing-mode values for mint処理区分 and function-key numbers, and their values differ, so F新規 is
' 6 while 新規 is 1. Other members of this partial class read and set the shared state fields.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System.Text
Imports cntFkeyPanel.cntFkeyPanel
Imports cntHaedPanel.cntHeadPanel
Imports NnsTextBox.NnsTextBox
Imports FrmMCalendar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class mFrmH1015DK
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose with a created container; on the
        ' finalizer path or when no components exist this step is skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed in every case and after the components, so the window handle
        ' and child controls are released last.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets other parts of the class attach event handlers to these controls with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents CntFP As cntFkeyPanel.cntFkeyPanel
    Friend WithEvents lblMemo1 As System.Windows.Forms.Label
    Friend WithEvents lbl処理区分 As System.Windows.Forms.Label
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents lblTanto As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM As System.Windows.Forms.Label
    Friend WithEvents lblTantoNM As System.Windows.Forms.Label
    ''' <summary>
    ''' The lblYYYYMM labels run 01 to 32 plus 99, thirty-three in all, declared out of numeric
    ''' order, so code that locates them by building the name must cover each suffix.
    ''' </summary>
    Friend WithEvents lblYYYYMM01 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM11 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM31 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM12 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM02 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM13 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM03 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM14 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM04 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM15 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM05 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM99 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM20 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM10 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM19 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM09 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM18 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM08 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM17 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM07 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM16 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM06 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM30 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM29 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM28 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM27 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM26 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM25 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM24 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM23 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM22 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM21 As System.Windows.Forms.Label
    ''' <summary>
    ''' These come in four numbered groups of three, lblHApp, lblHSYU and lblHKEK, sharing the
    ''' suffixes 01 to 04.
    ''' </summary>
    Friend WithEvents lblHApp01 As System.Windows.Forms.Label
    Friend WithEvents lblHSYU01 As System.Windows.Forms.Label
    Friend WithEvents lblHKEK01 As System.Windows.Forms.Label
    Friend WithEvents lblHKEK02 As System.Windows.Forms.Label
    Friend WithEvents lblHSYU02 As System.Windows.Forms.Label
    Friend WithEvents lblHApp02 As System.Windows.Forms.Label
    Friend WithEvents lblHKEK03 As System.Windows.Forms.Label
    Friend WithEvents lblHSYU03 As System.Windows.Forms.Label
    Friend WithEvents lblHApp03 As System.Windows.Forms.Label
    Friend WithEvents lblHKEK04 As System.Windows.Forms.Label
    Friend WithEvents lblHSYU04 As System.Windows.Forms.Label
    Friend WithEvents lblHApp04 As System.Windows.Forms.Label
    Friend WithEvents lblYYYYMM32 As System.Windows.Forms.Label

    ''' <summary>
    ''' Plain Integer with no range check, so any value outside the mode constants below can be
    ''' stored; it starts at 0, equal to フリー.
    ''' </summary>
    Private mint処理区分 As Integer

    Private Const フリー As Integer = 0
    Private Const 新規 As Integer = 1
    Private Const 変更 As Integer = 2
    Private Const 削除 As Integer = 3
    Private Const 出力 As Integer = 4
    Private Const 印字 As Integer = 5
    Private Const 設定 As Integer = 6

    ''' <summary>
    ''' The path stays private while the loaded XmlData is Public and can be read or replaced from
    ''' outside the form.
    ''' </summary>
    Private mstrXml画面定義_File As String
    Public mXml画面定義 As XmlData

    ''' <summary>
    ''' These Boolean flags all start False until code elsewhere in the class sets them.
    ''' </summary>
    Private mblnChk_Cancel As Boolean
    Private mblnERR_On As Boolean
    Private mblnFButton_On As Boolean

    ''' <summary>
    ''' These integers start at 0 and mstrOUTNM starts as Nothing rather than an empty string, so
    ''' reads before assignment need to allow for that.
    ''' </summary>
    Private mintTENPO As Integer
    Private mintYYYYMM As Integer
    Private mintBoxNo As Integer
    Private mintYMD_F As Integer
    Private mintYMD_T As Integer
    Private mintMaster As Integer
    Private mintLAST_DD As Integer
    Private mintOUTCD As Integer      'F9出力用
    Private mstrOUTNM As String      'F9出力用
    Private mblnChk_F37 As Boolean

    ''' <summary>
    ''' Key numbers are not contiguous (2, 4 and 10 are absent) and go past 12, to 13 and 17.
    ''' </summary>
    Private Const F終了 As Integer = 1
    Private Const F中止 As Integer = 3
    Private Const Fフリー As Integer = 5
    Private Const F新規 As Integer = 6
    Private Const F変更 As Integer = 7
    Private Const F削除 As Integer = 8
    Private Const F出力 As Integer = 9
    Private Const F検索 As Integer = 11
    Private Const F実行 As Integer = 12
    Private Const F担当 As Integer = 13
    Private Const F設定 As Integer = 17

End Class
