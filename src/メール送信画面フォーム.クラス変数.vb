' Declares fields that other parts of this partial form class share: the designer's component
' container, two switch values, a 基本画面フォーム reference and a date string.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class メール送信画面フォーム
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Dim sw_bigalpha As Boolean  '漢語・カナで大文字ロックされている場合にTrue 　　英数字では常に半角英字がShiftモードと逆になる
    Dim sw_nowfocus As Integer
    Dim p_form As 基本画面フォーム

    Dim send_date As String

End Class
