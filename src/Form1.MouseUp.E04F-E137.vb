' Each handler here runs when a mouse button is released over its control, or after a press that
' began on it, and moves that same control one pixel left and one pixel up inside its parent.
' Every handler has the same body: it reads the control's current Location, builds a new Point
' with X and Y each reduced by one, and assigns it back. No state is shared between handlers; each
' touches only the control named in its Handles clause. The shift adds up, so every release moves
' the control one step further up and left.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reached through the Handles clause, which ties this method to E04F's MouseUp event; no
    ''' explicit AddHandler call is needed for it. Example: a Location of (40, 25) becomes (39, 24).
    ''' </summary>
    Private Sub E04F_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E04F.MouseUp
        ' Location returns a Point structure by value, so changing its X or Y would only change a
        ' copy; the whole Point has to be rebuilt and assigned back for the control to move.
        E04F.Location = New Drawing.Point(E04F.Location.X - 1, E04F.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' The MouseEventArgs is never read, so the left, right and middle buttons all cause the same
    ''' one-pixel shift, and so does a double click's final release.
    ''' </summary>
    Private Sub E050_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E050.MouseUp
        ' Both coordinates are read from the same Location before the new Point is assigned, so X
        ' and Y are each shifted from the position the control had before this handler ran.
        E050.Location = New Drawing.Point(E050.Location.X - 1, E050.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Windows Forms captures the mouse on the control where a button was pressed, so this event
    ''' fires for E051 even when the pointer has moved off it before release.
    ''' </summary>
    Private Sub E051_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E051.MouseUp
        E051.Location = New Drawing.Point(E051.Location.X - 1, E051.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Coordinates are relative to the parent's client area, so the move is one pixel in the
    ''' parent's space whatever the form's position on screen.
    ''' </summary>
    Private Sub E052_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E052.MouseUp
        ' No lower bound is checked; at X or Y of 0 the result is -1, and the control is drawn
        ' partly beyond its parent's top or left edge.
        E052.Location = New Drawing.Point(E052.Location.X - 1, E052.Location.Y - 1)
    End Sub

    Private Sub E053_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E053.MouseUp
        E053.Location = New Drawing.Point(E053.Location.X - 1, E053.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' The sender argument is ignored; the control is named directly, so this method only ever
    ''' moves E054, even if it were attached to other events.
    ''' </summary>
    Private Sub E054_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E054.MouseUp
        ' Assigning Location raises the control's Move and LocationChanged events, and the parent
        ' repaints the strip of area the control has left.
        E054.Location = New Drawing.Point(E054.Location.X - 1, E054.Location.Y - 1)
    End Sub

    Private Sub E055_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E055.MouseUp
        E055.Location = New Drawing.Point(E055.Location.X - 1, E055.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Repeated releases keep moving the control: after three releases a control that began at (12,
    ''' 8) sits at (9, 5).
    ''' </summary>
    Private Sub E056_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E056.MouseUp
        E056.Location = New Drawing.Point(E056.Location.X - 1, E056.Location.Y - 1)
    End Sub

    Private Sub E057_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E057.MouseUp
        E057.Location = New Drawing.Point(E057.Location.X - 1, E057.Location.Y - 1)
    End Sub

    Private Sub E058_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E058.MouseUp
        E058.Location = New Drawing.Point(E058.Location.X - 1, E058.Location.Y - 1)
    End Sub

    Private Sub E059_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E059.MouseUp
        E059.Location = New Drawing.Point(E059.Location.X - 1, E059.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Same one-pixel up-left step as the handlers above, applied to E05A, which ends the first
    ''' block of names before E101.
    ''' </summary>
    Private Sub E05A_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E05A.MouseUp
        E05A.Location = New Drawing.Point(E05A.Location.X - 1, E05A.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Each handler refers to its own control by name, so renaming a control needs both the Handles
    ''' clause and the two Location references changed, or the event goes to the wrong method or no
    ''' longer compiles.
    ''' </summary>
    Private Sub E101_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E101.MouseUp
        ' The new Point is created with X first and Y second; swapping them would move the control
        ' along the other axis.
        E101.Location = New Drawing.Point(E101.Location.X - 1, E101.Location.Y - 1)
    End Sub

    Private Sub E102_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E102.MouseUp
        E102.Location = New Drawing.Point(E102.Location.X - 1, E102.Location.Y - 1)
    End Sub

    Private Sub E103_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E103.MouseUp
        E103.Location = New Drawing.Point(E103.Location.X - 1, E103.Location.Y - 1)
    End Sub

    Private Sub E104_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E104.MouseUp
        E104.Location = New Drawing.Point(E104.Location.X - 1, E104.Location.Y - 1)
    End Sub

    Private Sub E105_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E105.MouseUp
        E105.Location = New Drawing.Point(E105.Location.X - 1, E105.Location.Y - 1)
    End Sub

    Private Sub E106_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E106.MouseUp
        E106.Location = New Drawing.Point(E106.Location.X - 1, E106.Location.Y - 1)
    End Sub

    Private Sub E107_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E107.MouseUp
        E107.Location = New Drawing.Point(E107.Location.X - 1, E107.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' For E108 the step is again X minus 1 and Y minus 1, a diagonal move of one pixel toward the
    ''' parent's top-left corner.
    ''' </summary>
    Private Sub E108_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E108.MouseUp
        E108.Location = New Drawing.Point(E108.Location.X - 1, E108.Location.Y - 1)
    End Sub

    Private Sub E109_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E109.MouseUp
        E109.Location = New Drawing.Point(E109.Location.X - 1, E109.Location.Y - 1)
    End Sub

    Private Sub E10A_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10A.MouseUp
        E10A.Location = New Drawing.Point(E10A.Location.X - 1, E10A.Location.Y - 1)
    End Sub

    Private Sub E10B_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10B.MouseUp
        E10B.Location = New Drawing.Point(E10B.Location.X - 1, E10B.Location.Y - 1)
    End Sub

    Private Sub E10C_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10C.MouseUp
        E10C.Location = New Drawing.Point(E10C.Location.X - 1, E10C.Location.Y - 1)
    End Sub

    Private Sub E10D_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10D.MouseUp
        E10D.Location = New Drawing.Point(E10D.Location.X - 1, E10D.Location.Y - 1)
    End Sub

    Private Sub E10E_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10E.MouseUp
        E10E.Location = New Drawing.Point(E10E.Location.X - 1, E10E.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Because the event handlers run on the UI thread, the Location assignment takes effect at
    ''' once, and any later code in the same event sees the new position.
    ''' </summary>
    Private Sub E10F_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10F.MouseUp
        ' Example for E10F at (0, 100): X becomes -1 and Y becomes 99, so only its vertical
        ' position stays inside the parent's bounds.
        E10F.Location = New Drawing.Point(E10F.Location.X - 1, E10F.Location.Y - 1)
    End Sub

    Private Sub E110_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E110.MouseUp
        E110.Location = New Drawing.Point(E110.Location.X - 1, E110.Location.Y - 1)
    End Sub

    Private Sub E111_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E111.MouseUp
        E111.Location = New Drawing.Point(E111.Location.X - 1, E111.Location.Y - 1)
    End Sub

    Private Sub E112_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E112.MouseUp
        E112.Location = New Drawing.Point(E112.Location.X - 1, E112.Location.Y - 1)
    End Sub

    Private Sub E113_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E113.MouseUp
        E113.Location = New Drawing.Point(E113.Location.X - 1, E113.Location.Y - 1)
    End Sub

    Private Sub E114_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E114.MouseUp
        E114.Location = New Drawing.Point(E114.Location.X - 1, E114.Location.Y - 1)
    End Sub

    Private Sub E115_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E115.MouseUp
        E115.Location = New Drawing.Point(E115.Location.X - 1, E115.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' The one-pixel offset is written as a literal in every handler; a different step size means
    ''' editing every body in this file alike.
    ''' </summary>
    Private Sub E116_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E116.MouseUp
        ' Location.X and Location.Y are each read before the new Point exists, and both reads give
        ' the same starting position.
        E116.Location = New Drawing.Point(E116.Location.X - 1, E116.Location.Y - 1)
    End Sub

    Private Sub E117_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E117.MouseUp
        E117.Location = New Drawing.Point(E117.Location.X - 1, E117.Location.Y - 1)
    End Sub

    Private Sub E118_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E118.MouseUp
        E118.Location = New Drawing.Point(E118.Location.X - 1, E118.Location.Y - 1)
    End Sub

    Private Sub E119_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E119.MouseUp
        E119.Location = New Drawing.Point(E119.Location.X - 1, E119.Location.Y - 1)
    End Sub

    Private Sub E11A_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11A.MouseUp
        E11A.Location = New Drawing.Point(E11A.Location.X - 1, E11A.Location.Y - 1)
    End Sub

    Private Sub E11B_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11B.MouseUp
        E11B.Location = New Drawing.Point(E11B.Location.X - 1, E11B.Location.Y - 1)
    End Sub

    Private Sub E11C_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11C.MouseUp
        E11C.Location = New Drawing.Point(E11C.Location.X - 1, E11C.Location.Y - 1)
    End Sub

    Private Sub E11D_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11D.MouseUp
        E11D.Location = New Drawing.Point(E11D.Location.X - 1, E11D.Location.Y - 1)
    End Sub

    Private Sub E11E_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11E.MouseUp
        E11E.Location = New Drawing.Point(E11E.Location.X - 1, E11E.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' E11F is handled with no check of whether it is visible or enabled; the Handles clause
    ''' decides which events arrive.
    ''' </summary>
    Private Sub E11F_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11F.MouseUp
        ' The move does not depend on where in the control the pointer was released, since
        ' e.Location is never used.
        E11F.Location = New Drawing.Point(E11F.Location.X - 1, E11F.Location.Y - 1)
    End Sub

    Private Sub E120_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E120.MouseUp
        E120.Location = New Drawing.Point(E120.Location.X - 1, E120.Location.Y - 1)
    End Sub

    Private Sub E121_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E121.MouseUp
        E121.Location = New Drawing.Point(E121.Location.X - 1, E121.Location.Y - 1)
    End Sub

    Private Sub E122_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E122.MouseUp
        E122.Location = New Drawing.Point(E122.Location.X - 1, E122.Location.Y - 1)
    End Sub

    Private Sub E123_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E123.MouseUp
        E123.Location = New Drawing.Point(E123.Location.X - 1, E123.Location.Y - 1)
    End Sub

    Private Sub E124_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E124.MouseUp
        E124.Location = New Drawing.Point(E124.Location.X - 1, E124.Location.Y - 1)
    End Sub

    Private Sub E125_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E125.MouseUp
        E125.Location = New Drawing.Point(E125.Location.X - 1, E125.Location.Y - 1)
    End Sub

    Private Sub E126_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E126.MouseUp
        E126.Location = New Drawing.Point(E126.Location.X - 1, E126.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Moving E127 changes only its position; its Size stays the same, so its right and bottom
    ''' edges also shift by one pixel.
    ''' </summary>
    Private Sub E127_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E127.MouseUp
        ' One pixel in each direction: a control at (300, 200) moves to (299, 199) after a single
        ' release.
        E127.Location = New Drawing.Point(E127.Location.X - 1, E127.Location.Y - 1)
    End Sub

    Private Sub E128_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E128.MouseUp
        E128.Location = New Drawing.Point(E128.Location.X - 1, E128.Location.Y - 1)
    End Sub

    Private Sub E129_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E129.MouseUp
        E129.Location = New Drawing.Point(E129.Location.X - 1, E129.Location.Y - 1)
    End Sub

    Private Sub E12A_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12A.MouseUp
        E12A.Location = New Drawing.Point(E12A.Location.X - 1, E12A.Location.Y - 1)
    End Sub

    Private Sub E12B_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12B.MouseUp
        E12B.Location = New Drawing.Point(E12B.Location.X - 1, E12B.Location.Y - 1)
    End Sub

    Private Sub E12C_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12C.MouseUp
        E12C.Location = New Drawing.Point(E12C.Location.X - 1, E12C.Location.Y - 1)
    End Sub

    Private Sub E12D_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12D.MouseUp
        E12D.Location = New Drawing.Point(E12D.Location.X - 1, E12D.Location.Y - 1)
    End Sub

    Private Sub E12E_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12E.MouseUp
        E12E.Location = New Drawing.Point(E12E.Location.X - 1, E12E.Location.Y - 1)
    End Sub

    Private Sub E12F_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12F.MouseUp
        E12F.Location = New Drawing.Point(E12F.Location.X - 1, E12F.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' Any control named in a Handles clause must be declared WithEvents, so E130 has to exist as a
    ''' WithEvents field of Form1 for this method to compile.
    ''' </summary>
    Private Sub E130_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E130.MouseUp
        ' The result depends on the position just before release; if other code has moved E130 in
        ' between, this step is applied to that new position.
        E130.Location = New Drawing.Point(E130.Location.X - 1, E130.Location.Y - 1)
    End Sub

    Private Sub E131_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E131.MouseUp
        E131.Location = New Drawing.Point(E131.Location.X - 1, E131.Location.Y - 1)
    End Sub

    Private Sub E132_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E132.MouseUp
        E132.Location = New Drawing.Point(E132.Location.X - 1, E132.Location.Y - 1)
    End Sub

    Private Sub E133_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E133.MouseUp
        E133.Location = New Drawing.Point(E133.Location.X - 1, E133.Location.Y - 1)
    End Sub

    Private Sub E134_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E134.MouseUp
        E134.Location = New Drawing.Point(E134.Location.X - 1, E134.Location.Y - 1)
    End Sub

    Private Sub E135_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E135.MouseUp
        E135.Location = New Drawing.Point(E135.Location.X - 1, E135.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' As for every control in this file, two releases on E136 add up to a two-pixel diagonal
    ''' shift, because nothing resets the position.
    ''' </summary>
    Private Sub E136_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E136.MouseUp
        E136.Location = New Drawing.Point(E136.Location.X - 1, E136.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' The last handler in this file, for E137, follows the same pattern: any button release moves
    ''' the control one pixel up and left.
    ''' </summary>
    Private Sub E137_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E137.MouseUp
        ' Building a new Point and assigning it in one statement moves the control once; setting
        ' Left and Top separately would move it twice, raising the move events once for each.
        E137.Location = New Drawing.Point(E137.Location.X - 1, E137.Location.Y - 1)
    End Sub
End Class
