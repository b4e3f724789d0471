Option Strict Off
Option Explicit On
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Every release moves the box one pixel up and left from where it is now, not back to a saved
	''' home position. A box at (40, 24) ends at (39, 23), and a second release with no move in
	''' between puts it at (38, 22). The button in e is not checked, so left, right and middle
	''' releases all move it. Coordinates are in the parent's client area and can go below zero at
	''' the top-left edge.
	''' </summary>
	Private Sub E44A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E44A.MouseUp
        ' Location returns a copy of the Point structure, so the box only moves when a whole new
        ' Point is assigned back. Changing X or Y on Location directly would not compile.
        E44A.Location = New System.Drawing.Point(E44A.Location.X - 1, E44A.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Same one-pixel up-left step as E44A_MouseUp, applied to E44B.
	''' EveryTileMovesOnePixelWhilePressed expects a press to move each tile one pixel down and
	''' right and the release to return it exactly home, so the two offsets must stay equal and
	''' opposite.
	''' </summary>
	Private Sub E44B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E44B.MouseUp
        ' sender is ignored and E44B is named directly. When this line is copied for another tile,
        ' the Handles target and all three references must change together, or the wrong tile
        ' moves.
        E44B.Location = New System.Drawing.Point(E44B.Location.X - 1, E44B.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Handles E44C.MouseUp only compiles because E44C is declared WithEvents on the form. That
	''' event wiring is the only caller of this private handler.
	''' </summary>
	Private Sub E44C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E44C.MouseUp
        ' Location is measured in the client area of E44C's parent. For the tiles the tests
        ' collect, that parent is a TabPage of TabControl1.
        E44C.Location = New System.Drawing.Point(E44C.Location.X - 1, E44C.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' The tests raise this with the left button at (5, 5). The handler reads neither the button
	''' nor the pointer position, so every release over E501 gives the same step.
	''' </summary>
	Private Sub E501_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E501.MouseUp
        ' Assigning Location raises the control's Move and LocationChanged events, so handlers on
        ' those run once per release.
        E501.Location = New System.Drawing.Point(E501.Location.X - 1, E501.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Worked case: E502 pressed at home (10, 10) sits at (11, 11), and this release returns it to
	''' (10, 10). A release with no press before it leaves it at (9, 9), and nothing here restores
	''' it later.
	''' </summary>
	Private Sub E502_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E502.MouseUp
        ' Both reads of E502.Location see the same value, because nothing runs between them on the
        ' UI thread.
        E502.Location = New System.Drawing.Point(E502.Location.X - 1, E502.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' A control that gets a button press captures the mouse. MouseUp therefore comes back to E503
	''' even when the pointer is let go outside it, and the step still happens.
	''' </summary>
	Private Sub E503_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E503.MouseUp
        ' X and Y are Integer and the Point constructor takes Integer, so no conversion happens
        ' here despite Option Strict Off.
        E503.Location = New System.Drawing.Point(E503.Location.X - 1, E503.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' The tests reach this handler by invoking OnMouseUp on E504 through reflection, with no real
	''' pointer input, so only the Handles clause has to be right for it to run.
	''' </summary>
	Private Sub E504_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E504.MouseUp
        E504.Location = New System.Drawing.Point(E504.Location.X - 1, E504.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' No bounds are checked. A tile at (0, 0) goes to (-1, -1) and loses one pixel column and row
	''' past its parent's top-left corner.
	''' </summary>
	Private Sub E505_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E505.MouseUp
        E505.Location = New System.Drawing.Point(E505.Location.X - 1, E505.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' The tests derive each tile's character by reading its name as hexadecimal, so E506 must keep
	''' a name that parses that way. This handler itself does not depend on the name's value.
	''' </summary>
	Private Sub E506_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E506.MouseUp
        E506.Location = New System.Drawing.Point(E506.Location.X - 1, E506.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Each handler here moves only its own control, so releases on different tiles never add up on
	''' one tile.
	''' </summary>
	Private Sub E507_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E507.MouseUp
        E507.Location = New System.Drawing.Point(E507.Location.X - 1, E507.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Because the step is relative, unmatched releases accumulate. Three releases on E508 with no
	''' press leave it three pixels up and three left of where it started.
	''' </summary>
	Private Sub E508_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E508.MouseUp
        E508.Location = New System.Drawing.Point(E508.Location.X - 1, E508.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Without this Handles clause, the tests would find E509 still one pixel down and right after
	''' release, since nothing else in this file moves it back.
	''' </summary>
	Private Sub E509_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E509.MouseUp
        E509.Location = New System.Drawing.Point(E509.Location.X - 1, E509.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' If code moves E50A between press and release, the release still subtracts one pixel from
	''' wherever it is then, not from the press position.
	''' </summary>
	Private Sub E50A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50A.MouseUp
        E50A.Location = New System.Drawing.Point(E50A.Location.X - 1, E50A.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' The MouseEventArgs also carries Clicks and Delta; neither affects this step.
	''' </summary>
	Private Sub E50B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50B.MouseUp
        E50B.Location = New System.Drawing.Point(E50B.Location.X - 1, E50B.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Example: E50C at (120, 48) ends at (119, 47).
	''' </summary>
	Private Sub E50C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50C.MouseUp
        E50C.Location = New System.Drawing.Point(E50C.Location.X - 1, E50C.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Holding Ctrl, as the clipboard test does for clicks, makes no difference here, because
	''' modifier keys are not read.
	''' </summary>
	Private Sub E50D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50D.MouseUp
        E50D.Location = New System.Drawing.Point(E50D.Location.X - 1, E50D.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' A disabled E50E receives no mouse events, so it does not move on release.
	''' </summary>
	Private Sub E50E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50E.MouseUp
        E50E.Location = New System.Drawing.Point(E50E.Location.X - 1, E50E.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' The handler is Private, so code outside Form1 can move E50F only by raising MouseUp or by
	''' setting Location itself.
	''' </summary>
	Private Sub E50F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E50F.MouseUp
        E50F.Location = New System.Drawing.Point(E50F.Location.X - 1, E50F.Location.Y - 1)
	End Sub
	
	Private Sub E510_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E510.MouseUp
        E510.Location = New System.Drawing.Point(E510.Location.X - 1, E510.Location.Y - 1)
	End Sub
	
	Private Sub E511_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E511.MouseUp
        E511.Location = New System.Drawing.Point(E511.Location.X - 1, E511.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' This runs on release, so a drag over E512 ends with the same one-pixel step; the distance
	''' dragged is not applied.
	''' </summary>
	Private Sub E512_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E512.MouseUp
        E512.Location = New System.Drawing.Point(E512.Location.X - 1, E512.Location.Y - 1)
	End Sub
	
	Private Sub E513_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E513.MouseUp
        E513.Location = New System.Drawing.Point(E513.Location.X - 1, E513.Location.Y - 1)
	End Sub
	
	Private Sub E514_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E514.MouseUp
        E514.Location = New System.Drawing.Point(E514.Location.X - 1, E514.Location.Y - 1)
	End Sub
	
	Private Sub E515_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E515.MouseUp
        E515.Location = New System.Drawing.Point(E515.Location.X - 1, E515.Location.Y - 1)
	End Sub
	
	Private Sub E516_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E516.MouseUp
        E516.Location = New System.Drawing.Point(E516.Location.X - 1, E516.Location.Y - 1)
	End Sub
	
	Private Sub E517_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E517.MouseUp
        E517.Location = New System.Drawing.Point(E517.Location.X - 1, E517.Location.Y - 1)
	End Sub
	
	Private Sub E518_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E518.MouseUp
        E518.Location = New System.Drawing.Point(E518.Location.X - 1, E518.Location.Y - 1)
	End Sub
	
	Private Sub E519_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E519.MouseUp
        E519.Location = New System.Drawing.Point(E519.Location.X - 1, E519.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' The test loop checks E51A like every other tile: at home plus (1, 1) while pressed, and
	''' exactly at home after release.
	''' </summary>
	Private Sub E51A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51A.MouseUp
        E51A.Location = New System.Drawing.Point(E51A.Location.X - 1, E51A.Location.Y - 1)
	End Sub
	
	Private Sub E51B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51B.MouseUp
        E51B.Location = New System.Drawing.Point(E51B.Location.X - 1, E51B.Location.Y - 1)
	End Sub
	
	Private Sub E51C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51C.MouseUp
        E51C.Location = New System.Drawing.Point(E51C.Location.X - 1, E51C.Location.Y - 1)
	End Sub
	
	Private Sub E51D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51D.MouseUp
        E51D.Location = New System.Drawing.Point(E51D.Location.X - 1, E51D.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Two MouseUp events for one press, for example two Raise calls in a test, would leave E51E
	''' one pixel up and left of home.
	''' </summary>
	Private Sub E51E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51E.MouseUp
        E51E.Location = New System.Drawing.Point(E51E.Location.X - 1, E51E.Location.Y - 1)
	End Sub
	
	Private Sub E51F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E51F.MouseUp
        E51F.Location = New System.Drawing.Point(E51F.Location.X - 1, E51F.Location.Y - 1)
	End Sub
	
	Private Sub E520_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E520.MouseUp
        E520.Location = New System.Drawing.Point(E520.Location.X - 1, E520.Location.Y - 1)
	End Sub
	
	Private Sub E521_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E521.MouseUp
        E521.Location = New System.Drawing.Point(E521.Location.X - 1, E521.Location.Y - 1)
	End Sub
	
	Private Sub E522_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E522.MouseUp
        E522.Location = New System.Drawing.Point(E522.Location.X - 1, E522.Location.Y - 1)
	End Sub
	
	Private Sub E523_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E523.MouseUp
        E523.Location = New System.Drawing.Point(E523.Location.X - 1, E523.Location.Y - 1)
	End Sub
	
	Private Sub E524_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E524.MouseUp
        E524.Location = New System.Drawing.Point(E524.Location.X - 1, E524.Location.Y - 1)
	End Sub
	
	Private Sub E525_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E525.MouseUp
        E525.Location = New System.Drawing.Point(E525.Location.X - 1, E525.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' E526 follows the same rule. Changing the step size here alone would make this the only tile
	''' that fails the press-then-release check.
	''' </summary>
	Private Sub E526_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E526.MouseUp
        E526.Location = New System.Drawing.Point(E526.Location.X - 1, E526.Location.Y - 1)
	End Sub
	
	Private Sub E527_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E527.MouseUp
        E527.Location = New System.Drawing.Point(E527.Location.X - 1, E527.Location.Y - 1)
	End Sub
	
	Private Sub E528_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E528.MouseUp
        E528.Location = New System.Drawing.Point(E528.Location.X - 1, E528.Location.Y - 1)
	End Sub
	
	Private Sub E529_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E529.MouseUp
        E529.Location = New System.Drawing.Point(E529.Location.X - 1, E529.Location.Y - 1)
	End Sub
	
	Private Sub E52A_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52A.MouseUp
        E52A.Location = New System.Drawing.Point(E52A.Location.X - 1, E52A.Location.Y - 1)
	End Sub
	
	Private Sub E52B_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52B.MouseUp
        E52B.Location = New System.Drawing.Point(E52B.Location.X - 1, E52B.Location.Y - 1)
	End Sub
	
	Private Sub E52C_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52C.MouseUp
        E52C.Location = New System.Drawing.Point(E52C.Location.X - 1, E52C.Location.Y - 1)
	End Sub
	
	Private Sub E52D_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52D.MouseUp
        E52D.Location = New System.Drawing.Point(E52D.Location.X - 1, E52D.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' Releases are handled one at a time on the UI thread, so a second release on E52E always
	''' starts from the position the first one set.
	''' </summary>
	Private Sub E52E_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52E.MouseUp
        E52E.Location = New System.Drawing.Point(E52E.Location.X - 1, E52E.Location.Y - 1)
	End Sub
	
	Private Sub E52F_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E52F.MouseUp
        E52F.Location = New System.Drawing.Point(E52F.Location.X - 1, E52F.Location.Y - 1)
	End Sub
	
	Private Sub E530_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E530.MouseUp
        E530.Location = New System.Drawing.Point(E530.Location.X - 1, E530.Location.Y - 1)
	End Sub
	
	Private Sub E531_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E531.MouseUp
        E531.Location = New System.Drawing.Point(E531.Location.X - 1, E531.Location.Y - 1)
	End Sub
	
	Private Sub E532_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E532.MouseUp
        E532.Location = New System.Drawing.Point(E532.Location.X - 1, E532.Location.Y - 1)
	End Sub
	
	Private Sub E533_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E533.MouseUp
        E533.Location = New System.Drawing.Point(E533.Location.X - 1, E533.Location.Y - 1)
	End Sub
	
	Private Sub E534_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E534.MouseUp
        E534.Location = New System.Drawing.Point(E534.Location.X - 1, E534.Location.Y - 1)
	End Sub
	
	Private Sub E535_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E535.MouseUp
        E535.Location = New System.Drawing.Point(E535.Location.X - 1, E535.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' E536 is moved even if the release ends a click that copied its character, since Click and
	''' MouseUp are separate handlers on the same control.
	''' </summary>
	Private Sub E536_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E536.MouseUp
        E536.Location = New System.Drawing.Point(E536.Location.X - 1, E536.Location.Y - 1)
	End Sub
	
	''' <summary>
	''' To add a tile, copy this pattern with the new name in the Handles clause and in all three
	''' references, keeping the step opposite to the press offset.
	''' </summary>
	Private Sub E537_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E537.MouseUp
        E537.Location = New System.Drawing.Point(E537.Location.X - 1, E537.Location.Y - 1)
	End Sub
End Class
