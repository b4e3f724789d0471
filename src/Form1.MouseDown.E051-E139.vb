' Gives a pressed-in look to a grid of controls: whenever a mouse button goes down on one of them,
' its handler moves that control one pixel right and one pixel down. Every handler has the same
' single-line body and works only on the one control named in its Handles clause. The handlers
' share no state and call each other nowhere, so which control is pressed first makes no
' difference. Each shift is taken from the control's current Location, so repeated presses keep
' adding to the offset.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler reads the control's current Location and builds a new Point that is one unit
    ''' larger on each axis. It then assigns the whole Point back, because Control.Location returns
    ''' a copy of a Point structure, and VB will not compile an assignment to Location.X on its own.
    ''' </summary>
    Private Sub E051_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E051.MouseDown
        ' Worked example: a control at (40, 20) moves to (41, 21) after one press, and a second
        ' press on it moves it to (42, 22).
        E051.Location = New Point(E051.Location.X + 1, E051.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' The MouseDown event fires for any button, and e.Button is never read here. A left, right or
    ''' middle press therefore nudges the control equally.
    ''' </summary>
    Private Sub E052_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E052.MouseDown
        ' Location is measured in the client coordinates of the control's parent, with X growing
        ' to the right and Y growing downward. The +1 on both axes therefore moves the control
        ' diagonally toward the lower right inside its container.
        E052.Location = New Point(E052.Location.X + 1, E052.Location.Y + 1)
    End Sub
    Private Sub E053_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E053.MouseDown
        E053.Location = New Point(E053.Location.X + 1, E053.Location.Y + 1)
    End Sub
    Private Sub E054_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E054.MouseDown
        E054.Location = New Point(E054.Location.X + 1, E054.Location.Y + 1)
    End Sub
    Private Sub E055_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E055.MouseDown
        E055.Location = New Point(E055.Location.X + 1, E055.Location.Y + 1)
    End Sub
    Private Sub E056_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E056.MouseDown
        E056.Location = New Point(E056.Location.X + 1, E056.Location.Y + 1)
    End Sub
    Private Sub E057_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E057.MouseDown
        E057.Location = New Point(E057.Location.X + 1, E057.Location.Y + 1)
    End Sub

    Private Sub E058_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E058.MouseDown
        E058.Location = New Point(E058.Location.X + 1, E058.Location.Y + 1)
    End Sub
    Private Sub E059_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E059.MouseDown
        E059.Location = New Point(E059.Location.X + 1, E059.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' Each handler is complete in itself, and no counter or list links one control to the next.
    ''' The handlers for this group and the next can be listed in any order in the class.
    ''' </summary>
    Private Sub E05A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E05A.MouseDown
        E05A.Location = New Point(E05A.Location.X + 1, E05A.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' The sender argument is ignored, and the control is reached through its field by name. If
    ''' another control were added to this Handles clause, pressing that control would still move
    ''' E101 and not the control that was pressed.
    ''' </summary>
    Private Sub E101_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E101.MouseDown
        E101.Location = New Point(E101.Location.X + 1, E101.Location.Y + 1)
    End Sub
    Private Sub E102_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E102.MouseDown
        E102.Location = New Point(E102.Location.X + 1, E102.Location.Y + 1)
    End Sub
    Private Sub E103_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E103.MouseDown
        E103.Location = New Point(E103.Location.X + 1, E103.Location.Y + 1)
    End Sub
    Private Sub E104_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E104.MouseDown
        E104.Location = New Point(E104.Location.X + 1, E104.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' No bounds check is made. Enough presses on the same control keep moving it, and it can slide
    ''' past the right or bottom edge of its parent and out of view.
    ''' </summary>
    Private Sub E105_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E105.MouseDown
        E105.Location = New Point(E105.Location.X + 1, E105.Location.Y + 1)
    End Sub
    Private Sub E106_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E106.MouseDown
        E106.Location = New Point(E106.Location.X + 1, E106.Location.Y + 1)
    End Sub
    Private Sub E107_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E107.MouseDown
        E107.Location = New Point(E107.Location.X + 1, E107.Location.Y + 1)
    End Sub
    Private Sub E108_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E108.MouseDown
        E108.Location = New Point(E108.Location.X + 1, E108.Location.Y + 1)
    End Sub
    Private Sub E109_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E109.MouseDown
        E109.Location = New Point(E109.Location.X + 1, E109.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' Assigning Location raises the control's Move and LocationChanged events, so any code bound
    ''' to those events runs during this handler, before it returns.
    ''' </summary>
    Private Sub E10A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10A.MouseDown
        E10A.Location = New Point(E10A.Location.X + 1, E10A.Location.Y + 1)
    End Sub
    Private Sub E10B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10B.MouseDown
        E10B.Location = New Point(E10B.Location.X + 1, E10B.Location.Y + 1)
    End Sub
    Private Sub E10C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10C.MouseDown
        E10C.Location = New Point(E10C.Location.X + 1, E10C.Location.Y + 1)
    End Sub
    Private Sub E10D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10D.MouseDown
        E10D.Location = New Point(E10D.Location.X + 1, E10D.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' The Handles clause binds to the WithEvents field E10E. If the control is renamed, this
    ''' clause and the field reference in the body must both change, or the code will not compile.
    ''' </summary>
    Private Sub E10E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10E.MouseDown
        E10E.Location = New Point(E10E.Location.X + 1, E10E.Location.Y + 1)
    End Sub
    Private Sub E10F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E10F.MouseDown
        E10F.Location = New Point(E10F.Location.X + 1, E10F.Location.Y + 1)
    End Sub
    Private Sub E110_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E110.MouseDown
        E110.Location = New Point(E110.Location.X + 1, E110.Location.Y + 1)
    End Sub
    Private Sub E111_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E111.MouseDown
        E111.Location = New Point(E111.Location.X + 1, E111.Location.Y + 1)
    End Sub
    Private Sub E112_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E112.MouseDown
        E112.Location = New Point(E112.Location.X + 1, E112.Location.Y + 1)
    End Sub
    Private Sub E113_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E113.MouseDown
        E113.Location = New Point(E113.Location.X + 1, E113.Location.Y + 1)
    End Sub
    Private Sub E114_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E114.MouseDown
        E114.Location = New Point(E114.Location.X + 1, E114.Location.Y + 1)
    End Sub
    Private Sub E115_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E115.MouseDown
        E115.Location = New Point(E115.Location.X + 1, E115.Location.Y + 1)
    End Sub
    Private Sub E116_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E116.MouseDown
        E116.Location = New Point(E116.Location.X + 1, E116.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' The Location setter keeps Width and Height as they are. Only the top-left corner moves, so
    ''' the control's size does not change from press to press.
    ''' </summary>
    Private Sub E117_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E117.MouseDown
        E117.Location = New Point(E117.Location.X + 1, E117.Location.Y + 1)
    End Sub
    Private Sub E118_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E118.MouseDown
        E118.Location = New Point(E118.Location.X + 1, E118.Location.Y + 1)
    End Sub
    Private Sub E119_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E119.MouseDown
        E119.Location = New Point(E119.Location.X + 1, E119.Location.Y + 1)
    End Sub
    Private Sub E11A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11A.MouseDown
        E11A.Location = New Point(E11A.Location.X + 1, E11A.Location.Y + 1)
    End Sub
    Private Sub E11B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11B.MouseDown
        E11B.Location = New Point(E11B.Location.X + 1, E11B.Location.Y + 1)
    End Sub
    Private Sub E11C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11C.MouseDown
        E11C.Location = New Point(E11C.Location.X + 1, E11C.Location.Y + 1)
    End Sub
    Private Sub E11D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11D.MouseDown
        E11D.Location = New Point(E11D.Location.X + 1, E11D.Location.Y + 1)
    End Sub
    Private Sub E11E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11E.MouseDown
        E11E.Location = New Point(E11E.Location.X + 1, E11E.Location.Y + 1)
    End Sub
    Private Sub E11F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E11F.MouseDown
        E11F.Location = New Point(E11F.Location.X + 1, E11F.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' MouseDown is raised once per press and is not repeated while the button is held. Holding the
    ''' button down on E120 gives one shift of one pixel, not a steady drift.
    ''' </summary>
    Private Sub E120_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E120.MouseDown
        E120.Location = New Point(E120.Location.X + 1, E120.Location.Y + 1)
    End Sub
    Private Sub E121_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E121.MouseDown
        E121.Location = New Point(E121.Location.X + 1, E121.Location.Y + 1)
    End Sub
    Private Sub E122_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E122.MouseDown
        E122.Location = New Point(E122.Location.X + 1, E122.Location.Y + 1)
    End Sub
    Private Sub E123_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E123.MouseDown
        E123.Location = New Point(E123.Location.X + 1, E123.Location.Y + 1)
    End Sub
    Private Sub E124_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E124.MouseDown
        E124.Location = New Point(E124.Location.X + 1, E124.Location.Y + 1)
    End Sub
    Private Sub E125_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E125.MouseDown
        E125.Location = New Point(E125.Location.X + 1, E125.Location.Y + 1)
    End Sub
    Private Sub E126_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E126.MouseDown
        E126.Location = New Point(E126.Location.X + 1, E126.Location.Y + 1)
    End Sub
    Private Sub E127_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E127.MouseDown
        E127.Location = New Point(E127.Location.X + 1, E127.Location.Y + 1)
    End Sub
    Private Sub E128_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E128.MouseDown
        E128.Location = New Point(E128.Location.X + 1, E128.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' In WinForms, MouseDown is raised before Click. By the time any Click handler for E129 runs,
    ''' the control is already at its new position.
    ''' </summary>
    Private Sub E129_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E129.MouseDown
        E129.Location = New Point(E129.Location.X + 1, E129.Location.Y + 1)
    End Sub
    Private Sub E12A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12A.MouseDown
        E12A.Location = New Point(E12A.Location.X + 1, E12A.Location.Y + 1)
    End Sub
    Private Sub E12B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12B.MouseDown
        E12B.Location = New Point(E12B.Location.X + 1, E12B.Location.Y + 1)
    End Sub
    Private Sub E12C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12C.MouseDown
        E12C.Location = New Point(E12C.Location.X + 1, E12C.Location.Y + 1)
    End Sub
    Private Sub E12D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12D.MouseDown
        E12D.Location = New Point(E12D.Location.X + 1, E12D.Location.Y + 1)
    End Sub
    Private Sub E12E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12E.MouseDown
        E12E.Location = New Point(E12E.Location.X + 1, E12E.Location.Y + 1)
    End Sub
    Private Sub E12F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E12F.MouseDown
        E12F.Location = New Point(E12F.Location.X + 1, E12F.Location.Y + 1)
    End Sub
    Private Sub E130_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E130.MouseDown
        E130.Location = New Point(E130.Location.X + 1, E130.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' The new position depends on the old one, so after n presses E131 sits n pixels right of and
    ''' n pixels below where it began. For example, three presses starting at (10, 5) leave it at
    ''' (13, 8).
    ''' </summary>
    Private Sub E131_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E131.MouseDown
        E131.Location = New Point(E131.Location.X + 1, E131.Location.Y + 1)
    End Sub
    Private Sub E132_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E132.MouseDown
        E132.Location = New Point(E132.Location.X + 1, E132.Location.Y + 1)
    End Sub
    Private Sub E133_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E133.MouseDown
        E133.Location = New Point(E133.Location.X + 1, E133.Location.Y + 1)
    End Sub
    Private Sub E134_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E134.MouseDown
        E134.Location = New Point(E134.Location.X + 1, E134.Location.Y + 1)
    End Sub
    Private Sub E135_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E135.MouseDown
        E135.Location = New Point(E135.Location.X + 1, E135.Location.Y + 1)
    End Sub
    Private Sub E136_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E136.MouseDown
        E136.Location = New Point(E136.Location.X + 1, E136.Location.Y + 1)
    End Sub
    Private Sub E137_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E137.MouseDown
        E137.Location = New Point(E137.Location.X + 1, E137.Location.Y + 1)
    End Sub
    Private Sub E138_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E138.MouseDown
        E138.Location = New Point(E138.Location.X + 1, E138.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' The last handler in the group follows the same pattern. A press on E139 changes only that
    ''' control's position and leaves every other control in the group where it was.
    ''' </summary>
    Private Sub E139_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E139.MouseDown
        E139.Location = New Point(E139.Location.X + 1, E139.Location.Y + 1)
    End Sub
End Class
