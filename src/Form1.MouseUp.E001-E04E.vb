' Moves each of the controls E001 through E04E one pixel left and one pixel up whenever a mouse
' button is released over it. Every handler is bound to its own control through a Handles clause
' and touches only that control's Location. The handlers therefore share no state and can fire in
' any order. The offset is applied relative to wherever the control currently sits, so its net
' position after a click depends on any other code that moves the same control.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per button release over E001. The Handles clause wires it up when the form's
    ''' controls are created, which in Visual Basic needs E001 to be declared WithEvents. Neither
    ''' sender nor e is read, so a left, right or middle button release all give the same move.
    ''' </summary>
    Private Sub E001_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E001.MouseUp
        ' Location returns a copy of the Point structure, so changing Location.X on that copy
        ' would not move the control. A whole new Point is built and assigned instead. For
        ' example, a control at (120, 45) ends at (119, 44).
        E001.Location = New Point(E001.Location.X - 1, E001.Location.Y - 1)
    End Sub

    Private Sub E002_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E002.MouseUp
        ' Nothing in this handler restores the offset. Ten releases in a row with no other code
        ' moving E002 leave it ten pixels up and ten pixels left of where it started.
        E002.Location = New Point(E002.Location.X - 1, E002.Location.Y - 1)
    End Sub

    Private Sub E003_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E003.MouseUp
        ' Coordinates are in the client area of E003's parent container, not the screen. At (0, 0)
        ' the result is (-1, -1), and because no lower bound is checked the control begins to
        ' slide past the parent's top-left edge.
        E003.Location = New Point(E003.Location.X - 1, E003.Location.Y - 1)
    End Sub

    Private Sub E004_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E004.MouseUp
        ' Assigning a changed Location raises the control's Move and LocationChanged events, so
        ' any handler tied to those events on E004 runs as part of this release.
        E004.Location = New Point(E004.Location.X - 1, E004.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' MouseUp goes to the control that captured the mouse when the button was pressed. Releasing
    ''' the button after dragging off E005 still moves E005.
    ''' </summary>
    Private Sub E005_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E005.MouseUp
        E005.Location = New Point(E005.Location.X - 1, E005.Location.Y - 1)
    End Sub

    Private Sub E006_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E006.MouseUp
        ' If E006 is docked, its parent's layout decides its position and can undo this shift on
        ' the next layout pass.
        E006.Location = New Point(E006.Location.X - 1, E006.Location.Y - 1)
    End Sub

    Private Sub E007_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E007.MouseUp
        ' Both coordinates change in one assignment, so the control moves once, diagonally, rather
        ' than in two separate steps.
        E007.Location = New Point(E007.Location.X - 1, E007.Location.Y - 1)
    End Sub

    Private Sub E008_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E008.MouseUp
        E008.Location = New Point(E008.Location.X - 1, E008.Location.Y - 1)
    End Sub

    Private Sub E009_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E009.MouseUp
        E009.Location = New Point(E009.Location.X - 1, E009.Location.Y - 1)
    End Sub

    Private Sub E00A_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E00A.MouseUp
        E00A.Location = New Point(E00A.Location.X - 1, E00A.Location.Y - 1)
    End Sub

    Private Sub E00B_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E00B.MouseUp
        E00B.Location = New Point(E00B.Location.X - 1, E00B.Location.Y - 1)
    End Sub

    ''' <summary>
    ''' From here on the handlers split their signature over several lines with underscores and type
    ''' sender as Object. That is the same type as System.Object, so the binding and the behaviour
    ''' match the handlers above.
    ''' </summary>
    Private Sub E00C_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E00C.MouseUp

        ' Only E00C is touched, so a release over one control never moves a neighbour. Each
        ' control keeps its own accumulated offset.
        E00C.Location = New Point(E00C.Location.X - 1, E00C.Location.Y - 1)

    End Sub

    Private Sub E00D_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E00D.MouseUp

        E00D.Location = New Point(E00D.Location.X - 1, E00D.Location.Y - 1)

    End Sub

    Private Sub E00E_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E00E.MouseUp

        E00E.Location = New Point(E00E.Location.X - 1, E00E.Location.Y - 1)

    End Sub

    Private Sub E00F_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E00F.MouseUp

        E00F.Location = New Point(E00F.Location.X - 1, E00F.Location.Y - 1)

    End Sub

    Private Sub E010_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E010.MouseUp

        E010.Location = New Point(E010.Location.X - 1, E010.Location.Y - 1)

    End Sub

    Private Sub E011_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E011.MouseUp

        E011.Location = New Point(E011.Location.X - 1, E011.Location.Y - 1)

    End Sub

    Private Sub E012_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E012.MouseUp

        E012.Location = New Point(E012.Location.X - 1, E012.Location.Y - 1)

    End Sub

    Private Sub E013_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E013.MouseUp

        E013.Location = New Point(E013.Location.X - 1, E013.Location.Y - 1)

    End Sub

    Private Sub E014_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E014.MouseUp

        E014.Location = New Point(E014.Location.X - 1, E014.Location.Y - 1)

    End Sub

    Private Sub E015_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E015.MouseUp

        E015.Location = New Point(E015.Location.X - 1, E015.Location.Y - 1)

    End Sub

    Private Sub E016_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E016.MouseUp

        ' The total offset equals the number of releases since anything else last set E016's
        ' Location. For example, three releases starting from (50, 80) give (47, 77).
        E016.Location = New Point(E016.Location.X - 1, E016.Location.Y - 1)

    End Sub

    Private Sub E017_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E017.MouseUp

        E017.Location = New Point(E017.Location.X - 1, E017.Location.Y - 1)

    End Sub

    Private Sub E018_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E018.MouseUp

        E018.Location = New Point(E018.Location.X - 1, E018.Location.Y - 1)

    End Sub

    Private Sub E019_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E019.MouseUp

        ' The handler names E019 directly rather than going through sender. If another control's
        ' MouseUp were added to this Handles clause, that control would fire the handler, but E019
        ' would be the one that moves.
        E019.Location = New Point(E019.Location.X - 1, E019.Location.Y - 1)

    End Sub

    Private Sub E01A_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E01A.MouseUp

        E01A.Location = New Point(E01A.Location.X - 1, E01A.Location.Y - 1)

    End Sub

    Private Sub E01B_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E01B.MouseUp

        E01B.Location = New Point(E01B.Location.X - 1, E01B.Location.Y - 1)

    End Sub

    Private Sub E01C_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E01C.MouseUp

        E01C.Location = New Point(E01C.Location.X - 1, E01C.Location.Y - 1)

    End Sub

    Private Sub E01D_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E01D.MouseUp

        E01D.Location = New Point(E01D.Location.X - 1, E01D.Location.Y - 1)

    End Sub

    Private Sub E01E_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E01E.MouseUp

        E01E.Location = New Point(E01E.Location.X - 1, E01E.Location.Y - 1)

    End Sub

    Private Sub E01F_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E01F.MouseUp

        E01F.Location = New Point(E01F.Location.X - 1, E01F.Location.Y - 1)

    End Sub

    Private Sub E020_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E020.MouseUp

        E020.Location = New Point(E020.Location.X - 1, E020.Location.Y - 1)

    End Sub

    Private Sub E021_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E021.MouseUp

        E021.Location = New Point(E021.Location.X - 1, E021.Location.Y - 1)

    End Sub

    Private Sub E022_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E022.MouseUp

        E022.Location = New Point(E022.Location.X - 1, E022.Location.Y - 1)

    End Sub

    Private Sub E023_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E023.MouseUp

        E023.Location = New Point(E023.Location.X - 1, E023.Location.Y - 1)

    End Sub

    Private Sub E024_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E024.MouseUp

        E024.Location = New Point(E024.Location.X - 1, E024.Location.Y - 1)

    End Sub

    ''' <summary>
    ''' A double-click raises two MouseUp events, so E025 moves two pixels each way per
    ''' double-click. For example, it goes from (30, 30) to (28, 28).
    ''' </summary>
    Private Sub E025_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E025.MouseUp

        E025.Location = New Point(E025.Location.X - 1, E025.Location.Y - 1)

    End Sub

    Private Sub E026_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E026.MouseUp

        E026.Location = New Point(E026.Location.X - 1, E026.Location.Y - 1)

    End Sub

    Private Sub E027_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E027.MouseUp

        E027.Location = New Point(E027.Location.X - 1, E027.Location.Y - 1)

    End Sub

    Private Sub E028_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E028.MouseUp

        E028.Location = New Point(E028.Location.X - 1, E028.Location.Y - 1)

    End Sub

    Private Sub E029_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E029.MouseUp

        E029.Location = New Point(E029.Location.X - 1, E029.Location.Y - 1)

    End Sub

    Private Sub E02A_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E02A.MouseUp

        E02A.Location = New Point(E02A.Location.X - 1, E02A.Location.Y - 1)

    End Sub

    Private Sub E02B_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E02B.MouseUp

        E02B.Location = New Point(E02B.Location.X - 1, E02B.Location.Y - 1)

    End Sub

    Private Sub E02C_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E02C.MouseUp

        E02C.Location = New Point(E02C.Location.X - 1, E02C.Location.Y - 1)

    End Sub

    Private Sub E02D_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E02D.MouseUp

        E02D.Location = New Point(E02D.Location.X - 1, E02D.Location.Y - 1)

    End Sub

    Private Sub E02E_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E02E.MouseUp

        E02E.Location = New Point(E02E.Location.X - 1, E02E.Location.Y - 1)

    End Sub

    Private Sub E02F_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E02F.MouseUp

        E02F.Location = New Point(E02F.Location.X - 1, E02F.Location.Y - 1)

    End Sub

    Private Sub E030_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E030.MouseUp

        ' Each handler holds its own copy of the -1 offsets rather than sharing a constant. A
        ' change to the step size or direction has to be repeated in every handler here to keep
        ' the controls behaving alike.
        E030.Location = New Point(E030.Location.X - 1, E030.Location.Y - 1)

    End Sub

    Private Sub E031_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E031.MouseUp

        E031.Location = New Point(E031.Location.X - 1, E031.Location.Y - 1)

    End Sub

    Private Sub E032_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E032.MouseUp

        E032.Location = New Point(E032.Location.X - 1, E032.Location.Y - 1)

    End Sub

    Private Sub E033_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E033.MouseUp

        E033.Location = New Point(E033.Location.X - 1, E033.Location.Y - 1)

    End Sub

    Private Sub E034_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E034.MouseUp

        E034.Location = New Point(E034.Location.X - 1, E034.Location.Y - 1)

    End Sub

    Private Sub E035_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E035.MouseUp

        E035.Location = New Point(E035.Location.X - 1, E035.Location.Y - 1)

    End Sub

    Private Sub E036_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E036.MouseUp

        E036.Location = New Point(E036.Location.X - 1, E036.Location.Y - 1)

    End Sub

    Private Sub E037_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E037.MouseUp

        E037.Location = New Point(E037.Location.X - 1, E037.Location.Y - 1)

    End Sub

    Private Sub E038_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E038.MouseUp

        E038.Location = New Point(E038.Location.X - 1, E038.Location.Y - 1)

    End Sub

    Private Sub E039_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E039.MouseUp

        E039.Location = New Point(E039.Location.X - 1, E039.Location.Y - 1)

    End Sub

    Private Sub E03A_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E03A.MouseUp

        E03A.Location = New Point(E03A.Location.X - 1, E03A.Location.Y - 1)

    End Sub

    Private Sub E03B_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E03B.MouseUp

        E03B.Location = New Point(E03B.Location.X - 1, E03B.Location.Y - 1)

    End Sub

    Private Sub E03C_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E03C.MouseUp

        E03C.Location = New Point(E03C.Location.X - 1, E03C.Location.Y - 1)

    End Sub

    Private Sub E03D_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E03D.MouseUp

        E03D.Location = New Point(E03D.Location.X - 1, E03D.Location.Y - 1)

    End Sub


    Private Sub E03E_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E03E.MouseUp

        ' Moving E03E does not change its z-order. If the shift makes it overlap a sibling,
        ' whichever control was in front before stays in front.
        E03E.Location = New Point(E03E.Location.X - 1, E03E.Location.Y - 1)

    End Sub

    Private Sub E03F_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E03F.MouseUp

        E03F.Location = New Point(E03F.Location.X - 1, E03F.Location.Y - 1)

    End Sub

    Private Sub E040_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E040.MouseUp

        E040.Location = New Point(E040.Location.X - 1, E040.Location.Y - 1)

    End Sub

    Private Sub E041_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E041.MouseUp

        E041.Location = New Point(E041.Location.X - 1, E041.Location.Y - 1)

    End Sub

    Private Sub E042_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E042.MouseUp

        E042.Location = New Point(E042.Location.X - 1, E042.Location.Y - 1)

    End Sub

    Private Sub E043_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E043.MouseUp

        E043.Location = New Point(E043.Location.X - 1, E043.Location.Y - 1)

    End Sub

    Private Sub E044_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E044.MouseUp

        E044.Location = New Point(E044.Location.X - 1, E044.Location.Y - 1)

    End Sub

    Private Sub E045_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E045.MouseUp

        E045.Location = New Point(E045.Location.X - 1, E045.Location.Y - 1)

    End Sub

    Private Sub E046_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E046.MouseUp

        E046.Location = New Point(E046.Location.X - 1, E046.Location.Y - 1)

    End Sub

    Private Sub E047_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E047.MouseUp

        E047.Location = New Point(E047.Location.X - 1, E047.Location.Y - 1)

    End Sub

    Private Sub E048_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E048.MouseUp

        E048.Location = New Point(E048.Location.X - 1, E048.Location.Y - 1)

    End Sub

    Private Sub E049_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E049.MouseUp

        E049.Location = New Point(E049.Location.X - 1, E049.Location.Y - 1)

    End Sub

    Private Sub E04A_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E04A.MouseUp

        ' A disabled or hidden E04A receives no mouse input and so raises no MouseUp. Its position
        ' stays put until it is enabled and visible again.
        E04A.Location = New Point(E04A.Location.X - 1, E04A.Location.Y - 1)

    End Sub

    Private Sub E04B_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E04B.MouseUp

        E04B.Location = New Point(E04B.Location.X - 1, E04B.Location.Y - 1)

    End Sub

    Private Sub E04C_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E04C.MouseUp

        E04C.Location = New Point(E04C.Location.X - 1, E04C.Location.Y - 1)

    End Sub

    Private Sub E04D_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E04D.MouseUp

        E04D.Location = New Point(E04D.Location.X - 1, E04D.Location.Y - 1)

    End Sub

    Private Sub E04E_MouseUp(ByVal sender As Object, _
ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles E04E.MouseUp

        ' Giving another control this behaviour needs a handler of the same shape: its own Handles
        ' clause, a control declared WithEvents, and both offsets written out against that
        ' control's current Location.
        E04E.Location = New Point(E04E.Location.X - 1, E04E.Location.Y - 1)

    End Sub

End Class
