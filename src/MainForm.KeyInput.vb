' Filters keystrokes on the form's numeric input boxes and its type combo, and makes Enter move
' focus to the next control the way Tab does. Each KeyPress handler turns the typed character into
' a code and sets it to 0 when the key is not allowed. A code of 0 then marks the event handled,
' so the control drops the key. The combo drops every typed character, and its KeyDown handler
' also blocks Delete, so typing never edits its text.
Option Strict Off
Option Explicit On

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " 入力チェック処理 "

    '---------------------------------------------------------------------------------
    '　処理概要：通シリアルの終了番号入力チェック
    '　処理説明：キーダウンイベント
    '　備　　考：
    '---------------------------------------------------------------------------------
    Private Sub txtTsuchinenM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB1Sunpou.KeyPress, txtH1Sunpou.KeyPress, txtB2Sunpou.KeyPress, txtConTaniWeight.KeyPress, txtTsuWeight.KeyPress, txtTsuchinenG.KeyPress, txtTsuchinenM.KeyPress, txtTSunpou.KeyPress, txtSenAddWeight.KeyPress, txtAnzen1.KeyPress, txtAnzen2.KeyPress, txtH2Sunpou.KeyPress

        ' Character codes used below: Enter is 13, period is 46 and backspace is 8.
        Dim KeyAscii As Short = Asc(e.KeyChar)

        'バックスペース.削除,ピリオド,数字キー,CRキー以外はKeyAscii=0
        If ((Chr(KeyAscii) >= "0" And Chr(KeyAscii) <= "9") = False) And (Chr(KeyAscii) <> Chr(System.Windows.Forms.Keys.Back)) And (KeyAscii <> 46) And (KeyAscii <> 13) Then
            ' Only digits, backspace, period and Enter pass. For example, 'a' (97) fails every
            ' test and is zeroed, while '.' (46) is kept.
            KeyAscii = 0
        End If

        'CRキーならTABと同じ処理
        If KeyAscii = 13 Then
            ' The arguments mean: move forward, visit only tab stops, include nested controls, and
            ' wrap from the last control to the first.
            SelectNextControl(ActiveControl, True, True, True, True)
        End If

        If KeyAscii = 0 Then
            ' Marking the event handled stops the rejected character from reaching the text box.
            e.Handled = True
        End If

    End Sub


    '---------------------------------------------------------------------------------
    '　処理概要：通シリアルの枠フォーマットコンボの入力チェック
    '　処理説明：キーダウンイベント
    '　備　　考：
    '---------------------------------------------------------------------------------
    Private Sub txtTsuMkaku_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTsuMkaku.KeyPress, txtSenKaku.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        'バックスペース,数字キー,CRキー以外はKeyAscii=0
        If ((Chr(KeyAscii) >= "0" And Chr(KeyAscii) <= "9") = False) And (Chr(KeyAscii) <> Chr(System.Windows.Forms.Keys.Back)) And (KeyAscii <> 13) Then
            ' Same filter as the decimal fields but without the period, so these boxes accept
            ' whole numbers only.
            KeyAscii = 0
        End If

        'CRキーならTABと同じ処理
        If KeyAscii = 13 Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If

        If KeyAscii = 0 Then
            e.Handled = True
        End If

    End Sub

    '---------------------------------------------------------------------------------
    '　処理概要：通種類の入力チェック
    '　処理説明：キーダウンイベント
    '　備　　考：
    '---------------------------------------------------------------------------------
    Private Sub cmbTsutiSyurui_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmbTsutiSyurui.KeyPress

        Dim KeyAscii As Short = Asc(e.KeyChar)

        'CRキーならTABと同じ処理
        If KeyAscii = 13 Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If

        ' The code is zeroed unconditionally, so every character is discarded, Enter included,
        ' after focus has moved.
        KeyAscii = 0

        If KeyAscii = 0 Then
            e.Handled = True
        End If

    End Sub

    '---------------------------------------------------------------------------------
    '　処理概要：通種類の入力チェック
    '　処理説明：キーダウンイベント
    '　備　　考：DELETEキーを無効にする
    '---------------------------------------------------------------------------------
    Private Sub cmbTsutiSyurui_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbTsutiSyurui.KeyDown

        ' Delete produces no KeyPress character, so it has to be caught here. KeyData matches only
        ' a bare Delete, so Shift+Delete is not blocked.
        If e.KeyData = Keys.Delete Then

            e.Handled = True

        End If

    End Sub

#End Region

End Class
