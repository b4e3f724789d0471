Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each picture has its own handler, bound through its Handles clause. The control named there
    ''' must be declared WithEvents in the designer half of this partial class, so renaming or
    ''' removing a picture means changing its handler as well.
    ''' </summary>
    Private Sub E409_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E409.MouseDown
        ' Location is a Point structure, so the whole value is replaced here. Assigning to
        ' Location.X alone would only change a copy, and VB rejects that as an assignment target.
        E409.Location = New Point(E409.Location.X + 1, E409.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' This is the same one-pixel nudge as the handler above. The handlers from here down to E44B
    ''' differ only in the control they move, so any change to the pressed effect has to be repeated
    ''' in each of them.
    ''' </summary>
    Private Sub E40A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40A.MouseDown
        ' With this picture at (120, 40), a press moves it to (121, 41). A second press reads
        ' (121, 41) and gives (122, 42), so n presses add n to each coordinate.
        E40A.Location = New Point(E40A.Location.X + 1, E40A.Location.Y + 1)
    End Sub

    Private Sub E40B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40B.MouseDown
        ' The MouseEventArgs is never read, so a left, right or middle press moves the picture by
        ' the same single pixel.
        E40B.Location = New Point(E40B.Location.X + 1, E40B.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Like every handler here it is Private, so only the event binding or code inside Form1 itself
    ''' can call it.
    ''' </summary>
    Private Sub E40C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40C.MouseDown
        E40C.Location = New Point(E40C.Location.X + 1, E40C.Location.Y + 1)
    End Sub

    Private Sub E40D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40D.MouseDown
        ' Location is measured in the client coordinates of the picture's parent. The step is
        ' therefore one pixel right and one pixel down within whatever container holds the
        ' picture, not within the screen.
        E40D.Location = New Point(E40D.Location.X + 1, E40D.Location.Y + 1)
    End Sub

    Private Sub E40E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40E.MouseDown
        ' A double click raises MouseDown for each of its presses, and e.Clicks is not checked. A
        ' double click therefore moves this picture two pixels on each axis.
        E40E.Location = New Point(E40E.Location.X + 1, E40E.Location.Y + 1)
    End Sub

    Private Sub E40F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E40F.MouseDown
        E40F.Location = New Point(E40F.Location.X + 1, E40F.Location.Y + 1)
    End Sub

    Private Sub E410_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E410.MouseDown
        ' Writing Location once repositions the control in one move. Setting Left and then Top
        ' would reposition it twice and raise the move notifications twice.
        E410.Location = New Point(E410.Location.X + 1, E410.Location.Y + 1)
    End Sub

    Private Sub E411_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E411.MouseDown
        E411.Location = New Point(E411.Location.X + 1, E411.Location.Y + 1)
    End Sub

    Private Sub E412_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E412.MouseDown
        ' Setting Location raises the control's Move and LocationChanged events. Any handler
        ' attached to those runs during this assignment, before this Sub returns.
        E412.Location = New Point(E412.Location.X + 1, E412.Location.Y + 1)
    End Sub

    Private Sub E413_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E413.MouseDown
        E413.Location = New Point(E413.Location.X + 1, E413.Location.Y + 1)
    End Sub

    Private Sub E414_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E414.MouseDown
        ' Nothing caps the offset, so repeated presses keep drifting the picture toward the lower
        ' right. Enough of them can push it past its parent's edge, where it is clipped.
        E414.Location = New Point(E414.Location.X + 1, E414.Location.Y + 1)
    End Sub

    Private Sub E415_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E415.MouseDown
        E415.Location = New Point(E415.Location.X + 1, E415.Location.Y + 1)
    End Sub

    Private Sub E416_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E416.MouseDown
        ' The picture moves while the cursor stays still. A point pressed at (10, 10) in the
        ' picture's own coordinates therefore lies at (9, 9) after the nudge unless the mouse
        ' moves.
        E416.Location = New Point(E416.Location.X + 1, E416.Location.Y + 1)
    End Sub

    Private Sub E417_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E417.MouseDown
        E417.Location = New Point(E417.Location.X + 1, E417.Location.Y + 1)
    End Sub

    Private Sub E418_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E418.MouseDown
        ' MouseDown fires once per press, not repeatedly while the button is held, so holding the
        ' button down still moves the picture by only one pixel each way.
        E418.Location = New Point(E418.Location.X + 1, E418.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Both coordinates are read from the same control's current Location before the new Point is
    ''' built. Whatever offset earlier presses left is carried forward rather than reset to a stored
    ''' starting position.
    ''' </summary>
    Private Sub E419_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E419.MouseDown
        E419.Location = New Point(E419.Location.X + 1, E419.Location.Y + 1)
    End Sub

    Private Sub E41A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41A.MouseDown
        ' The handler runs on the form's UI thread during message processing. The new Location is
        ' therefore in place before the next queued mouse message for the form is handled.
        E41A.Location = New Point(E41A.Location.X + 1, E41A.Location.Y + 1)
    End Sub

    Private Sub E41B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41B.MouseDown
        E41B.Location = New Point(E41B.Location.X + 1, E41B.Location.Y + 1)
    End Sub

    Private Sub E41C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41C.MouseDown
        ' Both reads of E41C.Location return the same position, because nothing runs between them.
        ' The X and Y used therefore come from one consistent point.
        E41C.Location = New Point(E41C.Location.X + 1, E41C.Location.Y + 1)
    End Sub

    Private Sub E41D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41D.MouseDown
        E41D.Location = New Point(E41D.Location.X + 1, E41D.Location.Y + 1)
    End Sub

    Private Sub E41E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41E.MouseDown
        ' Both axes use the same step of 1, so the picture moves along a diagonal. A larger or
        ' one-sided shift means editing both additions, here and in every other handler.
        E41E.Location = New Point(E41E.Location.X + 1, E41E.Location.Y + 1)
    End Sub

    Private Sub E41F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E41F.MouseDown
        E41F.Location = New Point(E41F.Location.X + 1, E41F.Location.Y + 1)
    End Sub

    Private Sub E420_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E420.MouseDown
        ' Only this picture is moved and its neighbours keep their places. Two pictures laid edge
        ' to edge overlap by one pixel after a press, and the z-order decides which one is drawn
        ' on top.
        E420.Location = New Point(E420.Location.X + 1, E420.Location.Y + 1)
    End Sub

    Private Sub E421_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E421.MouseDown
        E421.Location = New Point(E421.Location.X + 1, E421.Location.Y + 1)
    End Sub

    Private Sub E422_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E422.MouseDown
        ' Location is the top-left corner and Size is untouched, so the far edges shift too. A 32
        ' by 32 picture at (0, 0) ends with Right and Bottom at 33 instead of 32.
        E422.Location = New Point(E422.Location.X + 1, E422.Location.Y + 1)
    End Sub

    Private Sub E423_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E423.MouseDown
        E423.Location = New Point(E423.Location.X + 1, E423.Location.Y + 1)
    End Sub

    Private Sub E424_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E424.MouseDown
        E424.Location = New Point(E424.Location.X + 1, E424.Location.Y + 1)
    End Sub

    Private Sub E425_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E425.MouseDown
        E425.Location = New Point(E425.Location.X + 1, E425.Location.Y + 1)
    End Sub

    Private Sub E426_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E426.MouseDown
        ' A disabled picture receives no mouse events, so it is not nudged while disabled and
        ' keeps whatever offset it had.
        E426.Location = New Point(E426.Location.X + 1, E426.Location.Y + 1)
    End Sub

    Private Sub E427_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E427.MouseDown
        E427.Location = New Point(E427.Location.X + 1, E427.Location.Y + 1)
    End Sub

    Private Sub E428_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E428.MouseDown
        ' No other state of the form is read or written here. The order in which pictures are
        ' pressed therefore makes no difference to where any of them ends up.
        E428.Location = New Point(E428.Location.X + 1, E428.Location.Y + 1)
    End Sub

    Private Sub E429_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E429.MouseDown
        E429.Location = New Point(E429.Location.X + 1, E429.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' The sender argument is not used. Each handler names its control directly, so moving a
    ''' handler's Handles clause to a different picture without changing the body would move the
    ''' wrong control.
    ''' </summary>
    Private Sub E42A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42A.MouseDown
        E42A.Location = New Point(E42A.Location.X + 1, E42A.Location.Y + 1)
    End Sub

    Private Sub E42B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42B.MouseDown
        ' A picture whose Visible is False gets no MouseDown, so it keeps its position until it is
        ' shown and pressed.
        E42B.Location = New Point(E42B.Location.X + 1, E42B.Location.Y + 1)
    End Sub

    Private Sub E42C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42C.MouseDown
        E42C.Location = New Point(E42C.Location.X + 1, E42C.Location.Y + 1)
    End Sub

    Private Sub E42D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42D.MouseDown
        ' The shift happens as soon as the button goes down, not on release. A press that ends in
        ' a drag elsewhere has still moved the picture.
        E42D.Location = New Point(E42D.Location.X + 1, E42D.Location.Y + 1)
    End Sub

    Private Sub E42E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42E.MouseDown
        E42E.Location = New Point(E42E.Location.X + 1, E42E.Location.Y + 1)
    End Sub

    Private Sub E42F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E42F.MouseDown
        E42F.Location = New Point(E42F.Location.X + 1, E42F.Location.Y + 1)
    End Sub

    Private Sub E430_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E430.MouseDown
        E430.Location = New Point(E430.Location.X + 1, E430.Location.Y + 1)
    End Sub

    Private Sub E431_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E431.MouseDown
        ' A press that lands on a control lying over this picture goes to that control instead.
        ' Only the uncovered part of the picture triggers the nudge.
        E431.Location = New Point(E431.Location.X + 1, E431.Location.Y + 1)
    End Sub

    Private Sub E432_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E432.MouseDown
        E432.Location = New Point(E432.Location.X + 1, E432.Location.Y + 1)
    End Sub

    Private Sub E433_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E433.MouseDown
        ' Coordinates can be negative when a picture starts partly outside its parent. A press
        ' turns (-5, -3) into (-4, -2), bringing such a picture one step back toward view.
        E433.Location = New Point(E433.Location.X + 1, E433.Location.Y + 1)
    End Sub

    Private Sub E434_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E434.MouseDown
        E434.Location = New Point(E434.Location.X + 1, E434.Location.Y + 1)
    End Sub

    Private Sub E435_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E435.MouseDown
        E435.Location = New Point(E435.Location.X + 1, E435.Location.Y + 1)
    End Sub

    Private Sub E436_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E436.MouseDown
        E436.Location = New Point(E436.Location.X + 1, E436.Location.Y + 1)
    End Sub

    Private Sub E437_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E437.MouseDown
        ' Moving the picture uncovers a one-pixel strip along its old top and left edges. The
        ' parent repaints that strip, so whatever lies behind shows through there.
        E437.Location = New Point(E437.Location.X + 1, E437.Location.Y + 1)
    End Sub

    Private Sub E438_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E438.MouseDown
        E438.Location = New Point(E438.Location.X + 1, E438.Location.Y + 1)
    End Sub

    Private Sub E439_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E439.MouseDown
        E439.Location = New Point(E439.Location.X + 1, E439.Location.Y + 1)
    End Sub

    Private Sub E43A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43A.MouseDown
        ' The step is one device pixel and is not scaled. On a display where the form's controls
        ' have been auto-scaled up, the shift looks smaller relative to the picture.
        E43A.Location = New Point(E43A.Location.X + 1, E43A.Location.Y + 1)
    End Sub

    Private Sub E43B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43B.MouseDown
        E43B.Location = New Point(E43B.Location.X + 1, E43B.Location.Y + 1)
    End Sub

    Private Sub E43C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43C.MouseDown
        E43C.Location = New Point(E43C.Location.X + 1, E43C.Location.Y + 1)
    End Sub

    Private Sub E43D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43D.MouseDown
        ' Because each handler touches only its own control, pressing E43D never moves E43C or
        ' E43E, however the pictures are arranged.
        E43D.Location = New Point(E43D.Location.X + 1, E43D.Location.Y + 1)
    End Sub

    Private Sub E43E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43E.MouseDown
        E43E.Location = New Point(E43E.Location.X + 1, E43E.Location.Y + 1)
    End Sub

    Private Sub E43F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E43F.MouseDown
        ' If this picture were docked, its parent's layout would set its bounds again on the next
        ' layout pass and the nudge would not hold.
        E43F.Location = New Point(E43F.Location.X + 1, E43F.Location.Y + 1)
    End Sub

    Private Sub E440_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E440.MouseDown
        E440.Location = New Point(E440.Location.X + 1, E440.Location.Y + 1)
    End Sub

    Private Sub E441_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E441.MouseDown
        E441.Location = New Point(E441.Location.X + 1, E441.Location.Y + 1)
    End Sub

    Private Sub E442_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E442.MouseDown
        ' Ten presses on a picture that starts at (0, 0) leave it at (10, 10). The total shift on
        ' each axis equals the number of presses this handler has seen.
        E442.Location = New Point(E442.Location.X + 1, E442.Location.Y + 1)
    End Sub

    Private Sub E443_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E443.MouseDown
        E443.Location = New Point(E443.Location.X + 1, E443.Location.Y + 1)
    End Sub

    Private Sub E444_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E444.MouseDown
        E444.Location = New Point(E444.Location.X + 1, E444.Location.Y + 1)
    End Sub

    Private Sub E445_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E445.MouseDown
        E445.Location = New Point(E445.Location.X + 1, E445.Location.Y + 1)
    End Sub

    Private Sub E446_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E446.MouseDown
        E446.Location = New Point(E446.Location.X + 1, E446.Location.Y + 1)
    End Sub

    Private Sub E447_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E447.MouseDown
        ' Each press builds a fresh Point from the current position, so an offset set elsewhere,
        ' for example by code writing Location directly, is the base for the next nudge.
        E447.Location = New Point(E447.Location.X + 1, E447.Location.Y + 1)
    End Sub

    Private Sub E448_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E448.MouseDown
        E448.Location = New Point(E448.Location.X + 1, E448.Location.Y + 1)
    End Sub

    Private Sub E449_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E449.MouseDown
        E449.Location = New Point(E449.Location.X + 1, E449.Location.Y + 1)
    End Sub

    Private Sub E44A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E44A.MouseDown
        ' The picture's contents are not redrawn differently. The pressed effect comes only from
        ' the change of position, so the image itself looks the same after a press.
        E44A.Location = New Point(E44A.Location.X + 1, E44A.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' This is the last handler in the run that starts at E409. A picture that no handler lists in
    ''' a Handles clause gets no nudge when pressed.
    ''' </summary>
    Private Sub E44B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E44B.MouseDown
        ' Like the handlers before it, this one moves the picture one pixel right and one pixel
        ' down for every press it receives.
        E44B.Location = New Point(E44B.Location.X + 1, E44B.Location.Y + 1)
    End Sub

End Class
