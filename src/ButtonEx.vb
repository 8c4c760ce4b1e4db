''' <summary>
''' キーボード用のボタン。クリックされてもフォーカスを取らないので、入力中のテキストボックスに
''' フォーカスが残り、送ったキーがそこに入る。
''' </summary>
Public Class ButtonEx
    Inherits Button

    Public Sub New()
        ' Set in the constructor, so every ButtonEx, including designer-created ones, cannot be
        ' selected from the moment it exists.
        SetStyle(ControlStyles.Selectable, False)
    End Sub
End Class
