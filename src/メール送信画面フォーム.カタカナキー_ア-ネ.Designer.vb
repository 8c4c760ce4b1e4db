Partial Class メール送信画面フォーム
    Inherits Form

#Region "ボタン定義"
    Public WithEvents ButtonEx138 As ButtonEx
    Public WithEvents ButtonEx139 As ButtonEx
    Public WithEvents ButtonEx140 As ButtonEx
    Public WithEvents ButtonEx141 As ButtonEx
    Public WithEvents ButtonEx142 As ButtonEx
    Public WithEvents ButtonEx143 As ButtonEx
    Public WithEvents ButtonEx144 As ButtonEx
    Public WithEvents ButtonEx145 As ButtonEx
    Public WithEvents ButtonEx146 As ButtonEx
    Public WithEvents ButtonEx147 As ButtonEx
    Public WithEvents ButtonEx148 As ButtonEx
    Public WithEvents ButtonEx149 As ButtonEx
    Public WithEvents ButtonEx150 As ButtonEx
    Public WithEvents ButtonEx151 As ButtonEx
    Public WithEvents ButtonEx152 As ButtonEx
    Public WithEvents ButtonEx153 As ButtonEx
    Public WithEvents ButtonEx154 As ButtonEx
    Public WithEvents ButtonEx155 As ButtonEx
    Public WithEvents ButtonEx156 As ButtonEx
    Public WithEvents ButtonEx157 As ButtonEx
    Public WithEvents ButtonEx158 As ButtonEx
    Public WithEvents ButtonEx159 As ButtonEx
    Public WithEvents ButtonEx160 As ButtonEx
    Public WithEvents ButtonEx161 As ButtonEx
    Public WithEvents ButtonEx162 As ButtonEx
    Public WithEvents ButtonEx163 As ButtonEx
    Public WithEvents ButtonEx164 As ButtonEx
    Public WithEvents ButtonEx165 As ButtonEx
    Public WithEvents ButtonEx166 As ButtonEx
    Public WithEvents ButtonEx167 As ButtonEx
    Public WithEvents ButtonEx168 As ButtonEx
    Public WithEvents ButtonEx169 As ButtonEx
    Public WithEvents ButtonEx170 As ButtonEx
    Public WithEvents ButtonEx171 As ButtonEx
    Public WithEvents ButtonEx172 As ButtonEx
    Public WithEvents ButtonEx173 As ButtonEx
    Public WithEvents ButtonEx174 As ButtonEx
    Public WithEvents ButtonEx175 As ButtonEx
    Public WithEvents ButtonEx176 As ButtonEx
    Public WithEvents ButtonEx177 As ButtonEx
    Public WithEvents ButtonEx178 As ButtonEx
    Public WithEvents ButtonEx179 As ButtonEx
    Public WithEvents ButtonEx180 As ButtonEx
    Public WithEvents ButtonEx181 As ButtonEx
    Public WithEvents ButtonEx182 As ButtonEx
    Public WithEvents ButtonEx183 As ButtonEx
    Public WithEvents ButtonEx184 As ButtonEx
    Public WithEvents ButtonEx185 As ButtonEx
#End Region
End Class
