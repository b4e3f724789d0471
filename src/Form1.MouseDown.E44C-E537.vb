Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Press handler for E44C. Neither sender nor e is read, so the left, right and middle buttons
    ''' all shift the control, and so does each press of a double-click. Assigning Location raises
    ''' the control's move events and redraws it at the new spot every time.
    ''' </summary>
    Private Sub E44C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E44C.MouseDown
        ' Point is a structure and Location hands back a copy, so X and Y cannot be changed in
        ' place. A whole new Point is built and assigned instead. The step is added to the current
        ' position rather than to a saved origin, so presses add up: from (10, 20), three presses
        ' with no release in between give (13, 23).
        E44C.Location = New Point(E44C.Location.X + 1, E44C.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Every press handler from here through E537 follows the same pattern, one control per
    ''' handler. Each is bound only by its own Handles clause, so a control added to the form has no
    ''' press effect until a handler names it. A handler that names a control must keep the same
    ''' one-pixel step, or the look of a push changes for that picture alone.
    ''' </summary>
    Private Sub E501_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E501.MouseDown
        ' Both reads of Location happen before the assignment, so they see the same starting
        ' point. With E501 at (40, 8), X becomes 41 and Y becomes 9, and Point(41, 9) is written
        ' back in one step.
        E501.Location = New Point(E501.Location.X + 1, E501.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' The Handles clause binds this handler to E502's event; the method name plays no part.
    ''' Renaming the method keeps the press effect working, but deleting the Handles clause stops
    ''' E502 from moving without any compile error.
    ''' </summary>
    Private Sub E502_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E502.MouseDown
        E502.Location = New Point(E502.Location.X + 1, E502.Location.Y + 1)
    End Sub

    Private Sub E503_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E503.MouseDown
        ' The step is positive on both axes, so a control that starts partly above or left of its
        ' container's corner comes back into view as it is pressed: from (-5, -3), one press gives
        ' (-4, -2).
        E503.Location = New Point(E503.Location.X + 1, E503.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Only mouse presses reach this handler. Activating E504 from the keyboard while it has focus
    ''' does not raise MouseDown, so its position does not change.
    ''' </summary>
    Private Sub E504_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E504.MouseDown
        E504.Location = New Point(E504.Location.X + 1, E504.Location.Y + 1)
    End Sub

    Private Sub E505_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E505.MouseDown
        ' Nothing limits the new position. Repeated presses keep moving E505 down and to the
        ' right, and after enough of them it passes the right or bottom edge of its container and
        ' is clipped out of view.
        E505.Location = New Point(E505.Location.X + 1, E505.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' A control whose Enabled property is False, or that is not visible, gets no mouse input. This
    ''' handler then does not run, and the control stays where it is.
    ''' </summary>
    Private Sub E506_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E506.MouseDown
        E506.Location = New Point(E506.Location.X + 1, E506.Location.Y + 1)
    End Sub

    Private Sub E507_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E507.MouseDown
        ' The pointer does not move with the control. A press on E507's top row or left column
        ' leaves the pointer just outside it afterward: a press at (0, 12) in E507's coordinates
        ' is at (-1, 11) once the control has shifted.
        E507.Location = New Point(E507.Location.X + 1, E507.Location.Y + 1)
    End Sub

    Private Sub E508_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E508.MouseDown
        E508.Location = New Point(E508.Location.X + 1, E508.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Because neither parameter is read, code in Form1 can call this method directly with Nothing
    ''' for both arguments, and E509 still shifts by one pixel.
    ''' </summary>
    Private Sub E509_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E509.MouseDown
        E509.Location = New Point(E509.Location.X + 1, E509.Location.Y + 1)
    End Sub

    Private Sub E50A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50A.MouseDown
        ' The coordinates in e are relative to the control. After one shift, a second press at the
        ' same screen spot reports X and Y one smaller than the first, for example (20, 15) and
        ' then (19, 14).
        E50A.Location = New Point(E50A.Location.X + 1, E50A.Location.Y + 1)
    End Sub

    Private Sub E50B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50B.MouseDown
        ' With the default setting that checks integer arithmetic, X or Y at Integer.MaxValue
        ' makes the addition throw OverflowException rather than wrap.
        E50B.Location = New Point(E50B.Location.X + 1, E50B.Location.Y + 1)
    End Sub

    Private Sub E50C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50C.MouseDown
        E50C.Location = New Point(E50C.Location.X + 1, E50C.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' A WithEvents field moves its handlers when it is reassigned. If E50D is set to a different
    ''' control at run time, this handler follows that control's MouseDown, and the body moves
    ''' whichever control E50D now holds.
    ''' </summary>
    Private Sub E50D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50D.MouseDown
        E50D.Location = New Point(E50D.Location.X + 1, E50D.Location.Y + 1)
    End Sub

    Private Sub E50E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50E.MouseDown
        ' When the container has AutoScroll turned on, a control pushed past its edge by repeated
        ' presses makes scroll bars appear instead of being cut off.
        E50E.Location = New Point(E50E.Location.X + 1, E50E.Location.Y + 1)
    End Sub

    Private Sub E50F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50F.MouseDown
        E50F.Location = New Point(E50F.Location.X + 1, E50F.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' The parent repaints the one-pixel strip left uncovered along E510's top and left edges.
    ''' After each press, the container's background or any control behind it shows there.
    ''' </summary>
    Private Sub E510_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E510.MouseDown
        E510.Location = New Point(E510.Location.X + 1, E510.Location.Y + 1)
    End Sub

    Private Sub E511_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E511.MouseDown
        E511.Location = New Point(E511.Location.X + 1, E511.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Docked controls, and controls inside a FlowLayoutPanel or TableLayoutPanel, get their
    ''' position from the container's layout. For them the shift can be undone at the next layout
    ''' pass.
    ''' </summary>
    Private Sub E512_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E512.MouseDown
        E512.Location = New Point(E512.Location.X + 1, E512.Location.Y + 1)
    End Sub

    Private Sub E513_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E513.MouseDown
        E513.Location = New Point(E513.Location.X + 1, E513.Location.Y + 1)
    End Sub

    Private Sub E514_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E514.MouseDown
        E514.Location = New Point(E514.Location.X + 1, E514.Location.Y + 1)
    End Sub

    Private Sub E515_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E515.MouseDown
        E515.Location = New Point(E515.Location.X + 1, E515.Location.Y + 1)
    End Sub

    Private Sub E516_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E516.MouseDown
        ' Location is in pixels and is not scaled here, so the step is one device pixel at every
        ' display scale. It therefore looks smaller on a high-DPI screen.
        E516.Location = New Point(E516.Location.X + 1, E516.Location.Y + 1)
    End Sub

    Private Sub E517_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E517.MouseDown
        E517.Location = New Point(E517.Location.X + 1, E517.Location.Y + 1)
    End Sub

    Private Sub E518_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E518.MouseDown
        E518.Location = New Point(E518.Location.X + 1, E518.Location.Y + 1)
    End Sub

    Private Sub E519_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E519.MouseDown
        E519.Location = New Point(E519.Location.X + 1, E519.Location.Y + 1)
    End Sub

    Private Sub E51A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51A.MouseDown
        E51A.Location = New Point(E51A.Location.X + 1, E51A.Location.Y + 1)
    End Sub

    Private Sub E51B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51B.MouseDown
        E51B.Location = New Point(E51B.Location.X + 1, E51B.Location.Y + 1)
    End Sub

    Private Sub E51C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51C.MouseDown
        ' Each handler moves only its own control. Pressing E51C moves no neighbouring picture, so
        ' pictures lined up with it end up one pixel out of line after a press.
        E51C.Location = New Point(E51C.Location.X + 1, E51C.Location.Y + 1)
    End Sub

    Private Sub E51D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51D.MouseDown
        E51D.Location = New Point(E51D.Location.X + 1, E51D.Location.Y + 1)
    End Sub

    Private Sub E51E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51E.MouseDown
        E51E.Location = New Point(E51E.Location.X + 1, E51E.Location.Y + 1)
    End Sub

    Private Sub E51F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51F.MouseDown
        E51F.Location = New Point(E51F.Location.X + 1, E51F.Location.Y + 1)
    End Sub

    Private Sub E520_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E520.MouseDown
        E520.Location = New Point(E520.Location.X + 1, E520.Location.Y + 1)
    End Sub

    Private Sub E521_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E521.MouseDown
        E521.Location = New Point(E521.Location.X + 1, E521.Location.Y + 1)
    End Sub

    Private Sub E522_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E522.MouseDown
        ' The handler runs on the UI thread while the press message is processed. The new Location
        ' is set before the release is handled, and the repaint it requests is drawn when the form
        ' next paints.
        E522.Location = New Point(E522.Location.X + 1, E522.Location.Y + 1)
    End Sub

    Private Sub E523_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E523.MouseDown
        E523.Location = New Point(E523.Location.X + 1, E523.Location.Y + 1)
    End Sub

    Private Sub E524_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E524.MouseDown
        E524.Location = New Point(E524.Location.X + 1, E524.Location.Y + 1)
    End Sub

    Private Sub E525_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E525.MouseDown
        E525.Location = New Point(E525.Location.X + 1, E525.Location.Y + 1)
    End Sub

    Private Sub E526_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E526.MouseDown
        E526.Location = New Point(E526.Location.X + 1, E526.Location.Y + 1)
    End Sub

    Private Sub E527_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E527.MouseDown
        E527.Location = New Point(E527.Location.X + 1, E527.Location.Y + 1)
    End Sub

    Private Sub E528_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E528.MouseDown
        ' The handler keeps no state of its own, so the control's Location is the only record of
        ' its presses. If nothing else moves it, a picture placed at (100, 50) and now at (104,
        ' 54) has been pressed four times.
        E528.Location = New Point(E528.Location.X + 1, E528.Location.Y + 1)
    End Sub

    Private Sub E529_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E529.MouseDown
        E529.Location = New Point(E529.Location.X + 1, E529.Location.Y + 1)
    End Sub

    Private Sub E52A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52A.MouseDown
        E52A.Location = New Point(E52A.Location.X + 1, E52A.Location.Y + 1)
    End Sub

    Private Sub E52B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52B.MouseDown
        E52B.Location = New Point(E52B.Location.X + 1, E52B.Location.Y + 1)
    End Sub

    Private Sub E52C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52C.MouseDown
        E52C.Location = New Point(E52C.Location.X + 1, E52C.Location.Y + 1)
    End Sub

    Private Sub E52D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52D.MouseDown
        E52D.Location = New Point(E52D.Location.X + 1, E52D.Location.Y + 1)
    End Sub

    Private Sub E52E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52E.MouseDown
        E52E.Location = New Point(E52E.Location.X + 1, E52E.Location.Y + 1)
    End Sub

    Private Sub E52F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52F.MouseDown
        E52F.Location = New Point(E52F.Location.X + 1, E52F.Location.Y + 1)
    End Sub

    Private Sub E530_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E530.MouseDown
        ' The signature matches MouseEventHandler, which is what lets Handles attach it. Because e
        ' is unused, VB's relaxed delegate conversion would also accept this handler with no
        ' parameters.
        E530.Location = New Point(E530.Location.X + 1, E530.Location.Y + 1)
    End Sub

    Private Sub E531_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E531.MouseDown
        E531.Location = New Point(E531.Location.X + 1, E531.Location.Y + 1)
    End Sub

    Private Sub E532_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E532.MouseDown
        E532.Location = New Point(E532.Location.X + 1, E532.Location.Y + 1)
    End Sub

    Private Sub E533_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E533.MouseDown
        E533.Location = New Point(E533.Location.X + 1, E533.Location.Y + 1)
    End Sub

    Private Sub E534_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E534.MouseDown
        E534.Location = New Point(E534.Location.X + 1, E534.Location.Y + 1)
    End Sub

    Private Sub E535_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E535.MouseDown
        E535.Location = New Point(E535.Location.X + 1, E535.Location.Y + 1)
    End Sub

    Private Sub E536_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E536.MouseDown
        ' MouseDown is raised before Click, so a Click handler on E536 runs after this one and
        ' sees the already shifted Location.
        E536.Location = New Point(E536.Location.X + 1, E536.Location.Y + 1)
    End Sub

    Private Sub E537_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E537.MouseDown
        ' Setting Location sets Left and Top in one call. The control is never shown at an
        ' in-between position where only X has changed.
        E537.Location = New Point(E537.Location.X + 1, E537.Location.Y + 1)
    End Sub
End Class
