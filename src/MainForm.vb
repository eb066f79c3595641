' Designer-generated half of a Windows Forms main window. It declares the window's controls: front
' and side picture boxes, a menu strip with file, edit, tool and help items, group boxes of
' labels, and a pair of radio buttons for kgf and kN. It also holds the input-area state, which is
' a fixed string array with a line counter, along with the range and unit-system message strings
' and two Boolean flags. Dispose frees the component container before handing off to the base
' form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form disposal run even when disposing the component
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed components are
            ' left alone. The Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form is told the same disposing value, so it can release its own resources
            ' in either path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers in other parts of this partial class bind to these controls with
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents pbxFront As System.Windows.Forms.PictureBox
    Friend WithEvents msp As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 編集EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAllInputClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmStrCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmStrPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmTaniTrans As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSankouRendou As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmTaniTransCalc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAutoSaveSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJibanSyogen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmVersion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblUnitT As System.Windows.Forms.Label
    Friend WithEvents lblToriKakudo As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pbxSide As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SyoumenSt As System.Windows.Forms.Label
    Friend WithEvents SyoumenT As System.Windows.Forms.Label
    Friend WithEvents SyoumenB2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SokumenH1 As System.Windows.Forms.Label
    Friend WithEvents Sokumenθ As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents SokumenT As System.Windows.Forms.Label
    Friend WithEvents SokumenB1 As System.Windows.Forms.Label
    Friend WithEvents SyoumenH2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton

    'アプリケーション内の全てのフォームを区別するフラグ
    Public flag As Boolean

    '入力制限の定数
    Const MAXLINE As Integer = 10

    '入力エリアの配列と入力行数
    Dim line(MAXLINE) As String
    ''' <summary>
    ''' The array above has MAXLINE + 1 slots, which is 11, indexed 0 to 10. This is because a
    ''' Visual Basic array bound gives the highest index, not the count. lineCnt has no initializer
    ''' and so starts at 0.
    ''' </summary>
    Dim lineCnt As Integer

    '単数一般式==================================================================
    Const strTK As String = "【入力可能範囲  100～99999】"
    ''' <summary>
    ''' These are only message texts. strTK shows a whole-number range, and strTN shows a range with
    ''' two decimals. Nothing here checks input against either range.
    ''' </summary>
    Const strTN As String = "【入力可能範囲 1.00～999.00】"
    '============================================================================

    Const MSGKGF As String = "MKS単位系 [ kgf ]"
    ''' <summary>
    ''' The kgf and kN captions pair with the rdoKgf and rdoKn radio buttons by unit name. Changing
    ''' a caption here changes only the text.
    ''' </summary>
    Const MSGKN As String = "SI単位系 [ kN ]"

    ''' <summary>
    ''' FlagCal starts as False, like any Boolean field without an initializer.
    ''' </summary>
    Private FlagCal As Boolean '計算時の処理を行うかどうかのフラグ

    ''' <summary>
    ''' _FlagTaniChangeing also starts as False, so event handling is unaffected until some code
    ''' sets it.
    ''' </summary>
    Private _FlagTaniChangeing As Boolean '単位変換時のイベント発生をon/offする為のフラグ

End Class
