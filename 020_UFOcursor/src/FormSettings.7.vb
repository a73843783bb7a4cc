' Builds the cursor outline polygons for two independent radio-button groups, XROS into pointA and
' PLUS into pointB, scaled by the UFOpt3 percentage. Each group picks one of four shapes, and
' every vertex is an offset around the origin.
Partial Public Class FormSettings
    Inherits System.Windows.Forms.Form

    Private Sub ArrowCharGraphPoints()
        ' Before initialization, both arrays keep their previous contents.
        If Initialized = False Then Exit Sub
        ' UFOpt3 is a percentage. For example, 150 gives Asz = 1.5, so the arrow tip lands at
        ' (-75,-75). CInt rounds halves to even, so -1.5*25 = -37.5 becomes -38.
        Asz = UFOpt3 / 100


        If RadioButtonCharXROS_Arrow.Checked = True Then
            ' The array literal that follows sets the final length of nine vertices. The shape is
            ' symmetric about the x = y diagonal, with its tip at the upper left and its shaft
            ' ending near (50,40)/(40,50).
            ReDim pointA(8)
            pointA = New Point() {
                New Point(CInt(-Asz * 50), CInt(-Asz * 50)), New Point(CInt(-Asz * 2), CInt(-Asz * 40)), New Point(CInt(-Asz * 2), CInt(-Asz * 35)), New Point(CInt(-Asz * 20), CInt(-Asz * 30)), _
                New Point(CInt(Asz * 50), CInt(Asz * 40)), New Point(CInt(Asz * 40), CInt(Asz * 50)), _
                New Point(CInt(-Asz * 30), CInt(-Asz * 20)), New Point(CInt(-Asz * 35), CInt(-Asz * 2)), New Point(CInt(-Asz * 40), CInt(-Asz * 2))}

        ElseIf RadioButtonCharXROS_Triangle.Checked = True Then
            ReDim pointA(2)
            pointA = New Point() {
                New Point(CInt(-Asz * 40), CInt(-Asz * 40)), _
                New Point(CInt(Asz * 60), CInt(-Asz * 10)), _
                New Point(CInt(-Asz * 10), CInt(Asz * 60))}

        ElseIf RadioButtonCharXROS_Cuneiform.Checked = True Then
            ReDim pointA(3)
            pointA = New Point() {
                New Point(CInt(-Asz * 45), CInt(-Asz * 45)), _
                New Point(CInt(Asz * 55), CInt(-Asz * 5)), _
                New Point(CInt(Asz * 10), CInt(Asz * 10)), _
                New Point(CInt(-Asz * 5), CInt(Asz * 55))}


        ElseIf RadioButtonCharXROS_None.Checked = True Then
            ' The None shape is a fixed one-pixel triangle that ignores Asz, so pointA is never
            ' empty. If no XROS button is checked, pointA stays unchanged.
            ReDim pointA(2)
            pointA = New Point() {New Point(0, 0), New Point(1, 0), New Point(0, 1)}
        End If


        ' The PLUS selection is evaluated separately from XROS and uses the same four vertex sets,
        ' so the two groups can show different shapes.
        If RadioButtonCharPLUS_Arrow.Checked = True Then
            ReDim pointB(8)
            pointB = New Point() {
                New Point(CInt(-Asz * 50), CInt(-Asz * 50)), New Point(CInt(-Asz * 2), CInt(-Asz * 40)), New Point(CInt(-Asz * 2), CInt(-Asz * 35)), New Point(CInt(-Asz * 20), CInt(-Asz * 30)), _
                New Point(CInt(Asz * 50), CInt(Asz * 40)), New Point(CInt(Asz * 40), CInt(Asz * 50)), _
                New Point(CInt(-Asz * 30), CInt(-Asz * 20)), New Point(CInt(-Asz * 35), CInt(-Asz * 2)), New Point(CInt(-Asz * 40), CInt(-Asz * 2))}

        ElseIf RadioButtonCharPLUS_Triangle.Checked = True Then
            ReDim pointB(2)
            pointB = New Point() {
                New Point(CInt(-Asz * 40), CInt(-Asz * 40)), _
                New Point(CInt(Asz * 60), CInt(-Asz * 10)), _
                New Point(CInt(-Asz * 10), CInt(Asz * 60))}

        ElseIf RadioButtonCharPLUS_Cuneiform.Checked = True Then
            ReDim pointB(3)
            pointB = New Point() {
                New Point(CInt(-Asz * 45), CInt(-Asz * 45)), _
                New Point(CInt(Asz * 55), CInt(-Asz * 5)), _
                New Point(CInt(Asz * 10), CInt(Asz * 10)), _
                New Point(CInt(-Asz * 5), CInt(Asz * 55))}


        ElseIf RadioButtonCharPLUS_None.Checked = True Then
            ReDim pointB(2)
            pointB = New Point() {New Point(0, 0), New Point(1, 0), New Point(0, 1)}
        End If

    End Sub


End Class
