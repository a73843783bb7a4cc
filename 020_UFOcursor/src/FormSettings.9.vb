' Paints the settings form's center ExButton. It first draws an outline matching the current
' UFOshape, then, if the button's Tag holds a mark character, draws that mark scaled to BTNsize.
' Each outline is stroked twice, a wide dark gray pen under a 1-pixel black one, so it reads as a
' framed border. Marks use the button's ForeColor, except the four bar marks, which use a thicker
' pen in UFOsSpeedmeterColor. Shape "5" gets tighter proportions throughout so marks fit inside
' its narrower outline.
Partial Public Class FormSettings
	Inherits System.Windows.Forms.Form

#Region "Exボタンの定義"

	''' <summary>
	''' The target is always ExButtonCenter; sender is not consulted, so attaching this handler to
	''' another button would still paint the center one.
	''' </summary>
	Private Sub ExButtonCenter_Paint(sender As Object, e As PaintEventArgs)
		' Until Initialized is set, this returns before any drawing, leaving only the control's
		' own painting.
		If Initialized = False Then Exit Sub
		Dim btn As ExButton = ExButtonCenter
		Dim MarkChar As String = btn.Tag
		' Brushh is disposed at the end of the With block, after every mark case has used it.
		Dim Brushh As New SolidBrush(btn.ForeColor)
		With e.Graphics
			.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
			Dim p As Point()
			' An UFOshape value matching no case draws no outline, but the Tag mark below is still
			' drawn.
			Select Case UFOshape

				Case "4"
					' The 8-pixel pen is centered on the edges at 0 and BTNsize, so half of the
					' gray stroke falls outside the control and is clipped.
					p = {New Point(0, 0), New Point(0, BTNsize), New Point(BTNsize, BTNsize), New Point(BTNsize, 0)}
					Dim penn As New Pen(Brushes.DarkGray, 8)
					.DrawPolygon(penn, p)
					penn.Dispose()
					Dim pen As New Pen(Brushes.Black, 1)
					.DrawPolygon(pen, p)
					pen.Dispose()

				Case "5"
					' Diamond with vertices at the edge midpoints. BTNsize / 2 is a Double and is
					' rounded into Point, for example 45 / 2 = 22.5 becomes 22 under banker's
					' rounding.
					p = {New Point(BTNsize / 2, 0), New Point(0, BTNsize / 2), New Point(BTNsize / 2, BTNsize), New Point(BTNsize, BTNsize / 2)}
					Dim penn As New Pen(Brushes.DarkGray, 8)
					.DrawPolygon(penn, p)
					penn.Dispose()
					Dim pen As New Pen(Brushes.Black, 1)
					.DrawPolygon(pen, p)
					pen.Dispose()

				Case "9"
					' Eight-point star: outer points at the four edge midpoints alternate with
					' inner points built from BTNpt3 and BTNrt2.
					p = {New Point(BTNsize / 2, 0), New Point(BTNpt3, BTNpt3), New Point(0, BTNsize / 2), New Point(BTNpt3, BTNsize / 2 + BTNpt3 + BTNrt2), New Point(BTNsize / 2, BTNsize),
						New Point(BTNsize / 2 + BTNpt3 + BTNrt2, BTNsize / 2 + BTNpt3 + BTNrt2), New Point(BTNsize, BTNsize / 2), New Point(BTNsize / 2 + BTNpt3 + BTNrt2, BTNpt3)}
					Dim penn As New Pen(Brushes.DarkGray, 8)
					.DrawPolygon(penn, p)
					penn.Dispose()
					Dim pen As New Pen(Brushes.Black, 1)
					.DrawPolygon(pen, p)
					pen.Dispose()

				Case "8"
					' Octagon whose corners are cut back by BTNpt3, with straight edges BTNrt2
					' long between the cuts.
					p = {New Point(BTNpt3 * 1, 0), New Point(0, BTNpt3 * 1), New Point(0, BTNpt3 * 1 + BTNrt2), New Point(BTNpt3 * 1, BTNpt3 * 2 + BTNrt2),
						New Point(BTNpt3 * 1 + BTNrt2, BTNpt3 * 2 + BTNrt2), New Point(BTNpt3 * 2 + BTNrt2, BTNpt3 * 1 + BTNrt2),
						New Point(BTNpt3 * 2 + BTNrt2, BTNpt3 * 1), New Point(BTNpt3 * 1 + BTNrt2, 0)}
					Dim penn As New Pen(Brushes.DarkGray, 8)
					.DrawPolygon(penn, p)
					penn.Dispose()
					Dim pen As New Pen(Brushes.Black, 1)
					.DrawPolygon(pen, p)
					pen.Dispose()

				Case "0"
					Dim penn As New Pen(Brushes.DarkGray, 8)
					' The circle is inscribed in the 0..BTNsize square, so it touches the same
					' bounds as the square outline.
					.DrawEllipse(penn, 0, 0, BTNsize, BTNsize)
					penn.Dispose()
					Dim pen As New Pen(Brushes.Black, 1)
					.DrawEllipse(pen, 0, 0, BTNsize, BTNsize)
					pen.Dispose()


			End Select

			' An empty Tag means an outline-only button; everything below is skipped.
			If btn.Tag.ToString <> "" Then
				' The stroke is 8 percent of BTNsize, 7.5 percent on shape "5": for BTNsize 40
				' that is 3.2 versus 3.0 pixels. Inset alignment keeps closed figures' strokes
				' inside their outlines.
				Dim pen As New Pen(Brushh, BTNsize * 0.08!)
				If UFOshape = "5" Then pen.Dispose() : pen = New Pen(Brushh, BTNsize * 0.075!)
				pen.Alignment = Drawing2D.PenAlignment.Inset
				Dim speedBrush As New SolidBrush(UFOsSpeedmeterColor)
				' Bar thickness is 14 percent of BTNsize, 10 percent on shape "5": 5.6 versus 4
				' pixels at BTNsize 40.
				Dim Speedpen As New Pen(speedBrush, BTNsize * 0.14!)
				If UFOshape = "5" Then Speedpen.Dispose() : Speedpen = New Pen(speedBrush, BTNsize * 0.1!)
				Speedpen.Alignment = Drawing2D.PenAlignment.Inset

				' Clearing the transform puts all mark coordinates in plain button pixels.
				.ResetTransform()
				Select Case btn.Tag.ToString
					' Each offset equals half of the size left over, which centers the ring. For
					' BTNsize 40 off shape "5", the outer ring is 30 wide at offset 5, spanning
					' 5..35, and the inner ring is 16 wide at offset 12, spanning 12..28.
					Case "◎"
						If UFOshape = "5" Then
							Dim r2 As New Rectangle(0, 0, CInt(BTNsize * 0.65!), CInt(BTNsize * 0.65!))
							r2.Offset(CInt(BTNsize * 0.175!), CInt(BTNsize * 0.175!))
							.DrawEllipse(pen, r2)
							Dim r As New Rectangle(0, 0, CInt(BTNsize * 0.35!), CInt(BTNsize * 0.35!))
							r.Offset(CInt(BTNsize * 0.325!), CInt(BTNsize * 0.325!))
							.DrawEllipse(pen, r)
						Else
							Dim r2 As New Rectangle(0, 0, CInt(BTNsize * 0.75!), CInt(BTNsize * 0.75!))
							r2.Offset(CInt(BTNsize * 0.125!), CInt(BTNsize * 0.125!))
							.DrawEllipse(pen, r2)
							Dim r As New Rectangle(0, 0, CInt(BTNsize * 0.4!), CInt(BTNsize * 0.4!))
							r.Offset(CInt(BTNsize * 0.3!), CInt(BTNsize * 0.3!))
							.DrawEllipse(pen, r)
						End If
					' Outlined square: 55 percent wide at a 22.5 percent offset, or 50 percent at
					' 25 percent on shape "5", centered the same way.
					Case "□"
						If UFOshape = "5" Then
							Dim r As New Rectangle(0, 0, CInt(BTNsize * 0.5!), CInt(BTNsize * 0.5!))
							r.Offset(CInt(BTNsize * 0.25!), CInt(BTNsize * 0.25!))
							.DrawRectangle(pen, r)
						Else
							Dim r As New Rectangle(0, 0, CInt(BTNsize * 0.55!), CInt(BTNsize * 0.55!))
							r.Offset(CInt(BTNsize * 0.225!), CInt(BTNsize * 0.225!))
							.DrawRectangle(pen, r)
						End If
					Case "■"
						If UFOshape = "5" Then
							Dim r As New Rectangle(0, 0, CInt(BTNsize * 0.5!), CInt(BTNsize * 0.5!))
							r.Offset(CInt(BTNsize * 0.25!), CInt(BTNsize * 0.25!))
							.FillRectangle(Brushh, r)
						Else
							Dim r As New Rectangle(0, 0, CInt(BTNsize * 0.55!), CInt(BTNsize * 0.55!))
							r.Offset(CInt(BTNsize * 0.225!), CInt(BTNsize * 0.225!))
							.FillRectangle(Brushh, r)
						End If
					Case "◆"
						If UFOshape = "5" Then
							' Diamond vertices sit at 30 and 70 percent on shape "5" and at 20 and
							' 80 percent otherwise. The Single products are rounded into Point.
							p = {New Point(BTNsize * 0.5!, BTNsize * 0.3!), New Point(BTNsize * 0.3!, BTNsize * 0.5!), New Point(BTNsize * 0.5!, BTNsize * 0.7!), New Point(BTNsize * 0.7!, BTNsize * 0.5!)}
							.FillPolygon(Brushh, p)
						Else
							p = {New Point(BTNsize * 0.5!, BTNsize * 0.2!), New Point(BTNsize * 0.2!, BTNsize * 0.5!), New Point(BTNsize * 0.5!, BTNsize * 0.8!), New Point(BTNsize * 0.8!, BTNsize * 0.5!)}
							.FillPolygon(Brushh, p)
						End If
					Case "▼"
						If UFOshape = "5" Then
							' Downward triangle: a flat top edge with the apex at the bottom
							' center.
							p = {New Point(BTNsize * 0.25!, BTNsize * 0.35!), New Point(BTNsize * 0.75!, BTNsize * 0.35!), New Point(BTNsize * 0.5!, BTNsize * 0.75!)}
							.FillPolygon(Brushh, p)
						Else
							p = {New Point(BTNsize * 0.2!, BTNsize * 0.3!), New Point(BTNsize * 0.8!, BTNsize * 0.3!), New Point(BTNsize * 0.5!, BTNsize * 0.8!)}
							.FillPolygon(Brushh, p)
						End If
					Case "▽"
						If UFOshape = "5" Then
							p = {New Point(BTNsize * 0.25!, BTNsize * 0.35!), New Point(BTNsize * 0.75!, BTNsize * 0.35!), New Point(BTNsize * 0.5!, BTNsize * 0.75!)}
							.DrawPolygon(pen, p)
						Else
							p = {New Point(BTNsize * 0.2!, BTNsize * 0.3!), New Point(BTNsize * 0.8!, BTNsize * 0.3!), New Point(BTNsize * 0.5!, BTNsize * 0.8!)}
							.DrawPolygon(pen, p)
						End If
					Case "★"
						If UFOshape = "5" Then
							' Vertices are listed skipping every other star point, so the path
							' crosses itself. Winding fill mode fills the central pentagon too,
							' where Alternate would leave it hollow.
							p = {New Point(BTNsize * 0.5!, BTNsize * 0.2!), New Point(BTNsize * 0.322!, BTNsize * 0.742!),
								New Point(BTNsize * 0.784!, BTNsize * 0.407!), New Point(BTNsize * 0.216!, BTNsize * 0.407!), New Point(BTNsize * 0.678!, BTNsize * 0.742!)}
							.FillPolygon(Brushh, p, System.Drawing.Drawing2D.FillMode.Winding)
						Else
							p = {New Point(BTNsize * 0.5!, BTNsize * 0.1!), New Point(BTNsize * 0.263!, BTNsize * 0.821!),
								New Point(BTNsize * 0.88!, BTNsize * 0.375!), New Point(BTNsize * 0.12!, BTNsize * 0.375!), New Point(BTNsize * 0.737!, BTNsize * 0.821!)}
							.FillPolygon(Brushh, p, System.Drawing.Drawing2D.FillMode.Winding)
						End If
					Case "♯"
						If UFOshape = "5" Then
							' Two horizontal and two vertical strokes form the sharp grid.
							.DrawLine(pen, BTNsize * 0.25!, BTNsize * 0.4!, BTNsize * 0.75!, BTNsize * 0.4!)
							.DrawLine(pen, BTNsize * 0.25!, BTNsize * 0.6!, BTNsize * 0.75!, BTNsize * 0.6!)
							.DrawLine(pen, BTNsize * 0.4!, BTNsize * 0.25!, BTNsize * 0.4!, BTNsize * 0.75!)
							.DrawLine(pen, BTNsize * 0.6!, BTNsize * 0.25!, BTNsize * 0.6!, BTNsize * 0.75!)
						Else
							.DrawLine(pen, BTNsize * 0.2!, BTNsize * 0.35!, BTNsize * 0.8!, BTNsize * 0.35!)
							.DrawLine(pen, BTNsize * 0.2!, BTNsize * 0.65!, BTNsize * 0.8!, BTNsize * 0.65!)
							.DrawLine(pen, BTNsize * 0.35!, BTNsize * 0.2!, BTNsize * 0.35!, BTNsize * 0.8!)
							.DrawLine(pen, BTNsize * 0.65!, BTNsize * 0.2!, BTNsize * 0.65!, BTNsize * 0.8!)
						End If
					' The bar marks differ only in count: four, three, two or one. Bars are
					' removed from the top, so the bottom bar stays at 72.5 percent, or 65 percent
					' on shape "5". Spacing is 15 percent, so at BTNsize 40 the four bars sit at y
					' 11, 17, 23 and 29.
					Case "█"
						If UFOshape = "5" Then
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.35!, BTNsize * 0.65!, BTNsize * 0.35!)
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.45!, BTNsize * 0.65!, BTNsize * 0.45!)
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.55!, BTNsize * 0.65!, BTNsize * 0.55!)
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.65!, BTNsize * 0.65!, BTNsize * 0.65!)
						Else
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.275!, BTNsize * 0.7!, BTNsize * 0.275!)
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.425!, BTNsize * 0.7!, BTNsize * 0.425!)
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.575!, BTNsize * 0.7!, BTNsize * 0.575!)
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.725!, BTNsize * 0.7!, BTNsize * 0.725!)
						End If
					Case "▆"
						If UFOshape = "5" Then
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.45!, BTNsize * 0.65!, BTNsize * 0.45!)
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.55!, BTNsize * 0.65!, BTNsize * 0.55!)
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.65!, BTNsize * 0.65!, BTNsize * 0.65!)
						Else
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.425!, BTNsize * 0.7!, BTNsize * 0.425!)
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.575!, BTNsize * 0.7!, BTNsize * 0.575!)
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.725!, BTNsize * 0.7!, BTNsize * 0.725!)
						End If
					Case "▃"
						If UFOshape = "5" Then
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.55!, BTNsize * 0.65!, BTNsize * 0.55!)
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.65!, BTNsize * 0.65!, BTNsize * 0.65!)
						Else
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.575!, BTNsize * 0.7!, BTNsize * 0.575!)
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.725!, BTNsize * 0.7!, BTNsize * 0.725!)
						End If
					Case "▂"
						If UFOshape = "5" Then
							.DrawLine(Speedpen, BTNsize * 0.35!, BTNsize * 0.65!, BTNsize * 0.65!, BTNsize * 0.65!)
						Else
							.DrawLine(Speedpen, BTNsize * 0.3!, BTNsize * 0.725!, BTNsize * 0.7!, BTNsize * 0.725!)
						End If
				End Select


				' Restores the identity transform after the mark is drawn.
				.ResetTransform()
				' Both pens and the speed brush are created on every non-empty-Tag paint, so they
				' are released here.
				pen.Dispose()
				Speedpen.Dispose()
				speedBrush.Dispose()
			End If
			Brushh.Dispose()

		End With
	End Sub

#End Region


End Class
