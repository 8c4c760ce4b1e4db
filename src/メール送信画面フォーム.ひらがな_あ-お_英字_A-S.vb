' Provides on-screen keyboard buttons that type into one of three text boxes on the mail form
' (address, subject, body) by injecting Win32 keyboard events rather than editing the Text
' property. Each text box's GotFocus handler records which box was last focused in sw_nowfocus and
' makes the other two read-only. A key button first hands focus back to that box, setting its IME
' mode, and then sends a key-down and key-up through keybd_event. The vowel buttons switch the IME
' on so the vowel key can be converted to kana, while the letter buttons switch it off and use the
' sw_bigalpha flag to decide whether to wrap the key in Shift. The case button flips sw_bigalpha
' and swaps the letter-button images, so the keys and their pictures stay in step.
Imports System.Threading

Partial Public Class メール送信画面フォーム
	Inherits Form

	''' <summary>
	''' Types the A key into the last focused field with the IME switched on, so the IME rather than
	''' the box receives the raw letter; with romaji input this gives the kana あ.
	''' </summary>
	Private Sub ButtonEx4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx4.Click

		' Clicking this button can take focus away from the field, and keybd_event sends to
		' whatever control holds focus, so focus must be given back before the key is sent. If
		' sw_nowfocus is still 0 or any value other than 1 to 3, no branch runs and the key goes
		' to whichever control currently holds focus.
		If sw_nowfocus = 1 Then
			' The IME mode is set before Focus so that it is already in force when the injected
			' key arrives.
			textToAddress.ImeMode = ImeMode.On
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.On
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.On
			textBody.Focus()
		End If

		共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
		共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
		' Pauses the UI thread for 10 ms. The text box runs on this same thread, so the queued key
		' events are handled only after this handler returns.
		Thread.Sleep(10)


	End Sub

	Private Sub ButtonEx5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx5.Click

		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.On
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.On
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.On
			textBody.Focus()
		End If

		共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
		共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
		' Same 10 ms pause as the other key handlers; it does not wait for the injected key to be
		' processed.
		Thread.Sleep(10)


	End Sub

	''' <summary>
	''' Sends the U key with the IME on, giving う under romaji input; focus is restored first, as in
	''' the other vowel buttons.
	''' </summary>
	Private Sub ButtonEx6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx6.Click

		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.On
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.On
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.On
			textBody.Focus()
		End If

		共通モジュール.win32api.keybd_event(Keys.U, 0, 0, 0)
		共通モジュール.win32api.keybd_event(Keys.U, 0, 2, 0)
		Thread.Sleep(10)


	End Sub

	''' <summary>
	''' Sends the E key with the IME on, giving え under romaji input.
	''' </summary>
	Private Sub ButtonEx7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx7.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.On
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.On
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.On
			textBody.Focus()
		End If

		共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
		共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
		Thread.Sleep(10)


	End Sub

	''' <summary>
	''' Sends the O key with the IME on, giving お under romaji input. It is the last of the five
	''' vowel buttons, which differ only in the key sent.
	''' </summary>
	Private Sub ButtonEx8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx8.Click

		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.On
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.On
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.On
			textBody.Focus()
		End If

		共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
		共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
		Thread.Sleep(10)


	End Sub

	''' <summary>
	''' Runs whenever the address box gains focus, including the Focus() calls made by the key
	''' buttons. It records 1 so later key buttons know where to send input.
	''' </summary>
	Private Sub textToAddress_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles textToAddress.GotFocus
		sw_nowfocus = 1
		' Exactly one of the three boxes is writable at any time, so injected keys can change only
		' the box recorded in sw_nowfocus.
		textToAddress.ReadOnly = False
		textSubject.ReadOnly = True
		textBody.ReadOnly = True
	End Sub

	''' <summary>
	''' Records 2 for the subject box and leaves only that box writable. A later letter click then
	''' returns focus here, even if focus had moved to a button in between.
	''' </summary>
	Private Sub textSubject_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles textSubject.GotFocus
		sw_nowfocus = 2
		textToAddress.ReadOnly = True
		textSubject.ReadOnly = False
		textBody.ReadOnly = True
	End Sub

	''' <summary>
	''' Records 3 for the body box, making it the only writable field and the target of later key
	''' buttons.
	''' </summary>
	Private Sub textBody_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles textBody.GotFocus
		sw_nowfocus = 3
		textToAddress.ReadOnly = True
		textSubject.ReadOnly = True
		textBody.ReadOnly = False
	End Sub

	''' <summary>
	''' Toggles the letter case of the on-screen keyboard. It first sends a press and release of
	''' virtual key 240, then switches the label, the sw_bigalpha flag and all 26 letter images
	''' together, using the button's current text as the state.
	''' </summary>
	Private Sub ButtonEx235_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx235.Click
		共通モジュール.win32api.keybd_event(240, 0, 0, 0)
		共通モジュール.win32api.keybd_event(240, 0, 2, 0)
		Thread.Sleep(10)

		' The label shows the mode the next click will switch to. For example, text "大文字" means
		' lowercase is active, so the click sets sw_bigalpha to True and relabels the button
		' "小文字". If the text is neither string, only the key 240 event is sent and nothing else
		' changes.
		If ButtonEx235.Text = "大文字" Then
			sw_bigalpha = True
			ButtonEx235.Text = "小文字"
			' ButtonEx269 through ButtonEx244 map in descending order to A through Z, so
			' ButtonEx269 gets the A image and ButtonEx244 gets the Z image. A letter handler must
			' use the same letter as its button's image.
			ButtonEx269.Image = My.Resources.Resource2.A
			ButtonEx268.Image = My.Resources.Resource2.B
			ButtonEx267.Image = My.Resources.Resource2.C
			ButtonEx266.Image = My.Resources.Resource2.D
			ButtonEx265.Image = My.Resources.Resource2.E
			ButtonEx264.Image = My.Resources.Resource2.F
			ButtonEx263.Image = My.Resources.Resource2.G
			ButtonEx262.Image = My.Resources.Resource2.H
			ButtonEx261.Image = My.Resources.Resource2.I
			ButtonEx260.Image = My.Resources.Resource2.J
			ButtonEx259.Image = My.Resources.Resource2.K
			ButtonEx258.Image = My.Resources.Resource2.L
			ButtonEx257.Image = My.Resources.Resource2.M
			ButtonEx256.Image = My.Resources.Resource2.N
			ButtonEx255.Image = My.Resources.Resource2.O
			ButtonEx254.Image = My.Resources.Resource2.P
			ButtonEx253.Image = My.Resources.Resource2.Q
			ButtonEx252.Image = My.Resources.Resource2.R
			ButtonEx251.Image = My.Resources.Resource2.S
			ButtonEx250.Image = My.Resources.Resource2.T
			ButtonEx249.Image = My.Resources.Resource2.U
			ButtonEx248.Image = My.Resources.Resource2.V
			ButtonEx247.Image = My.Resources.Resource2.W
			ButtonEx246.Image = My.Resources.Resource2.X
			ButtonEx245.Image = My.Resources.Resource2.Y
			ButtonEx244.Image = My.Resources.Resource2.Z
		ElseIf ButtonEx235.Text = "小文字" Then
			' Returning to lowercase clears the flag before the images are changed, so letter
			' buttons send unshifted keys from the next click on.
			sw_bigalpha = False
			ButtonEx235.Text = "大文字"
			ButtonEx269.Image = My.Resources.Resource2.AA
			ButtonEx268.Image = My.Resources.Resource2.bb
			ButtonEx267.Image = My.Resources.Resource2.cc
			ButtonEx266.Image = My.Resources.Resource2.dd
			ButtonEx265.Image = My.Resources.Resource2.ee
			ButtonEx264.Image = My.Resources.Resource2.ff
			ButtonEx263.Image = My.Resources.Resource2.gg
			ButtonEx262.Image = My.Resources.Resource2.hh
			ButtonEx261.Image = My.Resources.Resource2.ii
			ButtonEx260.Image = My.Resources.Resource2.jj
			ButtonEx259.Image = My.Resources.Resource2.kk
			ButtonEx258.Image = My.Resources.Resource2.ll
			ButtonEx257.Image = My.Resources.Resource2.mm
			ButtonEx256.Image = My.Resources.Resource2.nn
			ButtonEx255.Image = My.Resources.Resource2.oo
			ButtonEx254.Image = My.Resources.Resource2.pp
			ButtonEx253.Image = My.Resources.Resource2.qq
			ButtonEx252.Image = My.Resources.Resource2.rr
			ButtonEx251.Image = My.Resources.Resource2.ss
			ButtonEx250.Image = My.Resources.Resource2.tt
			ButtonEx249.Image = My.Resources.Resource2.uu
			ButtonEx248.Image = My.Resources.Resource2.vv
			ButtonEx247.Image = My.Resources.Resource2.ww
			ButtonEx246.Image = My.Resources.Resource2.xx
			ButtonEx245.Image = My.Resources.Resource2.yy
			ButtonEx244.Image = My.Resources.Resource2.zz
		End If

	End Sub


	''' <summary>
	''' Types the letter A into the last focused field. The IME is switched off so the key arrives
	''' as a plain Latin letter rather than as romaji input.
	''' </summary>
	Private Sub ButtonEx269_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx269.Click
		If sw_nowfocus = 1 Then
			' IME Off is the opposite of the vowel buttons' setting, so pressing a vowel button
			' and then a letter button switches the IME mode of the same box each time.
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		' When sw_bigalpha is True, Shift goes down before the letter and comes up after it, so
		' the box receives Shift+A and inserts "A". The order matters: releasing Shift first would
		' give "a", and leaving out the Shift key-up would leave Shift held for every later key.
		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.A, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.A, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		' The 10 ms pause comes after both the key-up and the Shift key-up have been queued.
		Thread.Sleep(10)
	End Sub

	''' <summary>
	''' Types B, or Shift+B giving "B" when sw_bigalpha is True; the steps are the same as for the A
	''' button.
	''' </summary>
	Private Sub ButtonEx268_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx268.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.B, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.B, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.B, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.B, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)
	End Sub

	''' <summary>
	''' Types C into the recorded field, using the same refocus, IME-off and optional Shift
	''' sequence.
	''' </summary>
	Private Sub ButtonEx267_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx267.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.C, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.C, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.C, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.C, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types D; with sw_bigalpha False only the D down and up events are sent, giving "d".
	''' </summary>
	Private Sub ButtonEx266_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx266.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.D, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.D, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.D, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.D, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types E with the IME off. The vowel button for E sends the same key with the IME on, so only
	''' the IME mode makes the two buttons differ.
	''' </summary>
	Private Sub ButtonEx265_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx265.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.E, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.E, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types F, shifted or not according to sw_bigalpha as last set by the case button.
	''' </summary>
	Private Sub ButtonEx264_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx264.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.F, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.F, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.F, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.F, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types G into the box recorded by the most recent GotFocus handler.
	''' </summary>
	Private Sub ButtonEx263_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx263.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.G, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.G, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.G, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.G, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types H, using the refocus and Shift handling described at the A button.
	''' </summary>
	Private Sub ButtonEx262_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx262.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.H, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.H, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.H, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.H, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	Private Sub ButtonEx261_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx261.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.I, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.I, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types J; when the flag is True it sends four events in the order Shift down, J down, J up,
	''' Shift up.
	''' </summary>
	Private Sub ButtonEx260_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx260.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.J, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.J, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.J, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.J, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types K into the recorded field.
	''' </summary>
	Private Sub ButtonEx259_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx259.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.K, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.K, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.K, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.K, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types L; the three-way focus branch does nothing if no field has been focused yet.
	''' </summary>
	Private Sub ButtonEx258_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx258.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.L, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.L, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.L, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.L, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types M, shifted when sw_bigalpha is True.
	''' </summary>
	Private Sub ButtonEx257_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx257.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.M, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.M, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.M, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.M, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types N. With a romaji IME this key could start a kana, so it depends on the IME being
	''' switched off just before.
	''' </summary>
	Private Sub ButtonEx256_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx256.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.N, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.N, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.N, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.N, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types O with the IME off, unlike the vowel O button, which leaves the IME on.
	''' </summary>
	Private Sub ButtonEx255_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx255.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.O, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.O, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types P into the recorded field.
	''' </summary>
	Private Sub ButtonEx254_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx254.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.P, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.P, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.P, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.P, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types Q; uppercase comes only from the injected Shift key and not from any change to the
	''' text box.
	''' </summary>
	Private Sub ButtonEx253_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx253.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.Q, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.Q, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.Q, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.Q, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types R using the same sequence as the other letter handlers.
	''' </summary>
	Private Sub ButtonEx252_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx252.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.R, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.R, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.R, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.R, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		Thread.Sleep(10)

	End Sub

	''' <summary>
	''' Types S, the last letter handled here. Its button ButtonEx251 shows the S image, matching
	''' the descending button-to-letter mapping set up in the case toggle.
	''' </summary>
	Private Sub ButtonEx251_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonEx251.Click
		If sw_nowfocus = 1 Then
			textToAddress.ImeMode = ImeMode.Off
			textToAddress.Focus()
		ElseIf sw_nowfocus = 2 Then
			textSubject.ImeMode = ImeMode.Off
			textSubject.Focus()
		ElseIf sw_nowfocus = 3 Then
			textBody.ImeMode = ImeMode.Off
			textBody.Focus()
		End If

		If sw_bigalpha = False Then
			共通モジュール.win32api.keybd_event(Keys.S, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.S, 0, 2, 0)
		ElseIf sw_bigalpha = True Then
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.S, 0, 0, 0)
			共通モジュール.win32api.keybd_event(Keys.S, 0, 2, 0)
			共通モジュール.win32api.keybd_event(Keys.ShiftKey, 0, 2, 0)
		End If
		' Same 10 ms pause on the UI thread as in every other key handler.
		Thread.Sleep(10)

	End Sub



End Class
