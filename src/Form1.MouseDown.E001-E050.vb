' Gives a set of controls a pressed look by moving each one a single pixel right and down the
' moment a mouse button goes down on it. Each handler is bound through its Handles clause to one
' control and moves only that control. The handlers share no state, so they can fire in any order.
' The shift is taken from the control's current Location, not from a saved starting point, so the
' offsets add up: every press adds another pixel on both axes. A control only returns to its
' resting place if an opposite move of the same size follows each press.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler never reads sender or e. Any mouse button, including right and middle, shifts
    ''' the control, and each press of a double-click counts separately and adds its own pixel.
    ''' </summary>
    Private Sub E001_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E001.MouseDown
        ' Location returns a Point structure by value, so its X and Y cannot be set one at a time.
        ' A new Point is built from the old coordinates and assigned back. For example, a control
        ' at (40, 25) moves to (41, 26) after one press and to (42, 27) after a second press with
        ' no move back in between.
        E001.Location = New System.Drawing.Point(E001.Location.X + 1, E001.Location.Y + 1)
    End Sub
    ''' <summary>
    ''' The Handles clause binds this method to E002's MouseDown event, which requires E002 to be
    ''' declared WithEvents in Form1. Renaming the control without changing the name here stops the
    ''' project from compiling.
    ''' </summary>
    Private Sub E002_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E002.MouseDown
        ' Each handler names its own control instead of casting sender. When a handler is copied
        ' for another control, the name must change in the Handles clause and at every spot in the
        ' body; otherwise pressing one control moves a different one.
        E002.Location = New System.Drawing.Point(E002.Location.X + 1, E002.Location.Y + 1)
    End Sub
    Private Sub E003_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E003.MouseDown
        ' Setting Location raises the control's Move and LocationChanged events and repaints it at
        ' the new place. Anything subscribed to those events therefore also runs on every press.
        E003.Location = New System.Drawing.Point(E003.Location.X + 1, E003.Location.Y + 1)
    End Sub
    Private Sub E004_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E004.MouseDown
        ' X and Y are Integer values. With Visual Basic's default overflow checking, adding 1 at
        ' Integer.MaxValue throws OverflowException instead of wrapping. Ordinary form coordinates
        ' stay far below that limit.
        E004.Location = New System.Drawing.Point(E004.Location.X + 1, E004.Location.Y + 1)
    End Sub
    Private Sub E005_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E005.MouseDown
        ' The shift is applied on the press itself, before anything is known about the release. It
        ' stays applied even when the user drags off the control and lets go somewhere else.
        E005.Location = New System.Drawing.Point(E005.Location.X + 1, E005.Location.Y + 1)
    End Sub
    Private Sub E006_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E006.MouseDown
        E006.Location = New System.Drawing.Point(E006.Location.X + 1, E006.Location.Y + 1)
    End Sub
    Private Sub E007_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E007.MouseDown
        ' Windows Forms captures the mouse for the control on a button press. The matching release
        ' is still delivered to this control, even though it has moved by a pixel under the
        ' cursor.
        E007.Location = New System.Drawing.Point(E007.Location.X + 1, E007.Location.Y + 1)
    End Sub
    Private Sub E008_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E008.MouseDown
        E008.Location = New System.Drawing.Point(E008.Location.X + 1, E008.Location.Y + 1)
    End Sub
    Private Sub E009_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E009.MouseDown
        ' The coordinates in e were measured before the move. Relative to the control's new
        ' position, the cursor sits one pixel further up and left than e.X and e.Y report.
        E009.Location = New System.Drawing.Point(E009.Location.X + 1, E009.Location.Y + 1)
    End Sub
    Private Sub E00A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E00A.MouseDown
        E00A.Location = New System.Drawing.Point(E00A.Location.X + 1, E00A.Location.Y + 1)
    End Sub
    Private Sub E00B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E00B.MouseDown
        E00B.Location = New System.Drawing.Point(E00B.Location.X + 1, E00B.Location.Y + 1)
    End Sub
    Private Sub E00C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E00C.MouseDown
        E00C.Location = New System.Drawing.Point(E00C.Location.X + 1, E00C.Location.Y + 1)
    End Sub
    Private Sub E00D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E00D.MouseDown
        E00D.Location = New System.Drawing.Point(E00D.Location.X + 1, E00D.Location.Y + 1)
    End Sub

#Region " E00 Emotive unicode "
    '-----------------------------------------------------------------------------------------------------------
    'E00E handles the image click and changes the position

    ' The following section replicates the button click effect

    Private Sub E00E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E00E.MouseDown
        ' Qualifying the control with Me, as the handlers from here on do, refers to the same form
        ' field as the unqualified names above. Both styles behave identically.
        Me.E00E.Location = New System.Drawing.Point(Me.E00E.Location.X + 1, Me.E00E.Location.Y + 1)
    End Sub

    Private Sub E00F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E00F.MouseDown
        ' Moving right and down can make the control overlap a neighbour placed flush against it.
        ' Which one is drawn on top depends on z-order, and this assignment does not change
        ' z-order.
        Me.E00F.Location = New System.Drawing.Point(Me.E00F.Location.X + 1, Me.E00F.Location.Y + 1)
    End Sub


    ''' <summary>
    ''' Nothing clamps the new position. A control already touching the right or bottom edge of its
    ''' container is pushed partly outside, and its last pixel column and row are clipped.
    ''' </summary>
    Private Sub E010_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E010.MouseDown
        Me.E010.Location = New System.Drawing.Point(Me.E010.Location.X + 1, Me.E010.Location.Y + 1)
    End Sub

    Private Sub E011_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E011.MouseDown
        Me.E011.Location = New System.Drawing.Point(Me.E011.Location.X + 1, Me.E011.Location.Y + 1)
    End Sub

    Private Sub E012_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E012.MouseDown
        ' A disabled control raises no MouseDown, so it keeps its place when clicked. Only
        ' enabled, visible controls can be shifted this way.
        Me.E012.Location = New System.Drawing.Point(Me.E012.Location.X + 1, Me.E012.Location.Y + 1)
    End Sub

    Private Sub E013_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E013.MouseDown
        Me.E013.Location = New System.Drawing.Point(Me.E013.Location.X + 1, Me.E013.Location.Y + 1)
    End Sub

    Private Sub E014_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E014.MouseDown
        Me.E014.Location = New System.Drawing.Point(Me.E014.Location.X + 1, Me.E014.Location.Y + 1)
    End Sub

    Private Sub E015_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E015.MouseDown
        Me.E015.Location = New System.Drawing.Point(Me.E015.Location.X + 1, Me.E015.Location.Y + 1)
    End Sub

    Private Sub E016_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E016.MouseDown
        Me.E016.Location = New System.Drawing.Point(Me.E016.Location.X + 1, Me.E016.Location.Y + 1)
    End Sub

    Private Sub E017_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E017.MouseDown
        ' Calling one of these handlers directly from code, with any sender and e, moves the named
        ' control exactly as a real press would, since neither argument is used.
        Me.E017.Location = New System.Drawing.Point(Me.E017.Location.X + 1, Me.E017.Location.Y + 1)
    End Sub

    Private Sub E018_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E018.MouseDown
        Me.E018.Location = New System.Drawing.Point(Me.E018.Location.X + 1, Me.E018.Location.Y + 1)
    End Sub

    Private Sub E019_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E019.MouseDown
        Me.E019.Location = New System.Drawing.Point(Me.E019.Location.X + 1, Me.E019.Location.Y + 1)
    End Sub

    Private Sub E01A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E01A.MouseDown
        Me.E01A.Location = New System.Drawing.Point(Me.E01A.Location.X + 1, Me.E01A.Location.Y + 1)
    End Sub

    Private Sub E01B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E01B.MouseDown
        Me.E01B.Location = New System.Drawing.Point(Me.E01B.Location.X + 1, Me.E01B.Location.Y + 1)
    End Sub

    Private Sub E01C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E01C.MouseDown
        Me.E01C.Location = New System.Drawing.Point(Me.E01C.Location.X + 1, Me.E01C.Location.Y + 1)
    End Sub

    Private Sub E01D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E01D.MouseDown
        Me.E01D.Location = New System.Drawing.Point(Me.E01D.Location.X + 1, Me.E01D.Location.Y + 1)
    End Sub

    Private Sub E01E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E01E.MouseDown
        Me.E01E.Location = New System.Drawing.Point(Me.E01E.Location.X + 1, Me.E01E.Location.Y + 1)
    End Sub

    Private Sub E01F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E01F.MouseDown
        Me.E01F.Location = New System.Drawing.Point(Me.E01F.Location.X + 1, Me.E01F.Location.Y + 1)
    End Sub

    Private Sub E020_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E020.MouseDown
        ' Each control keeps its own offset. Pressing this one three times leaves it three pixels
        ' right and three down from where it started, while an unpressed neighbour stays where it
        ' was.
        Me.E020.Location = New System.Drawing.Point(Me.E020.Location.X + 1, Me.E020.Location.Y + 1)
    End Sub


    Private Sub E021_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E021.MouseDown
        Me.E021.Location = New System.Drawing.Point(Me.E021.Location.X + 1, Me.E021.Location.Y + 1)
    End Sub

    Private Sub E022_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E022.MouseDown
        Me.E022.Location = New System.Drawing.Point(Me.E022.Location.X + 1, Me.E022.Location.Y + 1)
    End Sub

    Private Sub E023_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E023.MouseDown
        Me.E023.Location = New System.Drawing.Point(Me.E023.Location.X + 1, Me.E023.Location.Y + 1)
    End Sub

    Private Sub E024_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E024.MouseDown
        Me.E024.Location = New System.Drawing.Point(Me.E024.Location.X + 1, Me.E024.Location.Y + 1)
    End Sub

    Private Sub E025_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E025.MouseDown
        Me.E025.Location = New System.Drawing.Point(Me.E025.Location.X + 1, Me.E025.Location.Y + 1)
    End Sub

    Private Sub E026_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E026.MouseDown
        Me.E026.Location = New System.Drawing.Point(Me.E026.Location.X + 1, Me.E026.Location.Y + 1)
    End Sub

    Private Sub E027_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E027.MouseDown
        Me.E027.Location = New System.Drawing.Point(Me.E027.Location.X + 1, Me.E027.Location.Y + 1)
    End Sub

    Private Sub E028_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E028.MouseDown
        ' Windows Forms raises this event on the thread that created the form, so setting Location
        ' here needs no Invoke or other cross-thread marshalling.
        Me.E028.Location = New System.Drawing.Point(Me.E028.Location.X + 1, Me.E028.Location.Y + 1)
    End Sub

    Private Sub E029_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E029.MouseDown
        Me.E029.Location = New System.Drawing.Point(Me.E029.Location.X + 1, Me.E029.Location.Y + 1)
    End Sub

    Private Sub E02A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E02A.MouseDown
        Me.E02A.Location = New System.Drawing.Point(Me.E02A.Location.X + 1, Me.E02A.Location.Y + 1)
    End Sub

    Private Sub E02B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E02B.MouseDown
        Me.E02B.Location = New System.Drawing.Point(Me.E02B.Location.X + 1, Me.E02B.Location.Y + 1)
    End Sub

    Private Sub E02C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E02C.MouseDown
        Me.E02C.Location = New System.Drawing.Point(Me.E02C.Location.X + 1, Me.E02C.Location.Y + 1)
    End Sub

    Private Sub E02D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E02D.MouseDown
        Me.E02D.Location = New System.Drawing.Point(Me.E02D.Location.X + 1, Me.E02D.Location.Y + 1)
    End Sub

    Private Sub E02E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E02E.MouseDown
        Me.E02E.Location = New System.Drawing.Point(Me.E02E.Location.X + 1, Me.E02E.Location.Y + 1)
    End Sub

    Private Sub E02F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E02F.MouseDown
        Me.E02F.Location = New System.Drawing.Point(Me.E02F.Location.X + 1, Me.E02F.Location.Y + 1)
    End Sub

    Private Sub E030_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E030.MouseDown
        ' Any further handler on E030.MouseDown that also moves the control adds its shift to this
        ' one, giving more than one pixel per press.
        Me.E030.Location = New System.Drawing.Point(Me.E030.Location.X + 1, Me.E030.Location.Y + 1)
    End Sub

    Private Sub E031_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E031.MouseDown
        Me.E031.Location = New System.Drawing.Point(Me.E031.Location.X + 1, Me.E031.Location.Y + 1)
    End Sub

    Private Sub E032_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E032.MouseDown
        Me.E032.Location = New System.Drawing.Point(Me.E032.Location.X + 1, Me.E032.Location.Y + 1)
    End Sub

    Private Sub E033_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E033.MouseDown
        Me.E033.Location = New System.Drawing.Point(Me.E033.Location.X + 1, Me.E033.Location.Y + 1)
    End Sub

    Private Sub E034_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E034.MouseDown
        Me.E034.Location = New System.Drawing.Point(Me.E034.Location.X + 1, Me.E034.Location.Y + 1)
    End Sub

    Private Sub E035_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E035.MouseDown
        Me.E035.Location = New System.Drawing.Point(Me.E035.Location.X + 1, Me.E035.Location.Y + 1)
    End Sub

    Private Sub E036_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E036.MouseDown
        Me.E036.Location = New System.Drawing.Point(Me.E036.Location.X + 1, Me.E036.Location.Y + 1)
    End Sub

    Private Sub E037_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E037.MouseDown
        Me.E037.Location = New System.Drawing.Point(Me.E037.Location.X + 1, Me.E037.Location.Y + 1)
    End Sub

    Private Sub E038_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E038.MouseDown
        Me.E038.Location = New System.Drawing.Point(Me.E038.Location.X + 1, Me.E038.Location.Y + 1)
    End Sub

    Private Sub E039_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E039.MouseDown
        ' Five quick presses mean five calls. Unless each press is matched by a move back, a
        ' control at (10, 10) ends at (15, 15).
        Me.E039.Location = New System.Drawing.Point(Me.E039.Location.X + 1, Me.E039.Location.Y + 1)
    End Sub

    Private Sub E03A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E03A.MouseDown
        Me.E03A.Location = New System.Drawing.Point(Me.E03A.Location.X + 1, Me.E03A.Location.Y + 1)
    End Sub

    Private Sub E03B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E03B.MouseDown
        Me.E03B.Location = New System.Drawing.Point(Me.E03B.Location.X + 1, Me.E03B.Location.Y + 1)
    End Sub

    Private Sub E03C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E03C.MouseDown
        Me.E03C.Location = New System.Drawing.Point(Me.E03C.Location.X + 1, Me.E03C.Location.Y + 1)
    End Sub

    Private Sub E03D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E03D.MouseDown
        Me.E03D.Location = New System.Drawing.Point(Me.E03D.Location.X + 1, Me.E03D.Location.Y + 1)
    End Sub

    Private Sub E03E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E03E.MouseDown
        Me.E03E.Location = New System.Drawing.Point(Me.E03E.Location.X + 1, Me.E03E.Location.Y + 1)
    End Sub

    Private Sub E03F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E03F.MouseDown
        Me.E03F.Location = New System.Drawing.Point(Me.E03F.Location.X + 1, Me.E03F.Location.Y + 1)
    End Sub

    Private Sub E040_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E040.MouseDown
        Me.E040.Location = New System.Drawing.Point(Me.E040.Location.X + 1, Me.E040.Location.Y + 1)
    End Sub

    Private Sub E041_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E041.MouseDown
        Me.E041.Location = New System.Drawing.Point(Me.E041.Location.X + 1, Me.E041.Location.Y + 1)
    End Sub

    Private Sub E042_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E042.MouseDown
        ' Any code that later sets Location, Left, Top or Bounds from fixed values overwrites the
        ' pressed offset. The shifted position lasts only until such an assignment.
        Me.E042.Location = New System.Drawing.Point(Me.E042.Location.X + 1, Me.E042.Location.Y + 1)
    End Sub

    Private Sub E043_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E043.MouseDown
        Me.E043.Location = New System.Drawing.Point(Me.E043.Location.X + 1, Me.E043.Location.Y + 1)
    End Sub

    Private Sub E044_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E044.MouseDown
        Me.E044.Location = New System.Drawing.Point(Me.E044.Location.X + 1, Me.E044.Location.Y + 1)
    End Sub

    Private Sub E045_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E045.MouseDown
        Me.E045.Location = New System.Drawing.Point(Me.E045.Location.X + 1, Me.E045.Location.Y + 1)
    End Sub

    Private Sub E046_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E046.MouseDown
        Me.E046.Location = New System.Drawing.Point(Me.E046.Location.X + 1, Me.E046.Location.Y + 1)
    End Sub

    Private Sub E047_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E047.MouseDown
        Me.E047.Location = New System.Drawing.Point(Me.E047.Location.X + 1, Me.E047.Location.Y + 1)
    End Sub

    Private Sub E048_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E048.MouseDown
        Me.E048.Location = New System.Drawing.Point(Me.E048.Location.X + 1, Me.E048.Location.Y + 1)
    End Sub

    Private Sub E049_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E049.MouseDown
        Me.E049.Location = New System.Drawing.Point(Me.E049.Location.X + 1, Me.E049.Location.Y + 1)
    End Sub

    Private Sub E04A_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E04A.MouseDown
        Me.E04A.Location = New System.Drawing.Point(Me.E04A.Location.X + 1, Me.E04A.Location.Y + 1)
    End Sub

    Private Sub E04B_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E04B.MouseDown
        ' Keyboard activation such as Space or Enter raises no MouseDown. The pixel shift appears
        ' only for presses that arrive as mouse messages.
        Me.E04B.Location = New System.Drawing.Point(Me.E04B.Location.X + 1, Me.E04B.Location.Y + 1)
    End Sub

    Private Sub E04C_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E04C.MouseDown
        Me.E04C.Location = New System.Drawing.Point(Me.E04C.Location.X + 1, Me.E04C.Location.Y + 1)
    End Sub

    Private Sub E04D_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E04D.MouseDown
        Me.E04D.Location = New System.Drawing.Point(Me.E04D.Location.X + 1, Me.E04D.Location.Y + 1)
    End Sub

    Private Sub E04E_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E04E.MouseDown
        Me.E04E.Location = New System.Drawing.Point(Me.E04E.Location.X + 1, Me.E04E.Location.Y + 1)
    End Sub

    Private Sub E04F_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E04F.MouseDown
        Me.E04F.Location = New System.Drawing.Point(Me.E04F.Location.X + 1, Me.E04F.Location.Y + 1)
    End Sub

    Private Sub E050_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E050.MouseDown
        ' Every control in this set needs its own handler of the same shape, because each handler
        ' is bound to its control by name rather than through one shared method.
        Me.E050.Location = New System.Drawing.Point(Me.E050.Location.X + 1, Me.E050.Location.Y + 1)
    End Sub
#End Region

End Class
