' Holds the form's shared state and its text box fields; the constructor only builds the controls.
' Two 15-slot arrays keep a definition and a show/hide flag for each input item. Other fields keep
' a screen-definition XML path, a Shift_JIS encoding and one XmlSerializer for XmlData, built once
' per form. The text boxes are declared WithEvents, so handlers in this class can attach to them
' with Handles clauses.
Partial Public Class mFrmH1015DK
    Inherits System.Windows.Forms.Form

    ' 　********************************************************************************
    ' 　　機　能：変数および定数宣言
    ' 　　パラメータ：なし
    ' 　　戻り値：なし
    ' 　********************************************************************************
    Private mudt項目Data(14) As 項目    ' [Design]画面入力項目毎定義用構造体
    ''' <summary>
    ''' Same bounds as mudt項目Data (0 to 14), so each item slot has one flag; False means the item is
    ''' disabled and hidden.
    ''' </summary>
    Private mbln有効(14) As Boolean       ' [Design]有効・無効（＝表示・非表示）
    Private mintMax_項目 As Integer = 2
    ''' <summary>
    ''' Begins with a backslash, so if used on its own Windows resolves it from the current drive's
    ''' root rather than the program folder.
    ''' </summary>
    Private mstr画面定義_File As String = "\INI\H1015DK_アプローチ登録.xml"
    ''' <summary>
    ''' Field initializers run before the constructor body, so if this code page is unavailable, for
    ''' example on .NET Core without a registered code-pages provider, creating the form throws
    ''' before InitializeComponent runs.
    ''' </summary>
    Private Shift_JIS As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")
    ''' <summary>
    ''' Creating an XmlSerializer generates its serialization code for XmlData, so that cost is paid
    ''' once per form instance and the same object is reused afterward.
    ''' </summary>
    Private serializer As New System.Xml.Serialization.XmlSerializer(GetType(XmlData))
    ''' <summary>
    ''' 25 flags at indices 0 to 24.
    ''' </summary>
    Private Fkey(24) As Boolean
    ''' <summary>
    ''' A new Control is created for each form, but nothing here adds it to the form's Controls
    ''' collection.
    ''' </summary>
    Private mconCONTROL As New System.Windows.Forms.Control
    Private mlbl処理区分 As New System.Windows.Forms.Label
    ''' <summary>
    ''' Starts at 0 for each new form instance.
    ''' </summary>
    Private mintShiftKeyFlag As Integer = 0

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new box to one moves any Handles-bound
    ''' handlers to it; a field left as Nothing raises no events.
    ''' </summary>
    Private WithEvents txtYYYYMM As NnsTextBox.NnsTextBox
    Private WithEvents txtTanto As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP01 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK01 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU01 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU11 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK11 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP11 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU31 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP31 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU12 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK12 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP12 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU02 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK02 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP02 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU13 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK13 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP13 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU03 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK03 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP03 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU14 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK14 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP14 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU04 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK04 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP04 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU15 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK15 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP15 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU05 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK05 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP05 As NnsTextBox.NnsTextBox
    Private WithEvents TxtYOSAN99 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU20 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK20 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP20 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU10 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK10 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP10 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU19 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK19 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP19 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU09 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK09 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP09 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU18 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK18 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP18 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU08 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK08 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP08 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU17 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK17 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP17 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU07 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK07 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP07 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU16 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK16 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP16 As NnsTextBox.NnsTextBox
    Private WithEvents TxtSYU06 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK06 As NnsTextBox.NnsTextBox
    Private WithEvents TxtAPP06 As NnsTextBox.NnsTextBox
    Private WithEvents TxtKEK31 As NnsTextBox.NnsTextBox

    ''' <summary>
    ''' All field initializers above, including the encoding and serializer, run before
    ''' InitializeComponent creates and lays out the designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
