Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each press adds one pixel to both X and Y, and this handler never subtracts, so presses add
    ''' up. Pressing a picture at (40, 12) three times leaves it at (43, 15).
    ''' </summary>
    Private Sub E313_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E313.MouseDown
        ' Location hands back a copy of a Point structure, so the move is made by building a new
        ' Point and assigning it, not by changing X or Y in place. Example: a picture at (40, 12)
        ' goes to (41, 13).
        E313.Location = New Point(E313.Location.X + 1, E313.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' Same rule as the handler above: one pixel right and one pixel down per press, added to
    ''' wherever the picture sits now.
    ''' </summary>
    Private Sub E314_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E314.MouseDown
        ' Only Location is assigned, so Size stays the same and the right and bottom edges move
        ' along with the left and top. For example, a 32-by-32 control at (10, 10) ends at (11,
        ' 11), and its right edge goes from 42 to 43.
        E314.Location = New Point(E314.Location.X + 1, E314.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' The Handles clause is the only link between E315's MouseDown event and this method. Visual
    ''' Basic accepts it only when E315 is declared WithEvents, and if the control is renamed, the
    ''' name here must change too.
    ''' </summary>
    Private Sub E315_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E315.MouseDown
        ' The event arguments are never read, so the button makes no difference: a left, right or
        ' middle press on E315 each moves it by the same (1, 1).
        E315.Location = New Point(E315.Location.X + 1, E315.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' The method moves E316 by name instead of going through sender. If another control's event
    ''' were added to this Handles clause, pressing that control would still move E316.
    ''' </summary>
    Private Sub E316_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E316.MouseDown
        ' MouseDown is raised once per press, not repeatedly while the button is held, so keeping
        ' the button down on E316 moves it a single step.
        E316.Location = New Point(E316.Location.X + 1, E316.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' These handlers share no fields. Pressing E317 leaves every other control where it was, and
    ''' the order in which controls are pressed has no effect on any one control's position.
    ''' </summary>
    Private Sub E317_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E317.MouseDown
        ' Assigning Location raises the control's Move and LocationChanged events, so any handler
        ' attached to those for E317 runs before this assignment returns.
        E317.Location = New Point(E317.Location.X + 1, E317.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' Negative coordinates follow the same rule. A control at (-3, 10), partly past the left edge,
    ''' goes to (-2, 11), so presses bring it back into view from the left while pushing it further
    ''' down.
    ''' </summary>
    Private Sub E318_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E318.MouseDown
        ' The step is diagonal, down and to the right, about 1.41 pixels in straight-line distance
        ' (the square root of 1 + 1).
        E318.Location = New Point(E318.Location.X + 1, E318.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' Windows Forms raises this event on the user-interface thread, so no other event handler on
    ''' the form runs between the read of Location and the write of the new Point.
    ''' </summary>
    Private Sub E319_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E319.MouseDown
        ' With no other code moving E319, n presses shift it by (n, n). Ten presses starting from
        ' (100, 50) leave it at (110, 60).
        E319.Location = New Point(E319.Location.X + 1, E319.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' A double-click raises MouseDown for each of its two presses, so it moves E31A two pixels
    ''' each way, for example from (20, 20) to (22, 22).
    ''' </summary>
    Private Sub E31A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31A.MouseDown
        E31A.Location = New Point(E31A.Location.X + 1, E31A.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' A control whose Enabled property is False does not raise mouse events, so while E31B is
    ''' disabled, presses on it leave it in place.
    ''' </summary>
    Private Sub E31B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31B.MouseDown
        ' The pointer does not move with the control, so after each press the cursor sits one
        ' pixel further up and left in E31B's own coordinates. A press on its top-left pixel, (0,
        ' 0), leaves the cursor just outside it.
        E31B.Location = New Point(E31B.Location.X + 1, E31B.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' Only mouse presses reach this handler. Keyboard input does not raise MouseDown, so it never
    ''' moves E31C.
    ''' </summary>
    Private Sub E31C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31C.MouseDown
        ' Neither sender nor e is read, so calling this method directly with Nothing for both
        ' arguments moves E31C one step, just as a press would.
        E31C.Location = New Point(E31C.Location.X + 1, E31C.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' Nothing here records an earlier position, so once E31D has moved, these handlers offer no
    ''' way back to where it was.
    ''' </summary>
    Private Sub E31D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31D.MouseDown
        E31D.Location = New Point(E31D.Location.X + 1, E31D.Location.Y + 1)
    End Sub
    Private Sub E31E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31E.MouseDown
        ' A press lands on the control under the pointer. If E31E contains child controls, a press
        ' on one of them raises that child's MouseDown, not this one.
        E31E.Location = New Point(E31E.Location.X + 1, E31E.Location.Y + 1)
    End Sub
    Private Sub E31F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E31F.MouseDown
        ' When moved controls overlap, the next press goes to whichever is on top in z-order at
        ' the pointer, so pressing inside the overlap may move a different control than expected.
        E31F.Location = New Point(E31F.Location.X + 1, E31F.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' Coordinates are measured from the top-left of the parent's client area. A picture placed
    ''' inside another container moves within that container, not within the form.
    ''' </summary>
    Private Sub E320_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E320.MouseDown
        ' Example: a borderless panel sits at (200, 100) on the form, and E320 sits at (5, 5)
        ' inside it. One press puts E320 at (6, 6) in the panel, which is (206, 106) in the form's
        ' client area.
        E320.Location = New Point(E320.Location.X + 1, E320.Location.Y + 1)
    End Sub
    Private Sub E321_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E321.MouseDown
        ' The Point here is System.Drawing.Point, whose X and Y are Integers, so positions change
        ' in whole pixels only.
        E321.Location = New Point(E321.Location.X + 1, E321.Location.Y + 1)
    End Sub
    Private Sub E322_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E322.MouseDown
        ' Same fixed step: E322 starting at (0, 0) reaches (3, 3) on the third press.
        E322.Location = New Point(E322.Location.X + 1, E322.Location.Y + 1)
    End Sub
    Private Sub E323_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E323.MouseDown
        E323.Location = New Point(E323.Location.X + 1, E323.Location.Y + 1)
    End Sub
    Private Sub E324_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E324.MouseDown
        ' Pressing E324 four times from (12, 7) gives (13, 8), (14, 9), (15, 10), then (16, 11).
        E324.Location = New Point(E324.Location.X + 1, E324.Location.Y + 1)
    End Sub
    Private Sub E325_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E325.MouseDown
        E325.Location = New Point(E325.Location.X + 1, E325.Location.Y + 1)
    End Sub
    Private Sub E326_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E326.MouseDown
        ' Both coordinates change by the same amount on every press, so X minus Y stays fixed. For
        ' E326 at (30, 10), the difference is 20 before and after any number of presses.
        E326.Location = New Point(E326.Location.X + 1, E326.Location.Y + 1)
    End Sub
    Private Sub E327_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E327.MouseDown
        E327.Location = New Point(E327.Location.X + 1, E327.Location.Y + 1)
    End Sub
    Private Sub E328_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E328.MouseDown
        ' The new Point is built from two separate reads of E328.Location. Both happen in this one
        ' call, before the assignment, so they see the same position.
        E328.Location = New Point(E328.Location.X + 1, E328.Location.Y + 1)
    End Sub
    Private Sub E329_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E329.MouseDown
        E329.Location = New Point(E329.Location.X + 1, E329.Location.Y + 1)
    End Sub
    Private Sub E32A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32A.MouseDown
        ' The second press of a double-click arrives with e.Clicks set to 2, but it still moves
        ' E32A by exactly one pixel each way, because e is not consulted.
        E32A.Location = New Point(E32A.Location.X + 1, E32A.Location.Y + 1)
    End Sub
    Private Sub E32B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32B.MouseDown
        E32B.Location = New Point(E32B.Location.X + 1, E32B.Location.Y + 1)
    End Sub
    Private Sub E32C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32C.MouseDown
        E32C.Location = New Point(E32C.Location.X + 1, E32C.Location.Y + 1)
    End Sub
    Private Sub E32D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32D.MouseDown
        E32D.Location = New Point(E32D.Location.X + 1, E32D.Location.Y + 1)
    End Sub
    Private Sub E32E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32E.MouseDown
        E32E.Location = New Point(E32E.Location.X + 1, E32E.Location.Y + 1)
    End Sub
    Private Sub E32F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E32F.MouseDown
        E32F.Location = New Point(E32F.Location.X + 1, E32F.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' The shift changes the control's bounds, so the picture can overlap a neighbour that sits one
    ''' pixel to its right or below it.
    ''' </summary>
    Private Sub E330_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E330.MouseDown
        ' Example: E330 at (10, 10) and 20 pixels wide covers columns 10 to 29. After one press it
        ' covers 11 to 30, overlapping by one column a neighbour that starts at column 30.
        E330.Location = New Point(E330.Location.X + 1, E330.Location.Y + 1)
    End Sub
    Private Sub E331_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E331.MouseDown
        E331.Location = New Point(E331.Location.X + 1, E331.Location.Y + 1)
    End Sub
    Private Sub E332_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E332.MouseDown
        E332.Location = New Point(E332.Location.X + 1, E332.Location.Y + 1)
    End Sub
    Private Sub E333_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E333.MouseDown
        E333.Location = New Point(E333.Location.X + 1, E333.Location.Y + 1)
    End Sub
    Private Sub E334_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E334.MouseDown
        E334.Location = New Point(E334.Location.X + 1, E334.Location.Y + 1)
    End Sub
    Private Sub E335_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E335.MouseDown
        ' The new position lasts only for this form instance; nothing here saves it anywhere.
        E335.Location = New Point(E335.Location.X + 1, E335.Location.Y + 1)
    End Sub
    Private Sub E336_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E336.MouseDown
        E336.Location = New Point(E336.Location.X + 1, E336.Location.Y + 1)
    End Sub
    Private Sub E337_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E337.MouseDown
        E337.Location = New Point(E337.Location.X + 1, E337.Location.Y + 1)
    End Sub
    Private Sub E338_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E338.MouseDown
        E338.Location = New Point(E338.Location.X + 1, E338.Location.Y + 1)
    End Sub
    Private Sub E339_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E339.MouseDown
        E339.Location = New Point(E339.Location.X + 1, E339.Location.Y + 1)
    End Sub
    Private Sub E33A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33A.MouseDown
        E33A.Location = New Point(E33A.Location.X + 1, E33A.Location.Y + 1)
    End Sub
    Private Sub E33B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33B.MouseDown
        ' The shift happens on press, not on release. By the time Click or MouseUp is raised for
        ' the same press, E33B has already moved.
        E33B.Location = New Point(E33B.Location.X + 1, E33B.Location.Y + 1)
    End Sub
    Private Sub E33C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33C.MouseDown
        E33C.Location = New Point(E33C.Location.X + 1, E33C.Location.Y + 1)
    End Sub
    Private Sub E33D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33D.MouseDown
        ' Any MouseUp or Click handler for E33D therefore reads the moved position, one pixel
        ' right and down from where the press began.
        E33D.Location = New Point(E33D.Location.X + 1, E33D.Location.Y + 1)
    End Sub
    Private Sub E33E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33E.MouseDown
        E33E.Location = New Point(E33E.Location.X + 1, E33E.Location.Y + 1)
    End Sub
    Private Sub E33F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E33F.MouseDown
        E33F.Location = New Point(E33F.Location.X + 1, E33F.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' No lower or upper limit is applied, so repeated presses keep moving the picture and can push
    ''' it past the parent's visible edge.
    ''' </summary>
    Private Sub E340_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E340.MouseDown
        ' Example: in a client area 300 pixels wide, E340 at (280, 0) and 20 pixels wide is fully
        ' visible. One press makes it span columns 281 to 300, and its last column falls outside
        ' the visible area.
        E340.Location = New Point(E340.Location.X + 1, E340.Location.Y + 1)
    End Sub
    Private Sub E341_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E341.MouseDown
        E341.Location = New Point(E341.Location.X + 1, E341.Location.Y + 1)
    End Sub
    Private Sub E342_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E342.MouseDown
        E342.Location = New Point(E342.Location.X + 1, E342.Location.Y + 1)
    End Sub
    Private Sub E343_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E343.MouseDown
        E343.Location = New Point(E343.Location.X + 1, E343.Location.Y + 1)
    End Sub
    Private Sub E344_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E344.MouseDown
        E344.Location = New Point(E344.Location.X + 1, E344.Location.Y + 1)
    End Sub
    Private Sub E345_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E345.MouseDown
        E345.Location = New Point(E345.Location.X + 1, E345.Location.Y + 1)
    End Sub
    Private Sub E346_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E346.MouseDown
        ' The offset of 1 is written separately for X and Y in each handler, with no shared
        ' constant. A different step means editing both numbers in every handler.
        E346.Location = New Point(E346.Location.X + 1, E346.Location.Y + 1)
    End Sub
    Private Sub E347_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E347.MouseDown
        E347.Location = New Point(E347.Location.X + 1, E347.Location.Y + 1)
    End Sub
    Private Sub E348_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E348.MouseDown
        E348.Location = New Point(E348.Location.X + 1, E348.Location.Y + 1)
    End Sub
    Private Sub E349_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E349.MouseDown
        E349.Location = New Point(E349.Location.X + 1, E349.Location.Y + 1)
    End Sub
    Private Sub E34A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E34A.MouseDown
        E34A.Location = New Point(E34A.Location.X + 1, E34A.Location.Y + 1)
    End Sub
    Private Sub E34B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E34B.MouseDown
        E34B.Location = New Point(E34B.Location.X + 1, E34B.Location.Y + 1)
    End Sub
    Private Sub E34C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E34C.MouseDown
        E34C.Location = New Point(E34C.Location.X + 1, E34C.Location.Y + 1)
    End Sub
    Private Sub E34D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E34D.MouseDown
        ' Last of the E34x handlers. Like the others, it moves E34D from wherever it currently is,
        ' not from a fixed start.
        E34D.Location = New Point(E34D.Location.X + 1, E34D.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Handlers in this group follow the same one-pixel rule as the ones above. Keep the offset
    ''' identical across all pictures so they look the same when pressed.
    ''' </summary>
    Private Sub E401_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E401.MouseDown
        ' Equal presses keep relative layout. With E401 at (8, 8) and E402 at (40, 8), pressing
        ' each once keeps their left edges 32 apart, but pressing only E401 twice puts it at (10,
        ' 10) and narrows the gap to 30.
        E401.Location = New Point(E401.Location.X + 1, E401.Location.Y + 1)
    End Sub
    Private Sub E402_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E402.MouseDown
        E402.Location = New Point(E402.Location.X + 1, E402.Location.Y + 1)
    End Sub
    Private Sub E403_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E403.MouseDown
        ' If the parent has AutoScroll turned on, a control pushed past its edge extends the
        ' scrollable area instead of being cut off.
        E403.Location = New Point(E403.Location.X + 1, E403.Location.Y + 1)
    End Sub
    Private Sub E404_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E404.MouseDown
        E404.Location = New Point(E404.Location.X + 1, E404.Location.Y + 1)
    End Sub
    Private Sub E405_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E405.MouseDown
        E405.Location = New Point(E405.Location.X + 1, E405.Location.Y + 1)
    End Sub
    Private Sub E406_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E406.MouseDown
        E406.Location = New Point(E406.Location.X + 1, E406.Location.Y + 1)
    End Sub
    Private Sub E407_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E407.MouseDown
        ' E407 moves diagonally just like the others. From (50, 50), two presses put it at (52,
        ' 52).
        E407.Location = New Point(E407.Location.X + 1, E407.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' Last handler in this group. Every new picture needs its own handler like this one, or it
    ''' will not move when pressed.
    ''' </summary>
    Private Sub E408_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E408.MouseDown
        ' Starting from the top-left corner of its parent's client area, (0, 0), five presses put
        ' E408 at (5, 5).
        E408.Location = New Point(E408.Location.X + 1, E408.Location.Y + 1)
    End Sub

End Class
