Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on MouseUp for this picture only. It is bound through the Handles clause, so E311 must
    ''' stay declared WithEvents, or the clause will not compile. The mouse button is not checked,
    ''' so a left, right or middle release all move the picture. Windows Forms gives the mouse
    ''' capture to the control that got the MouseDown. This means the event also fires when the
    ''' button is let go outside the picture, as long as the press started on it.
    ''' </summary>
    Private Sub E311_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E311.MouseUp
        ' Location is a property that returns a Point structure, so Visual Basic will not let you
        ' assign to Location.X alone. A whole new Point has to be built and assigned back. The
        ' step is taken from the current position, not from a stored home position. For example, a
        ' picture at (40, 60) ends at (39, 59), and a second release with nothing else in between
        ' leaves it at (38, 58). At (0, 0) it goes to (-1, -1), and the parent clips the top and
        ' left edge.
        E311.Location = New Point(E311.Location.X - 1, E311.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Each picture has its own copy of this handler. The body names its control directly and does
    ''' not use sender. When a handler is copied for a new picture, the name in the Handles clause
    ''' and both names in the body must all be changed together. Otherwise a release on one picture
    ''' moves a different one.
    ''' </summary>
    Private Sub E312_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E312.MouseUp
        ' The one-pixel step must be the same in every handler. If one picture used a different
        ' offset, the same press and release would shift it by a different amount than its
        ' neighbours, and it would end up out of line in the grid.
        E312.Location = New Point(E312.Location.X - 1, E312.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' MouseClick is raised before MouseUp too, so a MouseClick handler on E313 reads the position
    ''' from before this step.
    ''' </summary>
    Private Sub E313_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E313.MouseUp
        ' LocationChanged and Move are raised synchronously inside this assignment. Any handler
        ' attached to those events on E313 runs and sees the new Point before this line returns.
        E313.Location = New Point(E313.Location.X - 1, E313.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Keyboard activation such as Space or Enter does not raise MouseUp. Only a mouse release
    ''' shifts E314, and focus changes or key presses leave it where it is.
    ''' </summary>
    Private Sub E314_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E314.MouseUp
        ' Each release is one step, so three releases on E314 starting at (200, 150) leave it at
        ' (197, 147).
        E314.Location = New Point(E314.Location.X - 1, E314.Location.Y - 1)
    End Sub

    Private Sub E315_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E315.MouseUp
        E315.Location = New Point(E315.Location.X - 1, E315.Location.Y - 1)
    End Sub

    Private Sub E316_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E316.MouseUp
        E316.Location = New Point(E316.Location.X - 1, E316.Location.Y - 1)
    End Sub

    Private Sub E317_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E317.MouseUp
        E317.Location = New Point(E317.Location.X - 1, E317.Location.Y - 1)
    End Sub

    Private Sub E318_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E318.MouseUp
        E318.Location = New Point(E318.Location.X - 1, E318.Location.Y - 1)
    End Sub

    Private Sub E319_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E319.MouseUp
        E319.Location = New Point(E319.Location.X - 1, E319.Location.Y - 1)
    End Sub

    Private Sub E31A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31A.MouseUp
        E31A.Location = New Point(E31A.Location.X - 1, E31A.Location.Y - 1)
    End Sub

    Private Sub E31B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31B.MouseUp
        E31B.Location = New Point(E31B.Location.X - 1, E31B.Location.Y - 1)
    End Sub

    Private Sub E31C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31C.MouseUp
        E31C.Location = New Point(E31C.Location.X - 1, E31C.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' e.Location, the pointer position relative to the control, is not read. Where on E317 the
    ''' button comes up has no effect on how far it moves.
    ''' </summary>
    Private Sub E31D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31D.MouseUp
        ' The two axes change independently. E317 at (3, 0) ends at (2, -1), so only its top row
        ' passes the edge of its container while its left side stays inside.
        E31D.Location = New Point(E31D.Location.X - 1, E31D.Location.Y - 1)
    End Sub

    Private Sub E31E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31E.MouseUp
        E31E.Location = New Point(E31E.Location.X - 1, E31E.Location.Y - 1)
    End Sub

    Private Sub E31F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31F.MouseUp
        E31F.Location = New Point(E31F.Location.X - 1, E31F.Location.Y - 1)
    End Sub

    Private Sub E320_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E320.MouseUp
        E320.Location = New Point(E320.Location.X - 1, E320.Location.Y - 1)
    End Sub

    Private Sub E321_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E321.MouseUp
        E321.Location = New Point(E321.Location.X - 1, E321.Location.Y - 1)
    End Sub

    Private Sub E322_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E322.MouseUp
        E322.Location = New Point(E322.Location.X - 1, E322.Location.Y - 1)
    End Sub

    Private Sub E323_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E323.MouseUp
        E323.Location = New Point(E323.Location.X - 1, E323.Location.Y - 1)
    End Sub

    Private Sub E324_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E324.MouseUp
        E324.Location = New Point(E324.Location.X - 1, E324.Location.Y - 1)
    End Sub

    Private Sub E325_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E325.MouseUp
        E325.Location = New Point(E325.Location.X - 1, E325.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' An exception thrown from this handler is not caught here. It reaches the form's message
    ''' loop, where Windows Forms raises Application.ThreadException or shows its error dialog.
    ''' </summary>
    Private Sub E326_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E326.MouseUp
        ' Location is in pixels and the step ignores the control's size, so a large control and a
        ' small one both move by the same single pixel.
        E326.Location = New Point(E326.Location.X - 1, E326.Location.Y - 1)
    End Sub

    Private Sub E327_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E327.MouseUp
        E327.Location = New Point(E327.Location.X - 1, E327.Location.Y - 1)
    End Sub

    Private Sub E328_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E328.MouseUp
        E328.Location = New Point(E328.Location.X - 1, E328.Location.Y - 1)
    End Sub

    Private Sub E329_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E329.MouseUp
        E329.Location = New Point(E329.Location.X - 1, E329.Location.Y - 1)
    End Sub

    Private Sub E32A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32A.MouseUp
        E32A.Location = New Point(E32A.Location.X - 1, E32A.Location.Y - 1)
    End Sub

    Private Sub E32B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32B.MouseUp
        E32B.Location = New Point(E32B.Location.X - 1, E32B.Location.Y - 1)
    End Sub

    Private Sub E32C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32C.MouseUp
        E32C.Location = New Point(E32C.Location.X - 1, E32C.Location.Y - 1)
    End Sub

    Private Sub E32D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32D.MouseUp
        E32D.Location = New Point(E32D.Location.X - 1, E32D.Location.Y - 1)
    End Sub

    Private Sub E32E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32E.MouseUp
        E32E.Location = New Point(E32E.Location.X - 1, E32E.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Because the control that got MouseDown keeps the capture, releasing over E327 after pressing
    ''' on another control sends MouseUp to that other control. In that case this handler does not
    ''' run.
    ''' </summary>
    Private Sub E32F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32F.MouseUp
        ' Nothing limits X or Y. A control 24 pixels wide at X = 0 reaches X = -24 after 24 more
        ' releases. Its right edge is then at 0, none of it shows and it can no longer be pressed,
        ' so the shifting stops there.
        E32F.Location = New Point(E32F.Location.X - 1, E32F.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' The distance the pointer travelled between press and release is not measured. A release that
    ''' ends a long drag still moves E328 by exactly one pixel on each axis.
    ''' </summary>
    Private Sub E330_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E330.MouseUp
        E330.Location = New Point(E330.Location.X - 1, E330.Location.Y - 1)
    End Sub

    Private Sub E331_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E331.MouseUp
        E331.Location = New Point(E331.Location.X - 1, E331.Location.Y - 1)
    End Sub

    Private Sub E332_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E332.MouseUp
        E332.Location = New Point(E332.Location.X - 1, E332.Location.Y - 1)
    End Sub

    Private Sub E333_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E333.MouseUp
        E333.Location = New Point(E333.Location.X - 1, E333.Location.Y - 1)
    End Sub

    Private Sub E334_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E334.MouseUp
        E334.Location = New Point(E334.Location.X - 1, E334.Location.Y - 1)
    End Sub

    Private Sub E335_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E335.MouseUp
        E335.Location = New Point(E335.Location.X - 1, E335.Location.Y - 1)
    End Sub

    Private Sub E336_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E336.MouseUp
        E336.Location = New Point(E336.Location.X - 1, E336.Location.Y - 1)
    End Sub

    Private Sub E337_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E337.MouseUp
        E337.Location = New Point(E337.Location.X - 1, E337.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' When controls overlap, the press goes to the topmost one under the pointer. Only that
    ''' control gets this MouseUp and moves, and the ones beneath stay put.
    ''' </summary>
    Private Sub E338_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E338.MouseUp
        ' Point is a structure, so New Point creates no heap object and nothing needs disposing.
        E338.Location = New Point(E338.Location.X - 1, E338.Location.Y - 1)
    End Sub

    Private Sub E339_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E339.MouseUp
        E339.Location = New Point(E339.Location.X - 1, E339.Location.Y - 1)
    End Sub

    Private Sub E33A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33A.MouseUp
        E33A.Location = New Point(E33A.Location.X - 1, E33A.Location.Y - 1)
    End Sub

    Private Sub E33B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33B.MouseUp
        E33B.Location = New Point(E33B.Location.X - 1, E33B.Location.Y - 1)
    End Sub

    Private Sub E33C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33C.MouseUp
        E33C.Location = New Point(E33C.Location.X - 1, E33C.Location.Y - 1)
    End Sub

    Private Sub E33D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33D.MouseUp
        E33D.Location = New Point(E33D.Location.X - 1, E33D.Location.Y - 1)
    End Sub

    Private Sub E33E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33E.MouseUp
        E33E.Location = New Point(E33E.Location.X - 1, E33E.Location.Y - 1)
    End Sub

    Private Sub E33F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33F.MouseUp
        E33F.Location = New Point(E33F.Location.X - 1, E33F.Location.Y - 1)
    End Sub

    Private Sub E340_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E340.MouseUp
        E340.Location = New Point(E340.Location.X - 1, E340.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Form1 is Partial, so the Handles clauses here resolve against WithEvents fields declared in
    ''' any part of the class.
    ''' </summary>
    Private Sub E341_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E341.MouseUp
        E341.Location = New Point(E341.Location.X - 1, E341.Location.Y - 1)
    End Sub

    Private Sub E342_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E342.MouseUp
        E342.Location = New Point(E342.Location.X - 1, E342.Location.Y - 1)
    End Sub

    Private Sub E343_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E343.MouseUp
        E343.Location = New Point(E343.Location.X - 1, E343.Location.Y - 1)
    End Sub

    Private Sub E344_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E344.MouseUp
        E344.Location = New Point(E344.Location.X - 1, E344.Location.Y - 1)
    End Sub

    Private Sub E345_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E345.MouseUp
        E345.Location = New Point(E345.Location.X - 1, E345.Location.Y - 1)
    End Sub

    Private Sub E346_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E346.MouseUp
        E346.Location = New Point(E346.Location.X - 1, E346.Location.Y - 1)
    End Sub

    Private Sub E347_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E347.MouseUp
        E347.Location = New Point(E347.Location.X - 1, E347.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' The handlers share no fields. Releases on E347 and E348 move each control on its own, and
    ''' moving one never changes the other's Location.
    ''' </summary>
    Private Sub E348_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E348.MouseUp
        E348.Location = New Point(E348.Location.X - 1, E348.Location.Y - 1)
    End Sub

    Private Sub E349_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E349.MouseUp
        E349.Location = New Point(E349.Location.X - 1, E349.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Holding the button down does not move the control, because only the release does. A long
    ''' press and a quick tap give the same one-pixel step.
    ''' </summary>
    Private Sub E34A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E34A.MouseUp
        E34A.Location = New Point(E34A.Location.X - 1, E34A.Location.Y - 1)
    End Sub

    Private Sub E34B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E34B.MouseUp
        E34B.Location = New Point(E34B.Location.X - 1, E34B.Location.Y - 1)
    End Sub

    Private Sub E34C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E34C.MouseUp
        E34C.Location = New Point(E34C.Location.X - 1, E34C.Location.Y - 1)
    End Sub

    Private Sub E34D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E34D.MouseUp
        E34D.Location = New Point(E34D.Location.X - 1, E34D.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' This group follows the same rule as the handlers above: one pixel up and one pixel left from
    ''' wherever the picture is when the button comes up.
    ''' </summary>
    Private Sub E401_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E401.MouseUp
        ' The step is the same as in the handlers above: E401 at (12, 300) ends at (11, 299).
        E401.Location = New Point(E401.Location.X - 1, E401.Location.Y - 1)
    End Sub

    Private Sub E402_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E402.MouseUp
        E402.Location = New Point(E402.Location.X - 1, E402.Location.Y - 1)
    End Sub

    Private Sub E403_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E403.MouseUp
        E403.Location = New Point(E403.Location.X - 1, E403.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Both axes drop by one at once, so the movement is diagonal. After k releases the control
    ''' sits k pixels up and k pixels left, about 1.414 times k pixels from where it began.
    ''' </summary>
    Private Sub E404_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E404.MouseUp
        E404.Location = New Point(E404.Location.X - 1, E404.Location.Y - 1)
    End Sub

    Private Sub E405_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E405.MouseUp
        E405.Location = New Point(E405.Location.X - 1, E405.Location.Y - 1)
    End Sub

    Private Sub E406_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E406.MouseUp
        ' The handler keeps no record of the previous Location, so it cannot reverse the step.
        ' Putting E406 back needs a position saved before the release.
        E406.Location = New Point(E406.Location.X - 1, E406.Location.Y - 1)
    End Sub


End Class
