' Handles mouse events for a row of numeral-system buttons on Dialog2. Entering a button builds
' and shows a custom tooltip, and leaving it hides the tooltip. Pressing without the left button
' opens the shared DialogFont window, preset to that system's label font. Each system pairs a
' label (LB…), whose font, back color and font name feed both paths, with a BF… control whose Name
' is recorded as the edit target. MouseEnter fills the form-level ToolTipCLRB, ToolTipCLRF and
' ToolTipFont fields before calling DialogToolTipShow. MouseDown hides any tooltip, then writes
' LabelTagFontIndex.Tag and LabelTagFontName.Tag before showing the dialog. The two Egyptian
' buttons pick their tooltip font by radio-button state.
Partial Public Class Dialog2
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Opens DialogFont for the Georgian pair BFgrg and LBgrg. The tooltip is hidden before the
	''' button test, so even a left press, which exits early, clears it.
	''' </summary>
	Private Sub ButtonGeorgian_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonGeorgian.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		' The test reads the live Control.MouseButtons state rather than e.Button. Any press while
		' the left button is down, alone or with another button, exits here. A right or middle
		' press goes on to open the dialog.
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		' Both Tags are overwritten on every qualifying press, so they hold only the target of the
		' most recently opened dialog.
		LabelTagFontIndex.Tag = BFgrg.Name : LabelTagFontName.Tag = LBgrg.Font.Name		'ダイアログ文字を保管する為のラベル
		' The dialog's panel takes the label's back color, so the font preview appears on the same
		' background as the label being edited.
		DialogFont.TableLayoutPanel1.BackColor = LBgrg.BackColor()
		Dim tmp As Integer
		' Scans every item with no early exit. If the font name appears more than once, the last
		' index wins. If it is absent, SelectedIndex keeps its previous value. An empty list gives
		' an upper bound of -1, so the loop body never runs.
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBgrg.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		' Example: a press at screen point (500, 300) places the dialog's top-left corner at (480,
		' 280), so the cursor lands just inside the dialog.
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		' Because the same DialogFont object is reused, another right-press moves and refocuses it
		' rather than opening a second window.
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub

	''' <summary>
	''' Hides the custom tooltip when the pointer leaves, pairing with the MouseEnter handler below.
	''' </summary>
	Private Sub ButtonArmenian_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonArmenian.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub

	''' <summary>
	''' Builds the Armenian button's tooltip from LBarm. The color and font fields are assigned
	''' before DialogToolTipShow, so the tooltip uses this button's colors and the label's current
	''' font.
	''' </summary>
	Private Sub ButtonArmenian_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonArmenian.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBarm.Font
		Dim msg As String = "アルメニア数字のフォントは、ここを右クリックしても変更できます。"
		' msg2 starts as ToolTip2's existing text for this button and is handed to
		' FontChangerToolTipMessage together with msg before being written back.
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		' The label's current font name is appended after a CRLF, so the tooltip reports the font
		' in effect at the moment of hovering.
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & LBarm.Font.Name)
		' Both tooltip texts are read back from the controls after SetToolTip, so the updated
		' ToolTip2 text is what gets displayed. sender.tag is resolved late-bound, since sender is
		' typed as Object.
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub



	''' <summary>
	''' Same right-press flow as the Georgian handler, targeting BFarm and LBarm.
	''' </summary>
	Private Sub ButtonArmenian_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonArmenian.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFarm.Name : LabelTagFontName.Tag = LBarm.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBarm.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBarm.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub

	''' <summary>
	''' Leaving the Cyrillic button hides the tooltip shown by its MouseEnter handler.
	''' </summary>
	Private Sub ButtonCyrillic_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonCyrillic.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub

	''' <summary>
	''' Same tooltip steps as the Armenian handler, with LBcyr as the font source for both the
	''' drawing font and the reported name.
	''' </summary>
	Private Sub ButtonCyrillic_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonCyrillic.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBcyr.Font
		Dim msg As String = "キリル数字のフォントは、ここを右クリックしても変更できます。"
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & LBcyr.Font.Name)
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub

	''' <summary>
	''' Right-press handler for BFcyr and LBcyr. Only the pair of controls differs from the handlers
	''' above.
	''' </summary>
	Private Sub ButtonCyrillic_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonCyrillic.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFcyr.Name : LabelTagFontName.Tag = LBcyr.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBcyr.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBcyr.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub

	Private Sub ButtonGlagolitic_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonGlagolitic.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub


	''' <summary>
	''' Glagolitic tooltip, built from LBgla in the same order: fields first, then text, then
	''' display.
	''' </summary>
	Private Sub ButtonGlagolitic_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonGlagolitic.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBgla.Font
		Dim msg As String = "グラゴル数字のフォントは、ここを右クリックしても変更できます。"
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & LBgla.Font.Name)
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub

	''' <summary>
	''' Opens DialogFont preset from LBgla's font and back color, recording BFgla as the target.
	''' </summary>
	Private Sub ButtonGlagolitic_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonGlagolitic.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFgla.Name : LabelTagFontName.Tag = LBgla.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBgla.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBgla.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub


	Private Sub ButtonGeez_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonGeez.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub

	''' <summary>
	''' Ge'ez tooltip, built from LBgez; the message names that numeral system.
	''' </summary>
	Private Sub ButtonGeez_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonGeez.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBgez.Font
		Dim msg As String = "ゲエズ数字のフォントは、ここを右クリックしても変更できます。"
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & LBgez.Font.Name)
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub


	''' <summary>
	''' Right-press handler for BFgez and LBgez.
	''' </summary>
	Private Sub ButtonGeez_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonGeez.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFgez.Name : LabelTagFontName.Tag = LBgez.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBgez.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBgez.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub

	Private Sub ButtonHebrew_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonHebrew.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub

	''' <summary>
	''' Hebrew tooltip, built from LBheb.
	''' </summary>
	Private Sub ButtonHebrew_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonHebrew.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBheb.Font
		Dim msg As String = "ヘブライ数字のフォントは、ここを右クリックしても変更できます。"
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & LBheb.Font.Name)
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub


	''' <summary>
	''' Right-press handler for BFheb and LBheb.
	''' </summary>
	Private Sub ButtonHebrew_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonHebrew.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFheb.Name : LabelTagFontName.Tag = LBheb.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBheb.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBheb.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub


	Private Sub ButtonAbjad_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonAbjad.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub

	''' <summary>
	''' Abjad tooltip, built from LBabj.
	''' </summary>
	Private Sub ButtonAbjad_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonAbjad.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBabj.Font
		Dim msg As String = "アブジャド数字のフォントは、ここを右クリックしても変更できます。"
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & LBabj.Font.Name)
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub


	''' <summary>
	''' Right-press handler for BFabj and LBabj.
	''' </summary>
	Private Sub ButtonAbjad_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonAbjad.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFabj.Name : LabelTagFontName.Tag = LBabj.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBabj.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBabj.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub

	Private Sub ButtonBraille_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonBraille.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub

	''' <summary>
	''' Braille tooltip, built from LBbri.
	''' </summary>
	Private Sub ButtonBraille_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonBraille.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBbri.Font
		Dim msg As String = "点字数字のフォントは、ここを右クリックしても変更できます。"
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & LBbri.Font.Name)
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub

	''' <summary>
	''' Right-press handler for BFbri and LBbri.
	''' </summary>
	Private Sub ButtonBraille_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonBraille.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFbri.Name : LabelTagFontName.Tag = LBbri.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBbri.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBbri.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub
	''' <summary>
	''' Leaving the hieroglyph button hides the tooltip.
	''' </summary>
	Private Sub ButtonHieroglyphs_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonHieroglyphs.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub

	''' <summary>
	''' Unlike the plain handlers, the font name shown in this tooltip comes from fnt after
	''' FontCheckS, not directly from LBhie.Font.Name.
	''' </summary>
	Private Sub ButtonHieroglyphs_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonHieroglyphs.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBhie.Font
		Dim fnt As String = ToolTipFont.Name
		' "Aegyptus" stays as the second argument when none of RBhg40 to RBhg43 is checked.
		Dim gjf As String = "Aegyptus"
		' Select Case True runs the first Case whose expression is True, so if several radios were
		' checked, the lowest-numbered one would win.
		Select Case True
			Case CBool(RBhg40.Checked) : gjf = EgyHieFnm("A")
			Case CBool(RBhg41.Checked) : gjf = EgyHieFnm("B")
			Case CBool(RBhg42.Checked) : gjf = EgyHieFnm("C")
			Case CBool(RBhg43.Checked) : gjf = EgyHieFnm("D")
		End Select
		' FontCheckS receives the label's font name and the radio-chosen name. The tooltip then
		' reports whatever fnt holds after the call.
		FontCheckS(fnt, gjf)
		Dim msg As String = "エジプト・ヒエログリフ数字のフォントは、ここを右クリックしても変更できます。"
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & fnt)
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub

	''' <summary>
	''' The dialog is still preset from LBhie.Font.Name, not from the radio-chosen name used in the
	''' tooltip.
	''' </summary>
	Private Sub ButtonHieroglyphs_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonHieroglyphs.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFhie.Name : LabelTagFontName.Tag = LBhie.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBhie.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBhie.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub

	''' <summary>
	''' Leaving the Egyptian-family button hides the tooltip.
	''' </summary>
	Private Sub ButtonEgyptians_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonEgyptians.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub

	Private Sub ButtonEgyptians_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonEgyptians.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBegy.Font
		Dim fnt As String = ToolTipFont.Name
		Dim gjf As String = "Aegyptus"
		' With RBeg04 unchecked, fnt goes through FontCheckG alone. When it is checked, fnt is
		' paired with "Aegyptus" via FontCheckS.
		If RBeg04.Checked = False Then FontCheckG(fnt) Else FontCheckS(fnt, gjf)
		Dim msg As String = "エジプト系数字のフォントは、ここを右クリックしても変更できます。"
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & fnt)
		' ToolTipFont is replaced after the text is built but before display, so this tooltip is
		' drawn in a 9-point regular font rather than in LBegy.Font. The font is Aegyptus when
		' RBeg04 is checked, otherwise the font named by ButtonGaijiFont.Tag.
		If RBeg04.Checked = True Then ToolTipFont = New Font("Aegyptus", 9, FontStyle.Regular) Else _
			ToolTipFont = New Font(ButtonGaijiFont.Tag.ToString, 9, FontStyle.Regular)
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub


	''' <summary>
	''' Right-press handler for BFegy and LBegy. It presets the dialog from the label's own font,
	''' regardless of RBeg04.
	''' </summary>
	Private Sub ButtonEgyptians_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonEgyptians.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFegy.Name : LabelTagFontName.Tag = LBegy.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBegy.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBegy.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub



	''' <summary>
	''' Leaving the Coptic epact button hides the tooltip.
	''' </summary>
	Private Sub ButtonCopticEpact_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonCopticEpact.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub

	''' <summary>
	''' Coptic epact tooltip, built from LBcpE with the same field-then-text-then-show order.
	''' </summary>
	Private Sub ButtonCopticEpact_MouseEnter(sender As Object, e As System.EventArgs) Handles ButtonCopticEpact.MouseEnter
		Dim bt5 As Button = CType(sender, Button)
		ToolTipCLRB = bt5.BackColor				'ボタン色と文字色を決定
		ToolTipCLRF = bt5.ForeColor
		ToolTipFont = LBcpE.Font
		Dim msg As String = "コプト・エパクト数字のフォントは、ここを右クリックしても変更できます。"
		Dim msg2 As String = ToolTip2.GetToolTip(bt5)
		FontChangerToolTipMessage(msg, msg2)
		ToolTip2.SetToolTip(bt5, msg2 & vbCrLf & "現在の設定フォント：" & LBcpE.Font.Name)
		DialogToolTipShow(ToolTip1.GetToolTip(sender), ToolTip2.GetToolTip(sender), sender.tag)			'ダイアログに実装されたToolTip表示
	End Sub


	''' <summary>
	''' Right-press handler for BFcpE and LBcpE, following the same steps as the Georgian handler.
	''' </summary>
	Private Sub ButtonCopticEpact_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles ButtonCopticEpact.MouseDown
		Dim bt5 As Button = CType(sender, Button)
		DialogToolTipHide()
		If (Control.MouseButtons And Windows.Forms.MouseButtons.Left) = Windows.Forms.MouseButtons.Left Then Exit Sub	'左クリックでなく右クリックに対する反応
		LabelTagFontIndex.Tag = BFcpE.Name : LabelTagFontName.Tag = LBcpE.Font.Name		'ダイアログ文字を保管する為のラベル
		DialogFont.TableLayoutPanel1.BackColor = LBcpE.BackColor()
		Dim tmp As Integer
		For tmp = 0 To DialogFont.ComboBox1.Items.Count - 1		'ダイアログの選択してないフォントのコンボボックスにフォント設定
			If DialogFont.ComboBox1.Items(tmp) = LBcpE.Font.Name Then	'フォントが一致していれば
				DialogFont.ComboBox1.SelectedIndex = tmp				'それを表示する。
			End If
		Next
		Dim locat As Point = Control.MousePosition
		locat.X -= 20 : locat.Y -= 20
		DialogFont.Location = locat
		DialogFont.Visible = True		'ダイアログの表示。
		DialogFont.Activate()			'ダイアログをアクティベート（制御が移る状態、最前面化）
	End Sub

	''' <summary>
	''' Hides the tooltip when the pointer leaves ButtonRumi; nothing else is done here.
	''' </summary>
	Private Sub ButtonRumi_MouseLeave(sender As Object, e As System.EventArgs) Handles ButtonRumi.MouseLeave
		DialogToolTipHide()			'ダイアログに実装されたToolTip消去
	End Sub


End Class
