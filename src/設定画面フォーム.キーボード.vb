' Declares part of a Windows Forms form: a Boolean flag, which starts False and is shared by every
' part of the partial class, and a set of button fields declared WithEvents so that the class's
' methods can bind to the buttons' events through Handles clauses.
Partial Public Class 設定画面フォーム
	Inherits System.Windows.Forms.Form
	'大文字ロック中は True
	Dim sw_bigalpha As Boolean
	''' <summary>
	''' These ButtonEx fields are Public, so code outside the form can read or replace them; under
	''' WithEvents, assigning a new instance moves any Handles bindings from the old button to the
	''' new one.
	''' </summary>
	Public WithEvents ButtonEx215 As ButtonEx
	Public WithEvents ButtonEx216 As ButtonEx
	Public WithEvents ButtonEx217 As ButtonEx
	Public WithEvents ButtonEx219 As ButtonEx
	Public WithEvents ButtonEx220 As ButtonEx
	Public WithEvents ButtonEx221 As ButtonEx
	Public WithEvents ButtonEx222 As ButtonEx
	Public WithEvents ButtonEx223 As ButtonEx
	Public WithEvents ButtonEx224 As ButtonEx
	Public WithEvents ButtonEx225 As ButtonEx
	Public WithEvents ButtonEx226 As ButtonEx
	Public WithEvents ButtonEx227 As ButtonEx
	Public WithEvents ButtonEx228 As ButtonEx
	Public WithEvents ButtonEx229 As ButtonEx
	Public WithEvents ButtonEx230 As ButtonEx
	Public WithEvents ButtonEx231 As ButtonEx
	Public WithEvents ButtonEx232 As ButtonEx
	Public WithEvents ButtonEx233 As ButtonEx
	Public WithEvents ButtonEx234 As ButtonEx
	Public WithEvents ButtonEx244 As ButtonEx
	Public WithEvents ButtonEx245 As ButtonEx
	Public WithEvents ButtonEx246 As ButtonEx
	Public WithEvents ButtonEx247 As ButtonEx
	Public WithEvents ButtonEx248 As ButtonEx
	Public WithEvents ButtonEx249 As ButtonEx
	Public WithEvents ButtonEx250 As ButtonEx
	Public WithEvents ButtonEx251 As ButtonEx
	Public WithEvents ButtonEx252 As ButtonEx
	Public WithEvents ButtonEx253 As ButtonEx
	Public WithEvents ButtonEx254 As ButtonEx
	Public WithEvents ButtonEx255 As ButtonEx
	Public WithEvents ButtonEx256 As ButtonEx
	Public WithEvents ButtonEx257 As ButtonEx
	Public WithEvents ButtonEx258 As ButtonEx
	Public WithEvents ButtonEx259 As ButtonEx
	Public WithEvents ButtonEx260 As ButtonEx
	Public WithEvents ButtonEx261 As ButtonEx
	Public WithEvents ButtonEx262 As ButtonEx
	Public WithEvents ButtonEx263 As ButtonEx
	Public WithEvents ButtonEx264 As ButtonEx
	Public WithEvents ButtonEx265 As ButtonEx
	Public WithEvents ButtonEx266 As ButtonEx
	Public WithEvents ButtonEx267 As ButtonEx
	Public WithEvents ButtonEx268 As ButtonEx
	Public WithEvents ButtonEx269 As ButtonEx
    Public WithEvents ButtonEx10 As ButtonEx
    Public WithEvents ButtonEx9 As ButtonEx
    ''' <summary>
    ''' Unlike the fields above, this is a standard Button and is Private, so only this class can
    ''' reach it.
    ''' </summary>
    Private WithEvents Button198 As System.Windows.Forms.Button
    ''' <summary>
    ''' Friend allows access from any code in the same assembly.
    ''' </summary>
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
