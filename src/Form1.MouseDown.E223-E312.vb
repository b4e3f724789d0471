' Gives a set of form controls a pressed look by nudging each one a pixel down and to the right
' when a mouse button goes down on it. Every handler is bound to exactly one control through its
' Handles clause and works only on that control, so the handlers share no state and need no call
' order. The shift builds up with each press, because nothing in these handlers moves a control
' back.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause compiles only if E223 is a WithEvents field of Form1, so renaming or
    ''' removing that control means changing this handler too.
    ''' </summary>
    Private Sub E223_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E223.MouseDown
        ' Location is a Point structure, so it is read as a copy and a new Point must be assigned;
        ' setting Location.X directly is rejected as an expression that is a value. Example: a
        ' control at (10, 20) moves to (11, 21) after one press and to (13, 23) after three.
        E223.Location = New Point(E223.Location.X + 1, E223.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' e.Button is never checked, so left, right and middle presses all move E224 by the same
    ''' pixel.
    ''' </summary>
    Private Sub E224_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E224.MouseDown
        ' X and Y both grow by exactly 1, so the control moves diagonally and keeps its size.
        ' Location is measured in the parent's client coordinates, so the move is relative to
        ' whatever container holds E224.
        E224.Location = New Point(E224.Location.X + 1, E224.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' sender is ignored; the control to move is named directly, which is why each control needs
    ''' its own handler here rather than one shared routine.
    ''' </summary>
    Private Sub E225_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E225.MouseDown
        ' Assigning Location moves the control on screen right away and raises its Move and
        ' LocationChanged events, so any handler on those events also runs once per press.
        E225.Location = New Point(E225.Location.X + 1, E225.Location.Y + 1)
    End Sub

    Private Sub E226_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E226.MouseDown
        E226.Location = New Point(E226.Location.X + 1, E226.Location.Y + 1)
    End Sub

    Private Sub E227_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E227.MouseDown
        E227.Location = New Point(E227.Location.X + 1, E227.Location.Y + 1)
    End Sub

    Private Sub E228_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E228.MouseDown
        E228.Location = New Point(E228.Location.X + 1, E228.Location.Y + 1)
    End Sub

    Private Sub E229_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E229.MouseDown
        E229.Location = New Point(E229.Location.X + 1, E229.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' From here the controls have hex-style suffixes, such as E22A to E22F, and each still gets
    ''' its own copy of the same one-line handler.
    ''' </summary>
    Private Sub E22A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22A.MouseDown
        ' The new position is computed from the current Location at the moment of the press, so
        ' the offset adds up rather than being taken from a fixed starting point.
        E22A.Location = New Point(E22A.Location.X + 1, E22A.Location.Y + 1)
    End Sub

    Private Sub E22B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22B.MouseDown
        E22B.Location = New Point(E22B.Location.X + 1, E22B.Location.Y + 1)
    End Sub

    Private Sub E22C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22C.MouseDown
        E22C.Location = New Point(E22C.Location.X + 1, E22C.Location.Y + 1)
    End Sub

    Private Sub E22D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22D.MouseDown
        E22D.Location = New Point(E22D.Location.X + 1, E22D.Location.Y + 1)
    End Sub

    Private Sub E22E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22E.MouseDown
        E22E.Location = New Point(E22E.Location.X + 1, E22E.Location.Y + 1)
    End Sub

    Private Sub E22F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E22F.MouseDown
        E22F.Location = New Point(E22F.Location.X + 1, E22F.Location.Y + 1)
    End Sub

    Private Sub E230_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E230.MouseDown
        E230.Location = New Point(E230.Location.X + 1, E230.Location.Y + 1)
    End Sub

    Private Sub E231_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E231.MouseDown
        E231.Location = New Point(E231.Location.X + 1, E231.Location.Y + 1)
    End Sub

    Private Sub E232_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E232.MouseDown
        E232.Location = New Point(E232.Location.X + 1, E232.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Only MouseDown is handled in this class, so holding the button down or dragging gives no
    ''' further movement; one press always means one pixel each way.
    ''' </summary>
    Private Sub E233_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E233.MouseDown
        ' Example: E233 at (0, 0) moves to (5, 5) after five presses. A repeated press therefore
        ' pushes a control further each time, and it can slide over its neighbours.
        E233.Location = New Point(E233.Location.X + 1, E233.Location.Y + 1)
    End Sub

    Private Sub E234_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E234.MouseDown
        E234.Location = New Point(E234.Location.X + 1, E234.Location.Y + 1)
    End Sub

    Private Sub E235_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E235.MouseDown
        E235.Location = New Point(E235.Location.X + 1, E235.Location.Y + 1)
    End Sub

    Private Sub E236_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E236.MouseDown
        E236.Location = New Point(E236.Location.X + 1, E236.Location.Y + 1)
    End Sub

    Private Sub E237_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E237.MouseDown
        E237.Location = New Point(E237.Location.X + 1, E237.Location.Y + 1)
    End Sub

    Private Sub E238_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E238.MouseDown
        E238.Location = New Point(E238.Location.X + 1, E238.Location.Y + 1)
    End Sub

    Private Sub E239_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E239.MouseDown
        E239.Location = New Point(E239.Location.X + 1, E239.Location.Y + 1)
    End Sub

    Private Sub E23A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23A.MouseDown
        E23A.Location = New Point(E23A.Location.X + 1, E23A.Location.Y + 1)
    End Sub

    Private Sub E23B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23B.MouseDown
        E23B.Location = New Point(E23B.Location.X + 1, E23B.Location.Y + 1)
    End Sub

    Private Sub E23C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23C.MouseDown
        E23C.Location = New Point(E23C.Location.X + 1, E23C.Location.Y + 1)
    End Sub

    Private Sub E23D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23D.MouseDown
        E23D.Location = New Point(E23D.Location.X + 1, E23D.Location.Y + 1)
    End Sub

    Private Sub E23E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23E.MouseDown
        E23E.Location = New Point(E23E.Location.X + 1, E23E.Location.Y + 1)
    End Sub

    Private Sub E23F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E23F.MouseDown
        E23F.Location = New Point(E23F.Location.X + 1, E23F.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Each control in the range E240 to E24F follows the same pattern, so changing the step size
    ''' means editing every handler by hand.
    ''' </summary>
    Private Sub E240_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E240.MouseDown
        ' X + 1 is Integer arithmetic, and with VB's default overflow checking it would throw at
        ' Int32.MaxValue, a value no real layout comes near.
        E240.Location = New Point(E240.Location.X + 1, E240.Location.Y + 1)
    End Sub

    Private Sub E241_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E241.MouseDown
        E241.Location = New Point(E241.Location.X + 1, E241.Location.Y + 1)
    End Sub

    Private Sub E242_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E242.MouseDown
        E242.Location = New Point(E242.Location.X + 1, E242.Location.Y + 1)
    End Sub

    Private Sub E243_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E243.MouseDown
        E243.Location = New Point(E243.Location.X + 1, E243.Location.Y + 1)
    End Sub

    Private Sub E244_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E244.MouseDown
        E244.Location = New Point(E244.Location.X + 1, E244.Location.Y + 1)
    End Sub

    Private Sub E245_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E245.MouseDown
        E245.Location = New Point(E245.Location.X + 1, E245.Location.Y + 1)
    End Sub

    Private Sub E246_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E246.MouseDown
        E246.Location = New Point(E246.Location.X + 1, E246.Location.Y + 1)
    End Sub

    Private Sub E247_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E247.MouseDown
        E247.Location = New Point(E247.Location.X + 1, E247.Location.Y + 1)
    End Sub

    Private Sub E248_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E248.MouseDown
        E248.Location = New Point(E248.Location.X + 1, E248.Location.Y + 1)
    End Sub

    Private Sub E249_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E249.MouseDown
        E249.Location = New Point(E249.Location.X + 1, E249.Location.Y + 1)
    End Sub

    Private Sub E24A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24A.MouseDown
        E24A.Location = New Point(E24A.Location.X + 1, E24A.Location.Y + 1)
    End Sub

    Private Sub E24B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24B.MouseDown
        E24B.Location = New Point(E24B.Location.X + 1, E24B.Location.Y + 1)
    End Sub

    Private Sub E24C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24C.MouseDown
        E24C.Location = New Point(E24C.Location.X + 1, E24C.Location.Y + 1)
    End Sub

    Private Sub E24D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24D.MouseDown
        E24D.Location = New Point(E24D.Location.X + 1, E24D.Location.Y + 1)
    End Sub

    Private Sub E24E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24E.MouseDown
        E24E.Location = New Point(E24E.Location.X + 1, E24E.Location.Y + 1)
    End Sub

    Private Sub E24F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E24F.MouseDown
        E24F.Location = New Point(E24F.Location.X + 1, E24F.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' The same rule holds from E250 to E253: each handler touches only its own control, so
    ''' pressing one control never moves another.
    ''' </summary>
    Private Sub E250_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E250.MouseDown
        ' Layout features such as docking or anchoring can reposition the control again after this
        ' assignment, so whether the shift stays visible depends on how E250 is laid out.
        E250.Location = New Point(E250.Location.X + 1, E250.Location.Y + 1)
    End Sub

    Private Sub E251_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E251.MouseDown
        E251.Location = New Point(E251.Location.X + 1, E251.Location.Y + 1)
    End Sub

    Private Sub E252_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E252.MouseDown
        E252.Location = New Point(E252.Location.X + 1, E252.Location.Y + 1)
    End Sub

    Private Sub E253_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E253.MouseDown
        E253.Location = New Point(E253.Location.X + 1, E253.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' The handlers jump from E253 to E301, and each name in the second range likewise needs a
    ''' WithEvents field of the same name on the form.
    ''' </summary>
    Private Sub E301_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E301.MouseDown
        ' Same one-pixel diagonal step as above: a control at (100, 50) ends at (101, 51), read
        ' and written in its parent's client coordinates.
        E301.Location = New Point(E301.Location.X + 1, E301.Location.Y + 1)
    End Sub

    Private Sub E302_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E302.MouseDown
        E302.Location = New Point(E302.Location.X + 1, E302.Location.Y + 1)
    End Sub

    Private Sub E303_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E303.MouseDown
        E303.Location = New Point(E303.Location.X + 1, E303.Location.Y + 1)
    End Sub

    Private Sub E304_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E304.MouseDown
        E304.Location = New Point(E304.Location.X + 1, E304.Location.Y + 1)
    End Sub

    Private Sub E305_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E305.MouseDown
        E305.Location = New Point(E305.Location.X + 1, E305.Location.Y + 1)
    End Sub

    Private Sub E306_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E306.MouseDown
        E306.Location = New Point(E306.Location.X + 1, E306.Location.Y + 1)
    End Sub

    Private Sub E307_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E307.MouseDown
        E307.Location = New Point(E307.Location.X + 1, E307.Location.Y + 1)
    End Sub

    Private Sub E308_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E308.MouseDown
        E308.Location = New Point(E308.Location.X + 1, E308.Location.Y + 1)
    End Sub

    Private Sub E309_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E309.MouseDown
        E309.Location = New Point(E309.Location.X + 1, E309.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Handlers run on the UI thread as the press is dispatched, so the Location change happens
    ''' before any later event is handled and needs no locking.
    ''' </summary>
    Private Sub E30A_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30A.MouseDown
        ' The new Point is built from two reads of Location, which return the same values because
        ' nothing else runs on this thread between them.
        E30A.Location = New Point(E30A.Location.X + 1, E30A.Location.Y + 1)
    End Sub

    Private Sub E30B_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30B.MouseDown
        E30B.Location = New Point(E30B.Location.X + 1, E30B.Location.Y + 1)
    End Sub

    Private Sub E30C_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30C.MouseDown
        E30C.Location = New Point(E30C.Location.X + 1, E30C.Location.Y + 1)
    End Sub

    Private Sub E30D_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30D.MouseDown
        E30D.Location = New Point(E30D.Location.X + 1, E30D.Location.Y + 1)
    End Sub

    Private Sub E30E_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30E.MouseDown
        E30E.Location = New Point(E30E.Location.X + 1, E30E.Location.Y + 1)
    End Sub

    Private Sub E30F_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E30F.MouseDown
        E30F.Location = New Point(E30F.Location.X + 1, E30F.Location.Y + 1)
    End Sub

    Private Sub E310_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E310.MouseDown
        E310.Location = New Point(E310.Location.X + 1, E310.Location.Y + 1)
    End Sub

    Private Sub E311_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E311.MouseDown
        E311.Location = New Point(E311.Location.X + 1, E311.Location.Y + 1)
    End Sub

    ''' <summary>
    ''' Last handler in the set; a control added to this group needs its own handler of this form,
    ''' or it will not move when pressed.
    ''' </summary>
    Private Sub E312_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles E312.MouseDown
        ' Like every handler above, this leaves E312 shifted by (1, 1) for each press, with no
        ' upper limit on how far repeated presses can push it.
        E312.Location = New Point(E312.Location.X + 1, E312.Location.Y + 1)
    End Sub
End Class
