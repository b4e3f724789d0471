Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler here ignores sender and e.Button, so a left, right or middle press all nudge
    ''' the picture the same way. Each one names its own control instead of reading sender, so a
    ''' handler moves only the picture it was written for.
    ''' </summary>
    Private Sub E13A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13A.MouseDown
        ' Location is a Point structure, and reading it returns a copy. That is why the whole
        ' Point is rebuilt and assigned back: Visual Basic rejects an assignment to
        ' E13A.Location.X. The coordinates are in the parent container's client area. The offset
        ' is added to the current position, so presses add up; a picture at (40, 12) moves to (41,
        ' 13), and a second press takes it to (42, 14).
        E13A.Location = New Point(E13A.Location.X + 1, E13A.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' This uses the same one-pixel offset on both axes as the handler above. Keep every handler's
    ''' offset equal, or pictures in the same grid will look pressed by different amounts.
    ''' </summary>
    Private Sub E13B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13B.MouseDown
        ' The reads of E13B.Location.X and E13B.Location.Y each fetch a fresh copy, but nothing
        ' runs between them, so both come from the same position before the new Point is assigned.
        E13B.Location = New Point(E13B.Location.X + 1, E13B.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' The Handles clause binds this method to the event, not the method's name, so renaming the
    ''' method changes nothing, while renaming the E13C field without changing Handles and the body
    ''' stops the form compiling.
    ''' </summary>
    Private Sub E13C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13C.MouseDown
        E13C.Location = New Point(E13C.Location.X + 1, E13C.Location.Y + 1)

    End Sub

    Private Sub E13D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13D.MouseDown
        ' A double-click raises MouseDown once for each click, so it moves the picture two pixels
        ' on each axis; a picture at (5, 5) ends at (7, 7).
        E13D.Location = New Point(E13D.Location.X + 1, E13D.Location.Y + 1)

    End Sub

    Private Sub E13E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13E.MouseDown
        E13E.Location = New Point(E13E.Location.X + 1, E13E.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' Holding the button down raises MouseDown once, not repeatedly, so a long press shifts E13F
    ''' by only one pixel on each axis.
    ''' </summary>
    Private Sub E13F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13F.MouseDown
        E13F.Location = New Point(E13F.Location.X + 1, E13F.Location.Y + 1)

    End Sub

    Private Sub E140_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E140.MouseDown
        ' The handler runs on the thread that owns the form's controls, so Location is set
        ' directly, with no Invoke.
        E140.Location = New Point(E140.Location.X + 1, E140.Location.Y + 1)

    End Sub

    Private Sub E141_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E141.MouseDown
        E141.Location = New Point(E141.Location.X + 1, E141.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' Handles takes effect when the WithEvents field is assigned; if E142 is later given a
    ''' different control, Visual Basic unhooks the old one and hooks this handler to the new one.
    ''' </summary>
    Private Sub E142_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E142.MouseDown
        E142.Location = New Point(E142.Location.X + 1, E142.Location.Y + 1)

    End Sub

    Private Sub E143_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E143.MouseDown
        ' Coordinates may be zero or negative: a picture at (0, 0) moves to (1, 1), and one at
        ' (-1, -3) moves to (0, -2).
        E143.Location = New Point(E143.Location.X + 1, E143.Location.Y + 1)

    End Sub

    Private Sub E144_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E144.MouseDown
        E144.Location = New Point(E144.Location.X + 1, E144.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' If E145 is docked, or its parent arranges its children itself as a FlowLayoutPanel or
    ''' TableLayoutPanel does, layout can reposition it and the shift may not show.
    ''' </summary>
    Private Sub E145_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E145.MouseDown
        E145.Location = New Point(E145.Location.X + 1, E145.Location.Y + 1)

    End Sub

    Private Sub E146_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E146.MouseDown
        ' Both parts of the partial class make up one Form1, so if another method anywhere in
        ' Form1 also handles E146.MouseDown, both run and the picture moves further on each press.
        E146.Location = New Point(E146.Location.X + 1, E146.Location.Y + 1)

    End Sub

    Private Sub E147_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E147.MouseDown
        E147.Location = New Point(E147.Location.X + 1, E147.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' The picture moves while the cursor stays still, so the pressed spot shifts within E147: a
    ''' press at (10, 10) in the picture's own coordinates lies at (9, 9) after the move, while e
    ''' still holds (10, 10).
    ''' </summary>
    Private Sub E148_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E148.MouseDown
        E148.Location = New Point(E148.Location.X + 1, E148.Location.Y + 1)

    End Sub

    Private Sub E149_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E149.MouseDown
        ' Visual Basic checks Integer addition unless the project turns that off, so an X or Y of
        ' Integer.MaxValue would raise OverflowException here instead of wrapping round.
        E149.Location = New Point(E149.Location.X + 1, E149.Location.Y + 1)

    End Sub

    Private Sub E14A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14A.MouseDown
        E14A.Location = New Point(E14A.Location.X + 1, E14A.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' Only the top-left corner is set and Size is kept, so the right and bottom edges also move
    ''' one pixel; a 32 by 32 picture at (0, 0) then covers (1, 1) to (33, 33).
    ''' </summary>
    Private Sub E14B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14B.MouseDown
        E14B.Location = New Point(E14B.Location.X + 1, E14B.Location.Y + 1)

    End Sub

    Private Sub E14C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14C.MouseDown
        ' Nothing in these handlers moves a picture back, so its offset from where the form first
        ' placed it equals the number of presses; after five presses it sits five pixels right and
        ' five down.
        E14C.Location = New Point(E14C.Location.X + 1, E14C.Location.Y + 1)

    End Sub

    Private Sub E14D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14D.MouseDown
        E14D.Location = New Point(E14D.Location.X + 1, E14D.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' The parameters follow the MouseEventHandler shape of Object and MouseEventArgs; sender is
    ''' the same type as the System.Object used elsewhere in Form1, and neither parameter is read.
    ''' </summary>
    Private Sub E14E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14E.MouseDown
        E14E.Location = New Point(E14E.Location.X + 1, E14E.Location.Y + 1)

    End Sub

    Private Sub E14F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14F.MouseDown
        E14F.Location = New Point(E14F.Location.X + 1, E14F.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' The handler is Private, so only Form1 can call it; a call from inside Form1 with Nothing for
    ''' both arguments would still move the picture, because neither argument is read.
    ''' </summary>
    Private Sub E150_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E150.MouseDown
        E150.Location = New Point(E150.Location.X + 1, E150.Location.Y + 1)

    End Sub

    Private Sub E151_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E151.MouseDown
        ' A disabled E151 receives no MouseDown, so pressing it leaves it where it is.
        E151.Location = New Point(E151.Location.X + 1, E151.Location.Y + 1)

    End Sub

    Private Sub E152_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E152.MouseDown
        E152.Location = New Point(E152.Location.X + 1, E152.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' A press where a sibling is drawn above E153 goes only to that sibling, so only the topmost
    ''' control under the cursor shifts.
    ''' </summary>
    Private Sub E153_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E153.MouseDown
        E153.Location = New Point(E153.Location.X + 1, E153.Location.Y + 1)

    End Sub

    Private Sub E154_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E154.MouseDown
        E154.Location = New Point(E154.Location.X + 1, E154.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' The control captures the mouse when the button goes down, so even though it moves, the
    ''' matching MouseUp is still sent to E155.
    ''' </summary>
    Private Sub E155_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E155.MouseDown
        E155.Location = New Point(E155.Location.X + 1, E155.Location.Y + 1)

    End Sub

    Private Sub E156_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E156.MouseDown
        E156.Location = New Point(E156.Location.X + 1, E156.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' A hidden picture cannot be pressed, so its position changes only once it is shown.
    ''' </summary>
    Private Sub E157_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E157.MouseDown
        E157.Location = New Point(E157.Location.X + 1, E157.Location.Y + 1)

    End Sub

    Private Sub E158_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E158.MouseDown
        E158.Location = New Point(E158.Location.X + 1, E158.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' A press on a child control placed inside E159 raises MouseDown on that child rather than on
    ''' E159, so the picture does not move.
    ''' </summary>
    Private Sub E159_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E159.MouseDown
        E159.Location = New Point(E159.Location.X + 1, E159.Location.Y + 1)

    End Sub

    Private Sub E15A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E15A.MouseDown
        ' Only mouse presses raise MouseDown, so keys such as Enter or Space never shift E15A.
        E15A.Location = New Point(E15A.Location.X + 1, E15A.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' From here the pictures follow the same pattern as the E13A group: one pixel right and down
    ''' for each press, counted from wherever the picture currently sits.
    ''' </summary>
    Private Sub E201_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E201.MouseDown
        ' Worked through for E201: a picture at (60, 8) pressed three times ends at (63, 11).
        E201.Location = New Point(E201.Location.X + 1, E201.Location.Y + 1)

    End Sub

    Private Sub E202_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E202.MouseDown
        E202.Location = New Point(E202.Location.X + 1, E202.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' The sum uses the position at the moment of the press, so if other code has moved E203 in the
    ''' meantime, the shift starts from that new spot.
    ''' </summary>
    Private Sub E203_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E203.MouseDown
        E203.Location = New Point(E203.Location.X + 1, E203.Location.Y + 1)

    End Sub

    Private Sub E204_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E204.MouseDown
        E204.Location = New Point(E204.Location.X + 1, E204.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' Setting Location raises LocationChanged on E205 before this handler returns, so any handler
    ''' of that event runs nested inside this one.
    ''' </summary>
    Private Sub E205_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E205.MouseDown
        E205.Location = New Point(E205.Location.X + 1, E205.Location.Y + 1)

    End Sub

    Private Sub E206_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E206.MouseDown
        E206.Location = New Point(E206.Location.X + 1, E206.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' The uncovered strip is repainted once the message loop handles the paint request, after this
    ''' handler has returned, not at the moment of assignment.
    ''' </summary>
    Private Sub E207_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E207.MouseDown
        E207.Location = New Point(E207.Location.X + 1, E207.Location.Y + 1)

    End Sub

    Private Sub E208_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E208.MouseDown
        E208.Location = New Point(E208.Location.X + 1, E208.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' Repeated presses can walk the picture past its parent's bottom-right edge; Location accepts
    ''' such values, and any part outside the parent's client area is simply not drawn.
    ''' </summary>
    Private Sub E209_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E209.MouseDown
        E209.Location = New Point(E209.Location.X + 1, E209.Location.Y + 1)

    End Sub

    Private Sub E20A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20A.MouseDown
        E20A.Location = New Point(E20A.Location.X + 1, E20A.Location.Y + 1)

    End Sub

    Private Sub E20B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20B.MouseDown
        ' Each handler reads and writes only its own control's Location, so the handlers share no
        ' state and their order does not matter.
        E20B.Location = New Point(E20B.Location.X + 1, E20B.Location.Y + 1)

    End Sub

    Private Sub E20C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20C.MouseDown
        E20C.Location = New Point(E20C.Location.X + 1, E20C.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' Removing the Handles clause still lets the method compile, but nothing calls it, so presses
    ''' on E20D stop shifting it without any error.
    ''' </summary>
    Private Sub E20D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20D.MouseDown
        E20D.Location = New Point(E20D.Location.X + 1, E20D.Location.Y + 1)

    End Sub

    Private Sub E20E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20E.MouseDown
        E20E.Location = New Point(E20E.Location.X + 1, E20E.Location.Y + 1)

    End Sub

    Private Sub E20F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20F.MouseDown
        E20F.Location = New Point(E20F.Location.X + 1, E20F.Location.Y + 1)

    End Sub

    Private Sub E210_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E210.MouseDown
        E210.Location = New Point(E210.Location.X + 1, E210.Location.Y + 1)

    End Sub

    Private Sub E211_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E211.MouseDown
        ' Mouse input reaches E211 only while the form is shown and its message loop runs, so this
        ' handler cannot run before then.
        E211.Location = New Point(E211.Location.X + 1, E211.Location.Y + 1)

    End Sub

    Private Sub E212_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E212.MouseDown
        E212.Location = New Point(E212.Location.X + 1, E212.Location.Y + 1)

    End Sub

    Private Sub E213_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E213.MouseDown
        E213.Location = New Point(E213.Location.X + 1, E213.Location.Y + 1)

    End Sub

    Private Sub E214_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E214.MouseDown
        E214.Location = New Point(E214.Location.X + 1, E214.Location.Y + 1)

    End Sub

    Private Sub E215_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E215.MouseDown
        ' Presses are handled one after another on the same UI thread, so a second press cannot
        ' interleave with this handler part way through.
        E215.Location = New Point(E215.Location.X + 1, E215.Location.Y + 1)

    End Sub

    Private Sub E216_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E216.MouseDown
        E216.Location = New Point(E216.Location.X + 1, E216.Location.Y + 1)

    End Sub

    Private Sub E217_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E217.MouseDown
        ' Both axes get the same +1, so the picture moves along a 45-degree diagonal; ten presses
        ' from (0, 0) end at (10, 10).
        E217.Location = New Point(E217.Location.X + 1, E217.Location.Y + 1)

    End Sub

    Private Sub E218_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E218.MouseDown
        E218.Location = New Point(E218.Location.X + 1, E218.Location.Y + 1)

    End Sub

    Private Sub E219_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E219.MouseDown
        E219.Location = New Point(E219.Location.X + 1, E219.Location.Y + 1)

    End Sub

    Private Sub E21A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21A.MouseDown
        E21A.Location = New Point(E21A.Location.X + 1, E21A.Location.Y + 1)

    End Sub

    Private Sub E21B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21B.MouseDown
        ' E21B moves within its own parent, so if it sits inside a Panel, the shift counts from
        ' the Panel's client corner, not the form's.
        E21B.Location = New Point(E21B.Location.X + 1, E21B.Location.Y + 1)

    End Sub

    Private Sub E21C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21C.MouseDown
        E21C.Location = New Point(E21C.Location.X + 1, E21C.Location.Y + 1)

    End Sub

    Private Sub E21D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21D.MouseDown
        ' The move happens on press, not release, so the picture shifts even if the user drags off
        ' it and releases elsewhere, and it stays shifted.
        E21D.Location = New Point(E21D.Location.X + 1, E21D.Location.Y + 1)

    End Sub

    Private Sub E21E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21E.MouseDown
        E21E.Location = New Point(E21E.Location.X + 1, E21E.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' As with the others, each press shifts this picture one more pixel, so two presses leave it
    ''' two pixels right and two down from where it started.
    ''' </summary>
    Private Sub E21F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21F.MouseDown
        E21F.Location = New Point(E21F.Location.X + 1, E21F.Location.Y + 1)

    End Sub

    Private Sub E220_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E220.MouseDown
        E220.Location = New Point(E220.Location.X + 1, E220.Location.Y + 1)

    End Sub

    ''' <summary>
    ''' The Location setter does nothing when the new value equals the old one, but here the value
    ''' always differs by (1, 1), so LocationChanged fires on every press.
    ''' </summary>
    Private Sub E221_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E221.MouseDown
        E221.Location = New Point(E221.Location.X + 1, E221.Location.Y + 1)

    End Sub

    Private Sub E222_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E222.MouseDown
        ' As in every handler here, one new Point is assigned in a single step, so the picture
        ' jumps straight to its new spot instead of moving one axis at a time.
        E222.Location = New Point(E222.Location.X + 1, E222.Location.Y + 1)

    End Sub

End Class
