Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every handler here follows one pattern: a picture's own MouseUp moves that same picture one
    ''' pixel up and one pixel left. The sender and event arguments are ignored, and each body names
    ''' its control directly. A copy made for another picture must rename both the Handles target
    ''' and the control in the body, or the wrong picture moves.
    ''' </summary>
    Private Sub E138_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E138.MouseUp
        ' Location returns a Point structure by value, so changing Location.X would alter only a
        ' copy. A whole new Point has to be assigned for the control to move. For example, a
        ' picture at (40, 60) ends up at (39, 59).
        E138.Location = New Point(E138.Location.X - 1, E138.Location.Y - 1)
    End Sub
    ''' <summary>
    ''' MouseUp is raised for any mouse button, and the button in e is not checked, so releasing the
    ''' right or middle button shifts the picture as well.
    ''' </summary>
    Private Sub E139_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E139.MouseUp
        ' No saved position or limit is kept, so every release moves the picture one more pixel.
        ' The shift only cancels out if the picture is moved down and right by the same amount
        ' before each release.
        E139.Location = New Point(E139.Location.X - 1, E139.Location.Y - 1)
    End Sub
    ''' <summary>
    ''' Windows Forms gives mouse capture to the control that received the press, so this fires even
    ''' when the button is released outside the picture, and the shift still happens.
    ''' </summary>
    Private Sub E13A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13A.MouseUp
        ' Location is measured from the parent's client area. A picture already at X = 0 or Y = 0
        ' moves to -1, and its first column or row of pixels is clipped by the parent.
        E13A.Location = New Point(E13A.Location.X - 1, E13A.Location.Y - 1)
    End Sub
    ''' <summary>
    ''' E13B's handler reads Location twice in the same statement. Nothing else runs on the UI
    ''' thread between the two reads, so X and Y both come from the same position before the new
    ''' Point is built.
    ''' </summary>
    Private Sub E13B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13B.MouseUp
        ' Assigning Location raises the control's Move and LocationChanged events, so any handler
        ' attached to those runs on every release too.
        E13B.Location = New Point(E13B.Location.X - 1, E13B.Location.Y - 1)
    End Sub
    Private Sub E13C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13C.MouseUp
        ' After n releases with nothing else moving it, the picture is offset (-n, -n) from where
        ' it started. A picture starting at (12, 30) sits at (7, 25) after five releases.
        E13C.Location = New Point(E13C.Location.X - 1, E13C.Location.Y - 1)
    End Sub
    ''' <summary>
    ''' Handles E13D.MouseUp needs E13D to be a WithEvents field of Form1. If that field is later
    ''' assigned a different control, the binding follows the new control, and the old one stops
    ''' moving on release.
    ''' </summary>
    Private Sub E13D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13D.MouseUp
        E13D.Location = New Point(E13D.Location.X - 1, E13D.Location.Y - 1)
    End Sub
    Private Sub E13E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13E.MouseUp
        ' A double-click raises MouseUp twice, once for each press, so it shifts the picture two
        ' pixels in each direction. For example, it goes from (10, 10) to (8, 8).
        E13E.Location = New Point(E13E.Location.X - 1, E13E.Location.Y - 1)
    End Sub
    Private Sub E13F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E13F.MouseUp
        ' sender is the same control that the body names, because this Handles clause lists a
        ' single event. The body never uses sender, so the method can move nothing but E13F.
        E13F.Location = New Point(E13F.Location.X - 1, E13F.Location.Y - 1)
    End Sub
    Private Sub E140_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E140.MouseUp
        ' Moving the picture leaves its z-order among its siblings unchanged. If a neighbour sits
        ' flush against its top or left edge, one release makes them overlap by a pixel. Whichever
        ' of the two is nearer the front of the parent's Controls collection is drawn on top.
        E140.Location = New Point(E140.Location.X - 1, E140.Location.Y - 1)
    End Sub
    Private Sub E141_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E141.MouseUp
        ' Both coordinates change together, so every release moves the picture diagonally. No
        ' release moves it only horizontally or only vertically.
        E141.Location = New Point(E141.Location.X - 1, E141.Location.Y - 1)
    End Sub
    Private Sub E142_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E142.MouseUp
        ' If the picture is docked or placed by a layout panel, the parent's layout can set its
        ' position again, so the shift may not last.
        E142.Location = New Point(E142.Location.X - 1, E142.Location.Y - 1)
    End Sub
    Private Sub E143_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E143.MouseUp
        ' The pointer position in e is not read. The step is the same whether the release happens
        ' near the picture's corner or its centre.
        E143.Location = New Point(E143.Location.X - 1, E143.Location.Y - 1)
    End Sub
    Private Sub E144_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E144.MouseUp
        ' The control moves under a pointer that stays still. After the release, the pointer sits
        ' one pixel further right and one further down within the picture than it did at the
        ' press.
        E144.Location = New Point(E144.Location.X - 1, E144.Location.Y - 1)
    End Sub
    Private Sub E145_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E145.MouseUp
        ' Moving up and left uncovers a one-pixel strip along the old right and bottom edges, and
        ' the parent repaints that strip.
        E145.Location = New Point(E145.Location.X - 1, E145.Location.Y - 1)
    End Sub
    Private Sub E146_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E146.MouseUp
        ' Size is untouched and only the top-left corner moves, so Right and Bottom each drop by
        ' one as well. A 50 by 50 picture at (20, 20) has Right = 70 before the release and 69
        ' after.
        E146.Location = New Point(E146.Location.X - 1, E146.Location.Y - 1)
    End Sub
    Private Sub E147_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E147.MouseUp
        E147.Location = New Point(E147.Location.X - 1, E147.Location.Y - 1)
    End Sub
    Private Sub E148_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E148.MouseUp
        ' Capture stays with the control that took the press. A press that began on another
        ' control delivers its release there, so this handler runs only when the press began on
        ' E148.
        E148.Location = New Point(E148.Location.X - 1, E148.Location.Y - 1)
    End Sub
    Private Sub E149_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E149.MouseUp
        E149.Location = New Point(E149.Location.X - 1, E149.Location.Y - 1)
    End Sub
    Private Sub E14A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14A.MouseUp
        ' X and Y are read as Integers, one is subtracted from each, and the results are placed in
        ' a fresh Point. No earlier Point is reused or altered.
        E14A.Location = New Point(E14A.Location.X - 1, E14A.Location.Y - 1)
    End Sub
    Private Sub E14B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14B.MouseUp
        E14B.Location = New Point(E14B.Location.X - 1, E14B.Location.Y - 1)
    End Sub
    Private Sub E14C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14C.MouseUp
        ' A hidden or disabled picture receives no mouse events. It keeps its position however
        ' often the user clicks where it would be.
        E14C.Location = New Point(E14C.Location.X - 1, E14C.Location.Y - 1)
    End Sub
    Private Sub E14D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14D.MouseUp
        E14D.Location = New Point(E14D.Location.X - 1, E14D.Location.Y - 1)
    End Sub
    Private Sub E14E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14E.MouseUp
        ' Keyboard actions do not raise MouseUp. Tabbing to the picture and pressing keys leaves
        ' it in place, and only a mouse release shifts it.
        E14E.Location = New Point(E14E.Location.X - 1, E14E.Location.Y - 1)
    End Sub
    Private Sub E14F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E14F.MouseUp
        E14F.Location = New Point(E14F.Location.X - 1, E14F.Location.Y - 1)
    End Sub
    Private Sub E150_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E150.MouseUp
        ' Repeated clicks walk the picture steadily toward the parent's top-left corner. Starting
        ' at (3, 8), the fourth release puts it at (-1, 4): its leftmost column is clipped while
        ' its top row is still visible.
        E150.Location = New Point(E150.Location.X - 1, E150.Location.Y - 1)
    End Sub
    Private Sub E151_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E151.MouseUp
        E151.Location = New Point(E151.Location.X - 1, E151.Location.Y - 1)
    End Sub
    Private Sub E152_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E152.MouseUp
        ' Each picture keeps its own position. A release on E152 leaves every other picture where
        ' it was, because no handler here touches more than one control.
        E152.Location = New Point(E152.Location.X - 1, E152.Location.Y - 1)
    End Sub
    Private Sub E153_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E153.MouseUp
        E153.Location = New Point(E153.Location.X - 1, E153.Location.Y - 1)
    End Sub
    Private Sub E154_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E154.MouseUp
        ' Location is relative to the parent. If the picture sits inside a panel, the one-pixel
        ' step happens within that panel, and the panel itself does not move.
        E154.Location = New Point(E154.Location.X - 1, E154.Location.Y - 1)
    End Sub
    Private Sub E155_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E155.MouseUp
        E155.Location = New Point(E155.Location.X - 1, E155.Location.Y - 1)
    End Sub
    Private Sub E156_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E156.MouseUp
        ' Windows Forms raises Click and MouseClick before MouseUp. Any handler for those events
        ' on this picture sees its position from before this shift.
        E156.Location = New Point(E156.Location.X - 1, E156.Location.Y - 1)
    End Sub
    Private Sub E157_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E157.MouseUp
        E157.Location = New Point(E157.Location.X - 1, E157.Location.Y - 1)
    End Sub
    Private Sub E158_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E158.MouseUp
        ' No state is stored between calls, and the picture's Location is the only record of
        ' earlier releases. Setting Location back to its starting value clears all the drift so
        ' far.
        E158.Location = New Point(E158.Location.X - 1, E158.Location.Y - 1)
    End Sub
    Private Sub E159_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E159.MouseUp
        E159.Location = New Point(E159.Location.X - 1, E159.Location.Y - 1)
    End Sub
    Private Sub E15A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E15A.MouseUp
        E15A.Location = New Point(E15A.Location.X - 1, E15A.Location.Y - 1)
    End Sub
    ''' <summary>
    ''' The names jump from E15A to E201. Handles clauses bind by exact field name, so the handlers
    ''' on either side of the jump work the same as the rest.
    ''' </summary>
    Private Sub E201_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E201.MouseUp
        E201.Location = New Point(E201.Location.X - 1, E201.Location.Y - 1)
    End Sub
    Private Sub E202_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E202.MouseUp
        E202.Location = New Point(E202.Location.X - 1, E202.Location.Y - 1)
    End Sub
    Private Sub E203_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E203.MouseUp
        ' Setting Location in code does not raise MouseUp, so the shift cannot trigger this
        ' handler again.
        E203.Location = New Point(E203.Location.X - 1, E203.Location.Y - 1)
    End Sub
    Private Sub E204_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E204.MouseUp
        E204.Location = New Point(E204.Location.X - 1, E204.Location.Y - 1)
    End Sub
    Private Sub E205_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E205.MouseUp
        E205.Location = New Point(E205.Location.X - 1, E205.Location.Y - 1)
    End Sub
    Private Sub E206_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E206.MouseUp
        E206.Location = New Point(E206.Location.X - 1, E206.Location.Y - 1)
    End Sub
    Private Sub E207_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E207.MouseUp
        E207.Location = New Point(E207.Location.X - 1, E207.Location.Y - 1)
    End Sub
    Private Sub E208_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E208.MouseUp
        E208.Location = New Point(E208.Location.X - 1, E208.Location.Y - 1)
    End Sub
    Private Sub E209_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E209.MouseUp
        ' The click count in e.Clicks is ignored too. The release that ends a double-click shifts
        ' the picture by the same single step as any other release.
        E209.Location = New Point(E209.Location.X - 1, E209.Location.Y - 1)
    End Sub
    Private Sub E20A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20A.MouseUp
        E20A.Location = New Point(E20A.Location.X - 1, E20A.Location.Y - 1)
    End Sub
    Private Sub E20B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20B.MouseUp
        E20B.Location = New Point(E20B.Location.X - 1, E20B.Location.Y - 1)
    End Sub
    Private Sub E20C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20C.MouseUp
        E20C.Location = New Point(E20C.Location.X - 1, E20C.Location.Y - 1)
    End Sub
    Private Sub E20D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20D.MouseUp
        E20D.Location = New Point(E20D.Location.X - 1, E20D.Location.Y - 1)
    End Sub
    Private Sub E20E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20E.MouseUp
        E20E.Location = New Point(E20E.Location.X - 1, E20E.Location.Y - 1)
    End Sub

    Private Sub E20F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E20F.MouseUp
        E20F.Location = New Point(E20F.Location.X - 1, E20F.Location.Y - 1)
    End Sub
    Private Sub E210_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E210.MouseUp
        ' The step size is a literal in each body rather than a shared value. A different step
        ' means editing the number in every method if the pictures are to keep moving alike.
        E210.Location = New Point(E210.Location.X - 1, E210.Location.Y - 1)
    End Sub
    Private Sub E211_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E211.MouseUp
        E211.Location = New Point(E211.Location.X - 1, E211.Location.Y - 1)
    End Sub
    Private Sub E212_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E212.MouseUp
        E212.Location = New Point(E212.Location.X - 1, E212.Location.Y - 1)
    End Sub
    Private Sub E213_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E213.MouseUp
        E213.Location = New Point(E213.Location.X - 1, E213.Location.Y - 1)
    End Sub
    Private Sub E214_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E214.MouseUp
        ' The move is immediate, with no animation or timer. The picture appears at its new
        ' position as soon as the window repaints.
        E214.Location = New Point(E214.Location.X - 1, E214.Location.Y - 1)
    End Sub
    Private Sub E215_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E215.MouseUp
        E215.Location = New Point(E215.Location.X - 1, E215.Location.Y - 1)
    End Sub
    Private Sub E216_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E216.MouseUp
        E216.Location = New Point(E216.Location.X - 1, E216.Location.Y - 1)
    End Sub
    Private Sub E217_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E217.MouseUp
        E217.Location = New Point(E217.Location.X - 1, E217.Location.Y - 1)
    End Sub
    Private Sub E218_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E218.MouseUp
        E218.Location = New Point(E218.Location.X - 1, E218.Location.Y - 1)
    End Sub
    Private Sub E219_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E219.MouseUp
        E219.Location = New Point(E219.Location.X - 1, E219.Location.Y - 1)
    End Sub
    Private Sub E21A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21A.MouseUp
        E21A.Location = New Point(E21A.Location.X - 1, E21A.Location.Y - 1)
    End Sub
    Private Sub E21B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21B.MouseUp
        E21B.Location = New Point(E21B.Location.X - 1, E21B.Location.Y - 1)
    End Sub
    Private Sub E21C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21C.MouseUp
        ' New Point takes X first and Y second. Both get the same minus one here, so the order
        ' matters only if the two steps are ever made different.
        E21C.Location = New Point(E21C.Location.X - 1, E21C.Location.Y - 1)
    End Sub
    Private Sub E21D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21D.MouseUp
        E21D.Location = New Point(E21D.Location.X - 1, E21D.Location.Y - 1)
    End Sub
    Private Sub E21E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21E.MouseUp
        E21E.Location = New Point(E21E.Location.X - 1, E21E.Location.Y - 1)
    End Sub
    Private Sub E21F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E21F.MouseUp
        E21F.Location = New Point(E21F.Location.X - 1, E21F.Location.Y - 1)
    End Sub
    Private Sub E220_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E220.MouseUp
        ' As with every handler above, the next release on E220 starts from the position this
        ' assignment leaves, so the drift keeps adding up for as long as the form is open.
        E220.Location = New Point(E220.Location.X - 1, E220.Location.Y - 1)
    End Sub
End Class
