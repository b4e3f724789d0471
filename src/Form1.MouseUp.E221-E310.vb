Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each handler in this form undoes a one-pixel press offset, so the image returns to its
    ''' resting spot only if something else moved it right and down by exactly one pixel first. If a
    ''' release arrives without that earlier shift, the image drifts up and left by one pixel each
    ''' time.
    ''' </summary>
    Private Sub E221_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E221.MouseUp
        ' Location is a Point structure, so its X and Y cannot be assigned one at a time. The
        ' whole Point is rebuilt and assigned back. For example, (40, 12) becomes (39, 11).
        E221.Location = New Point(E221.Location.X - 1, E221.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' The argument e is never read, so its Button, Clicks, X and Y have no effect on the result. A
    ''' call such as E222_MouseUp(Nothing, Nothing) from elsewhere in Form1 would move E222 exactly
    ''' as a real release does.
    ''' </summary>
    Private Sub E222_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E222.MouseUp
        ' Location is measured in the client coordinates of E222's parent. The step is therefore
        ' one pixel up and left inside whatever container holds the control, which is not the form
        ' itself when the control sits in a panel.
        E222.Location = New Point(E222.Location.X - 1, E222.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Windows Forms raises Click before MouseUp, so any Click handler on E223 still sees the
    ''' position from before this one-pixel step.
    ''' </summary>
    Private Sub E223_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E223.MouseUp
        ' Both coordinates change in a single Location assignment, so the control is repositioned
        ' once per release. Setting Left and then Top instead would move it twice, raise
        ' LocationChanged twice and pass through an in-between position.
        E223.Location = New Point(E223.Location.X - 1, E223.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' A double-click produces two MouseUp events, one for each release. Double-clicking E224
    ''' therefore moves it two pixels on each axis, for example from (70, 30) to (68, 28).
    ''' </summary>
    Private Sub E224_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E224.MouseUp
        ' Visual Basic checks Integer subtraction for overflow unless the project turns the checks
        ' off. A coordinate at Integer.MinValue would make this line throw OverflowException
        ' rather than wrap, but layout positions sit far from that bound.
        E224.Location = New Point(E224.Location.X - 1, E224.Location.Y - 1)
    End Sub

    Private Sub E225_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E225.MouseUp
        E225.Location = New Point(E225.Location.X - 1, E225.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Each mouse button raises its own MouseUp. Pressing left and right together on E226 and then
    ''' releasing both runs this handler twice, moving the control two pixels on each axis.
    ''' </summary>
    Private Sub E226_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E226.MouseUp
        ' The Location getter is read twice. Both reads return the same Point because nothing else
        ' runs on the UI thread between them, so X and Y come from one consistent position.
        E226.Location = New Point(E226.Location.X - 1, E226.Location.Y - 1)
    End Sub

    Private Sub E227_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E227.MouseUp
        E227.Location = New Point(E227.Location.X - 1, E227.Location.Y - 1)
    End Sub

    Private Sub E228_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E228.MouseUp
        E228.Location = New Point(E228.Location.X - 1, E228.Location.Y - 1)
    End Sub

    Private Sub E229_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E229.MouseUp
        E229.Location = New Point(E229.Location.X - 1, E229.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Windows Forms delivers mouse events on the thread that owns the form, so this handler can
    ''' assign Location directly without Invoke.
    ''' </summary>
    Private Sub E22A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22A.MouseUp
        ' The step is relative, so repeated releases add up. Five releases with nothing else in
        ' between take E22A from (100, 50) to (95, 45).
        E22A.Location = New Point(E22A.Location.X - 1, E22A.Location.Y - 1)
    End Sub

    Private Sub E22B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22B.MouseUp
        E22B.Location = New Point(E22B.Location.X - 1, E22B.Location.Y - 1)
    End Sub

    Private Sub E22C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22C.MouseUp
        E22C.Location = New Point(E22C.Location.X - 1, E22C.Location.Y - 1)
    End Sub

    Private Sub E22D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22D.MouseUp
        E22D.Location = New Point(E22D.Location.X - 1, E22D.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' From here on, the Handles clause binds each handler to its control when the form is built.
    ''' Each control is wired once, so one release applies the one-pixel shift once. Adding an
    ''' AddHandler for the same control as well would run the handler twice and move the image two
    ''' pixels.
    ''' </summary>
    Private Sub E22E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22E.MouseUp
        ' The handler names its own control rather than casting sender. Attaching it to a second
        ' control would still move only E22E, so any shared handler has to work from sender
        ' instead.
        E22E.Location = New Point(E22E.Location.X - 1, E22E.Location.Y - 1)
    End Sub

    Private Sub E22F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22F.MouseUp
        E22F.Location = New Point(E22F.Location.X - 1, E22F.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Changing Location does not change the z-order. If E230 overlaps a neighbour that is in front
    ''' of it, the shifted edge can end up under that neighbour.
    ''' </summary>
    Private Sub E230_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E230.MouseUp
        ' If E230 were docked, the parent's layout would place it again and this one-pixel shift
        ' would not last.
        E230.Location = New Point(E230.Location.X - 1, E230.Location.Y - 1)
    End Sub

    Private Sub E231_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E231.MouseUp
        E231.Location = New Point(E231.Location.X - 1, E231.Location.Y - 1)
    End Sub

    Private Sub E232_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E232.MouseUp
        E232.Location = New Point(E232.Location.X - 1, E232.Location.Y - 1)
    End Sub

    Private Sub E233_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E233.MouseUp
        E233.Location = New Point(E233.Location.X - 1, E233.Location.Y - 1)
    End Sub

    Private Sub E234_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E234.MouseUp
        E234.Location = New Point(E234.Location.X - 1, E234.Location.Y - 1)
    End Sub

    Private Sub E235_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E235.MouseUp
        E235.Location = New Point(E235.Location.X - 1, E235.Location.Y - 1)
    End Sub

    Private Sub E236_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E236.MouseUp
        E236.Location = New Point(E236.Location.X - 1, E236.Location.Y - 1)
    End Sub

    Private Sub E237_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E237.MouseUp
        E237.Location = New Point(E237.Location.X - 1, E237.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Every handler uses the same one-pixel step, so two controls released the same number of
    ''' times keep their spacing. For example, E238 at (10, 10) and E239 at (50, 10), each released
    ''' once, end at (9, 9) and (49, 9), still 40 pixels apart.
    ''' </summary>
    Private Sub E238_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E238.MouseUp
        ' X minus one never equals X, so the new Point always differs from the current one. The
        ' setter therefore always moves the control and raises Move and LocationChanged each time
        ' this line runs.
        E238.Location = New Point(E238.Location.X - 1, E238.Location.Y - 1)
    End Sub

    Private Sub E239_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E239.MouseUp
        E239.Location = New Point(E239.Location.X - 1, E239.Location.Y - 1)
    End Sub

    Private Sub E23A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23A.MouseUp
        E23A.Location = New Point(E23A.Location.X - 1, E23A.Location.Y - 1)
    End Sub

    Private Sub E23B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23B.MouseUp
        E23B.Location = New Point(E23B.Location.X - 1, E23B.Location.Y - 1)
    End Sub

    Private Sub E23C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23C.MouseUp
        E23C.Location = New Point(E23C.Location.X - 1, E23C.Location.Y - 1)
    End Sub

    Private Sub E23D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23D.MouseUp
        E23D.Location = New Point(E23D.Location.X - 1, E23D.Location.Y - 1)
    End Sub

    Private Sub E23E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23E.MouseUp
        E23E.Location = New Point(E23E.Location.X - 1, E23E.Location.Y - 1)
    End Sub

    Private Sub E23F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23F.MouseUp
        E23F.Location = New Point(E23F.Location.X - 1, E23F.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Handles binds to the WithEvents field, not to one control object. Assigning another control
    ''' to E240 at run time moves this handler onto the new control and unhooks the old one.
    ''' </summary>
    Private Sub E240_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E240.MouseUp
        ' Setting E240 to Nothing unhooks the handler so events no longer reach it. A direct call
        ' made while the field is Nothing would fail on reading E240.Location with a
        ' NullReferenceException.
        E240.Location = New Point(E240.Location.X - 1, E240.Location.Y - 1)
    End Sub

    Private Sub E241_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E241.MouseUp
        E241.Location = New Point(E241.Location.X - 1, E241.Location.Y - 1)
    End Sub

    Private Sub E242_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E242.MouseUp
        E242.Location = New Point(E242.Location.X - 1, E242.Location.Y - 1)
    End Sub

    Private Sub E243_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E243.MouseUp
        E243.Location = New Point(E243.Location.X - 1, E243.Location.Y - 1)
    End Sub

    Private Sub E244_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E244.MouseUp
        E244.Location = New Point(E244.Location.X - 1, E244.Location.Y - 1)
    End Sub

    Private Sub E245_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E245.MouseUp
        E245.Location = New Point(E245.Location.X - 1, E245.Location.Y - 1)
    End Sub

    Private Sub E246_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E246.MouseUp
        E246.Location = New Point(E246.Location.X - 1, E246.Location.Y - 1)
    End Sub

    Private Sub E247_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E247.MouseUp
        E247.Location = New Point(E247.Location.X - 1, E247.Location.Y - 1)
    End Sub

    Private Sub E248_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E248.MouseUp
        E248.Location = New Point(E248.Location.X - 1, E248.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' A control that is hidden or disabled receives no mouse events, so E249 is not shifted while
    ''' in either state. It moves again only after a later press and release on it.
    ''' </summary>
    Private Sub E249_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E249.MouseUp
        ' The new Point is built from the position at the moment of release, not at the press. If
        ' other code moved E249 between MouseDown and MouseUp, the step starts from that newer
        ' spot.
        E249.Location = New Point(E249.Location.X - 1, E249.Location.Y - 1)
    End Sub

    Private Sub E24A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24A.MouseUp
        E24A.Location = New Point(E24A.Location.X - 1, E24A.Location.Y - 1)
    End Sub

    Private Sub E24B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24B.MouseUp
        E24B.Location = New Point(E24B.Location.X - 1, E24B.Location.Y - 1)
    End Sub

    Private Sub E24C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24C.MouseUp
        E24C.Location = New Point(E24C.Location.X - 1, E24C.Location.Y - 1)
    End Sub

    Private Sub E24D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24D.MouseUp
        E24D.Location = New Point(E24D.Location.X - 1, E24D.Location.Y - 1)
    End Sub

    Private Sub E24E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24E.MouseUp
        E24E.Location = New Point(E24E.Location.X - 1, E24E.Location.Y - 1)
    End Sub

    Private Sub E24F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24F.MouseUp
        E24F.Location = New Point(E24F.Location.X - 1, E24F.Location.Y - 1)
    End Sub

    Private Sub E250_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E250.MouseUp
        E250.Location = New Point(E250.Location.X - 1, E250.Location.Y - 1)
    End Sub

    Private Sub E251_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E251.MouseUp
        E251.Location = New Point(E251.Location.X - 1, E251.Location.Y - 1)
    End Sub

    Private Sub E252_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E252.MouseUp
        E252.Location = New Point(E252.Location.X - 1, E252.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' The method name is only a convention, and the Handles clause does the wiring. Renaming the
    ''' Sub therefore leaves the event hookup intact.
    ''' </summary>
    Private Sub E253_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E253.MouseUp
        E253.Location = New Point(E253.Location.X - 1, E253.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' The E301 group follows the same rule as the E22x and E24x groups: subtract one from X and
    ''' one from Y on every release, in every button state. Any change to the offset size must match
    ''' the press side, or the images will creep across the window.
    ''' </summary>
    Private Sub E301_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E301.MouseUp
        ' MouseEventArgs has no Handled flag and this handler sets nothing on e, so any other
        ' MouseUp handler attached to E301 still runs as well.
        E301.Location = New Point(E301.Location.X - 1, E301.Location.Y - 1)
    End Sub

    Private Sub E302_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E302.MouseUp
        E302.Location = New Point(E302.Location.X - 1, E302.Location.Y - 1)
    End Sub

    Private Sub E303_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E303.MouseUp
        E303.Location = New Point(E303.Location.X - 1, E303.Location.Y - 1)
    End Sub

    Private Sub E304_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E304.MouseUp
        E304.Location = New Point(E304.Location.X - 1, E304.Location.Y - 1)
    End Sub

    Private Sub E305_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E305.MouseUp
        E305.Location = New Point(E305.Location.X - 1, E305.Location.Y - 1)
    End Sub

    Private Sub E306_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E306.MouseUp
        E306.Location = New Point(E306.Location.X - 1, E306.Location.Y - 1)
    End Sub

    Private Sub E307_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E307.MouseUp
        E307.Location = New Point(E307.Location.X - 1, E307.Location.Y - 1)
    End Sub

    Private Sub E308_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E308.MouseUp
        E308.Location = New Point(E308.Location.X - 1, E308.Location.Y - 1)
    End Sub

    Private Sub E309_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E309.MouseUp
        E309.Location = New Point(E309.Location.X - 1, E309.Location.Y - 1)
    End Sub

    Private Sub E30A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30A.MouseUp
        E30A.Location = New Point(E30A.Location.X - 1, E30A.Location.Y - 1)
    End Sub

    Private Sub E30B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30B.MouseUp
        E30B.Location = New Point(E30B.Location.X - 1, E30B.Location.Y - 1)
    End Sub

    Private Sub E30C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30C.MouseUp
        E30C.Location = New Point(E30C.Location.X - 1, E30C.Location.Y - 1)
    End Sub

    Private Sub E30D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30D.MouseUp
        E30D.Location = New Point(E30D.Location.X - 1, E30D.Location.Y - 1)
    End Sub

    Private Sub E30E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30E.MouseUp
        E30E.Location = New Point(E30E.Location.X - 1, E30E.Location.Y - 1)
    End Sub

    Private Sub E30F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30F.MouseUp
        ' Each handler is Private, so apart from the event itself only Form1's own code can call
        ' it. No other class can trigger the step directly.
        E30F.Location = New Point(E30F.Location.X - 1, E30F.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' This is the last handler in the form. A new emoji control needs its own handler with the
    ''' same one-pixel rule, bound with Handles or AddHandler, or it will stay offset after the
    ''' first click.
    ''' </summary>
    Private Sub E310_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E310.MouseUp
        ' No counter or saved position is kept. The control's current Location is the only trace
        ' of how many releases it has had.
        E310.Location = New Point(E310.Location.X - 1, E310.Location.Y - 1)
    End Sub

End Class
