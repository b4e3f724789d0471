' Moves each of the controls E407 through E449 one pixel up and one pixel left whenever a mouse
' button is released over it, using one MouseUp handler per control. The handlers share no state
' and never call one another. Each reads and writes only its own control's Location, so they can
' run in any order. The offset is applied on every release and never undone here, so the moves add
' up: five releases on one control leave it five pixels up and five pixels left of where it
' started.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause wires this method to the event, so E407 must be declared WithEvents in
    ''' Form1. Neither sender nor e is read, so a left, right or middle button release moves the
    ''' control the same way.
    ''' </summary>
    Private Sub E407_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E407.MouseUp
        ' Location returns a copy of the Point structure, so assigning to Location.X alone would
        ' not move the control. A new Point is built and assigned whole instead. For example,
        ' (120, 40) becomes (119, 39), moving the top-left corner diagonally toward the parent's
        ' origin.
        E407.Location = New Point(E407.Location.X - 1, E407.Location.Y - 1)
    End Sub

    Private Sub E408_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E408.MouseUp
        ' Coordinates are relative to the parent's client area and are not clamped. A control at
        ' (0, 0) moves to (-1, -1), and the parent then clips a one-pixel strip from its top and
        ' left edges.
        E408.Location = New Point(E408.Location.X - 1, E408.Location.Y - 1)
    End Sub

    Private Sub E409_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E409.MouseUp
        ' Both reads of E409.Location happen before the assignment, so X and Y come from the same
        ' position. The single assignment moves the control in one step rather than through
        ' separate Left and Top changes.
        E409.Location = New Point(E409.Location.X - 1, E409.Location.Y - 1)
    End Sub

    Private Sub E40A_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40A.MouseUp
        E40A.Location = New Point(E40A.Location.X - 1, E40A.Location.Y - 1)
    End Sub

    Private Sub E40B_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40B.MouseUp
        E40B.Location = New Point(E40B.Location.X - 1, E40B.Location.Y - 1)
    End Sub

    Private Sub E40C_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40C.MouseUp
        ' Nothing records the starting position, so after several releases the original location
        ' of E40C can only be recovered by counting releases. Three releases from (30, 30) give
        ' (27, 27).
        E40C.Location = New Point(E40C.Location.X - 1, E40C.Location.Y - 1)
    End Sub

    Private Sub E40D_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40D.MouseUp
        ' A double-click produces two releases and therefore two MouseUp events. E40D moves two
        ' pixels each way, for example from (60, 60) to (58, 58).
        E40D.Location = New Point(E40D.Location.X - 1, E40D.Location.Y - 1)
    End Sub

    Private Sub E40E_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40E.MouseUp
        E40E.Location = New Point(E40E.Location.X - 1, E40E.Location.Y - 1)
    End Sub

    Private Sub E40F_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40F.MouseUp
        E40F.Location = New Point(E40F.Location.X - 1, E40F.Location.Y - 1)
    End Sub

    Private Sub E410_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E410.MouseUp
        ' Assigning Location raises the control's Move and LocationChanged events. Any handler
        ' attached to those events for E410 therefore runs once per release.
        E410.Location = New Point(E410.Location.X - 1, E410.Location.Y - 1)
    End Sub

    Private Sub E411_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E411.MouseUp
        E411.Location = New Point(E411.Location.X - 1, E411.Location.Y - 1)
    End Sub

    Private Sub E412_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E412.MouseUp
        E412.Location = New Point(E412.Location.X - 1, E412.Location.Y - 1)
    End Sub

    Private Sub E413_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E413.MouseUp
        E413.Location = New Point(E413.Location.X - 1, E413.Location.Y - 1)
    End Sub

    Private Sub E414_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E414.MouseUp
        E414.Location = New Point(E414.Location.X - 1, E414.Location.Y - 1)
    End Sub

    Private Sub E415_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E415.MouseUp
        ' Pressing and holding does nothing here, because the move waits for the release. Each
        ' press has one release, so the step is one pixel per click however long the button is
        ' held.
        E415.Location = New Point(E415.Location.X - 1, E415.Location.Y - 1)
    End Sub

    Private Sub E416_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E416.MouseUp
        E416.Location = New Point(E416.Location.X - 1, E416.Location.Y - 1)
    End Sub

    Private Sub E417_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E417.MouseUp
        E417.Location = New Point(E417.Location.X - 1, E417.Location.Y - 1)
    End Sub

    Private Sub E418_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E418.MouseUp
        E418.Location = New Point(E418.Location.X - 1, E418.Location.Y - 1)
    End Sub

    Private Sub E419_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E419.MouseUp
        E419.Location = New Point(E419.Location.X - 1, E419.Location.Y - 1)
    End Sub

    Private Sub E41A_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41A.MouseUp
        E41A.Location = New Point(E41A.Location.X - 1, E41A.Location.Y - 1)
    End Sub

    Private Sub E41B_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41B.MouseUp
        ' When E41B raises the event, sender is E41B itself, but the body names the control
        ' directly. Renaming the control means updating the Handles clause, the method body and
        ' the method name.
        E41B.Location = New Point(E41B.Location.X - 1, E41B.Location.Y - 1)
    End Sub

    Private Sub E41C_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41C.MouseUp
        E41C.Location = New Point(E41C.Location.X - 1, E41C.Location.Y - 1)
    End Sub

    Private Sub E41D_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41D.MouseUp
        E41D.Location = New Point(E41D.Location.X - 1, E41D.Location.Y - 1)
    End Sub

    Private Sub E41E_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41E.MouseUp
        E41E.Location = New Point(E41E.Location.X - 1, E41E.Location.Y - 1)
    End Sub

    Private Sub E41F_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41F.MouseUp
        E41F.Location = New Point(E41F.Location.X - 1, E41F.Location.Y - 1)
    End Sub

    Private Sub E420_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E420.MouseUp
        E420.Location = New Point(E420.Location.X - 1, E420.Location.Y - 1)
    End Sub

    Private Sub E421_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E421.MouseUp
        ' Ten releases on E421 starting at (200, 100) leave it at (190, 90). None of these
        ' handlers resets the position.
        E421.Location = New Point(E421.Location.X - 1, E421.Location.Y - 1)
    End Sub

    Private Sub E422_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E422.MouseUp
        E422.Location = New Point(E422.Location.X - 1, E422.Location.Y - 1)
    End Sub

    Private Sub E423_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E423.MouseUp
        E423.Location = New Point(E423.Location.X - 1, E423.Location.Y - 1)
    End Sub

    Private Sub E424_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E424.MouseUp
        E424.Location = New Point(E424.Location.X - 1, E424.Location.Y - 1)
    End Sub

    Private Sub E425_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E425.MouseUp
        E425.Location = New Point(E425.Location.X - 1, E425.Location.Y - 1)
    End Sub

    Private Sub E426_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E426.MouseUp
        E426.Location = New Point(E426.Location.X - 1, E426.Location.Y - 1)
    End Sub

    Private Sub E427_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E427.MouseUp
        E427.Location = New Point(E427.Location.X - 1, E427.Location.Y - 1)
    End Sub

    Private Sub E428_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E428.MouseUp
        E428.Location = New Point(E428.Location.X - 1, E428.Location.Y - 1)
    End Sub

    Private Sub E429_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E429.MouseUp
        E429.Location = New Point(E429.Location.X - 1, E429.Location.Y - 1)
    End Sub

    Private Sub E42A_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42A.MouseUp
        E42A.Location = New Point(E42A.Location.X - 1, E42A.Location.Y - 1)
    End Sub

    Private Sub E42B_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42B.MouseUp
        ' The control that received MouseDown captures the mouse. Releasing the button after
        ' dragging off E42B therefore still raises this event, and the one-pixel step applies then
        ' too.
        E42B.Location = New Point(E42B.Location.X - 1, E42B.Location.Y - 1)
    End Sub

    Private Sub E42C_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42C.MouseUp
        E42C.Location = New Point(E42C.Location.X - 1, E42C.Location.Y - 1)
    End Sub

    Private Sub E42D_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42D.MouseUp
        E42D.Location = New Point(E42D.Location.X - 1, E42D.Location.Y - 1)
    End Sub

    Private Sub E42E_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42E.MouseUp
        E42E.Location = New Point(E42E.Location.X - 1, E42E.Location.Y - 1)
    End Sub

    Private Sub E42F_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42F.MouseUp
        E42F.Location = New Point(E42F.Location.X - 1, E42F.Location.Y - 1)
    End Sub

    Private Sub E430_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E430.MouseUp
        E430.Location = New Point(E430.Location.X - 1, E430.Location.Y - 1)
    End Sub

    Private Sub E431_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E431.MouseUp
        E431.Location = New Point(E431.Location.X - 1, E431.Location.Y - 1)
    End Sub

    Private Sub E432_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E432.MouseUp
        E432.Location = New Point(E432.Location.X - 1, E432.Location.Y - 1)
    End Sub

    Private Sub E433_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E433.MouseUp
        E433.Location = New Point(E433.Location.X - 1, E433.Location.Y - 1)
    End Sub

    Private Sub E434_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E434.MouseUp
        ' If E434 is docked, the parent's layout decides its position, so the shift may not
        ' persist. It holds for controls placed at an absolute position.
        E434.Location = New Point(E434.Location.X - 1, E434.Location.Y - 1)
    End Sub

    Private Sub E435_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E435.MouseUp
        E435.Location = New Point(E435.Location.X - 1, E435.Location.Y - 1)
    End Sub

    Private Sub E436_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E436.MouseUp
        E436.Location = New Point(E436.Location.X - 1, E436.Location.Y - 1)
    End Sub

    Private Sub E437_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E437.MouseUp
        E437.Location = New Point(E437.Location.X - 1, E437.Location.Y - 1)
    End Sub

    Private Sub E438_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E438.MouseUp
        E438.Location = New Point(E438.Location.X - 1, E438.Location.Y - 1)
    End Sub

    Private Sub E439_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E439.MouseUp
        ' The two axes change independently by the same amount. A control at (0, 5) goes to (-1,
        ' 4), so X can turn negative while Y is still positive.
        E439.Location = New Point(E439.Location.X - 1, E439.Location.Y - 1)
    End Sub

    Private Sub E43A_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43A.MouseUp
        E43A.Location = New Point(E43A.Location.X - 1, E43A.Location.Y - 1)
    End Sub

    Private Sub E43B_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43B.MouseUp
        E43B.Location = New Point(E43B.Location.X - 1, E43B.Location.Y - 1)
    End Sub

    Private Sub E43C_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43C.MouseUp
        E43C.Location = New Point(E43C.Location.X - 1, E43C.Location.Y - 1)
    End Sub

    Private Sub E43D_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43D.MouseUp
        E43D.Location = New Point(E43D.Location.X - 1, E43D.Location.Y - 1)
    End Sub

    Private Sub E43E_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43E.MouseUp
        E43E.Location = New Point(E43E.Location.X - 1, E43E.Location.Y - 1)
    End Sub

    Private Sub E43F_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43F.MouseUp
        ' The step size is the literal 1 on each axis, written separately in every handler. A
        ' different offset for all controls has to be changed in each of these sixty-seven
        ' methods.
        E43F.Location = New Point(E43F.Location.X - 1, E43F.Location.Y - 1)
    End Sub

    Private Sub E440_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E440.MouseUp
        E440.Location = New Point(E440.Location.X - 1, E440.Location.Y - 1)
    End Sub

    Private Sub E441_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E441.MouseUp
        E441.Location = New Point(E441.Location.X - 1, E441.Location.Y - 1)
    End Sub

    Private Sub E442_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E442.MouseUp
        E442.Location = New Point(E442.Location.X - 1, E442.Location.Y - 1)
    End Sub

    Private Sub E443_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E443.MouseUp
        E443.Location = New Point(E443.Location.X - 1, E443.Location.Y - 1)
    End Sub

    Private Sub E444_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E444.MouseUp
        ' The new position depends only on the current Location, not on where in the control the
        ' pointer was released. Releasing near any corner of E444 gives the same one-pixel move.
        E444.Location = New Point(E444.Location.X - 1, E444.Location.Y - 1)
    End Sub

    Private Sub E445_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E445.MouseUp
        E445.Location = New Point(E445.Location.X - 1, E445.Location.Y - 1)
    End Sub

    Private Sub E446_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E446.MouseUp
        E446.Location = New Point(E446.Location.X - 1, E446.Location.Y - 1)
    End Sub

    Private Sub E447_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E447.MouseUp
        E447.Location = New Point(E447.Location.X - 1, E447.Location.Y - 1)
    End Sub

    Private Sub E448_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E448.MouseUp
        E448.Location = New Point(E448.Location.X - 1, E448.Location.Y - 1)
    End Sub

    Private Sub E449_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E449.MouseUp
        ' E449 closes the run of handlers and behaves like the rest: a control at (15, 15) ends at
        ' (14, 14) after one release. Its neighbours are unaffected.
        E449.Location = New Point(E449.Location.X - 1, E449.Location.Y - 1)
    End Sub

End Class
