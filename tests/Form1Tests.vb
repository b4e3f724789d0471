Imports System.Reflection

' Drives the real Form1 on the X display named by DISPLAY. Events are raised through each
' control's own OnClick / OnMouseDown / OnMouseUp, so the form's Handles clauses run.
Public Class Form1Tests

    ''' <summary>
    ''' Show, Activate and one DoEvents let the form finish loading before a test looks.
    ''' StartEmptiesTheClipboardText relies on the clipboard already being emptied by then.
    ''' </summary>
    Private Shared Function ShowForm() As emoji.Form1
        Dim form As New emoji.Form1()
        form.Show()
        form.Activate()
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Tiles(ByVal form As Form) As List(Of Control)
        Dim found As New List(Of Control)
        ' CType yields Nothing when no control is named TabControl1, and the loop then throws.
        ' Only PictureBox children sitting directly on a page count.
        For Each page As TabPage In CType(form.Controls("TabControl1"), TabControl).TabPages
            For Each tile As Control In page.Controls
                If TypeOf tile Is PictureBox Then found.Add(tile)
            Next
        Next
        Return found
    End Function

    Private Shared Sub Raise(ByVal tile As Control, ByVal method As String, ByVal e As EventArgs)
        ' OnClick, OnMouseDown and OnMouseUp are protected, hence the NonPublic lookup on Control.
        ' Invoking them raises the event, so the form's Handles clauses run as for real input.
        GetType(Control).GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(tile, New Object() {e})
    End Sub

    ' Presses or releases Ctrl on the X display and waits until the form's toolkit has seen it.
    Private Shared Sub HoldCtrl(ByVal down As Boolean)
        ' Needs xdotool on the PATH, using the same X display as the form.
        Process.Start("xdotool", If(down, "keydown ctrl", "keyup ctrl")).WaitForExit()
        Dim deadline = DateTime.Now.AddSeconds(5)
        Do
            Application.DoEvents()
            ' Polls every 20 ms for up to 5 seconds until Control.ModifierKeys shows Ctrl in the
            ' wanted state, and returns as soon as it matches.
            If ((Control.ModifierKeys And Keys.Control) = Keys.Control) = down Then Return
            Threading.Thread.Sleep(20)
        Loop While DateTime.Now < deadline
        Throw New InvalidOperationException("Ctrl was not seen " & If(down, "pressed", "released"))
    End Sub

    <Fact>
    Public Sub StartEmptiesTheClipboardText()
        ' Passing True for copy keeps "Hi" on the clipboard after the process ends.
        Clipboard.SetDataObject("Hi", True)
        Assert.Equal("Hi", Clipboard.GetText())
        Using form = ShowForm()
            Assert.Equal("", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub CtrlClickAppendsToTheClipboardText()
        Using form = ShowForm()
            Dim tile = Tiles(form).Find(Function(t) t.Name = "E002")
            ' E001 is clicked without Ctrl, so the clipboard starts as its one character. The
            ' Ctrl-click on E002 must then give both characters in that order.
            Raise(Tiles(form).Find(Function(t) t.Name = "E001"), "OnClick", EventArgs.Empty)
            HoldCtrl(True)
            Try
                Raise(tile, "OnClick", EventArgs.Empty)
                Assert.Equal(ChrW(&HE001) & ChrW(&HE002), Clipboard.GetText())

                ' A clipboard that holds only a picture has no text to append to.
                Clipboard.SetImage(New Bitmap(2, 2))
                ' With only an image on the clipboard, or after Clear, the Ctrl-click must replace
                ' the content rather than append.
                Raise(tile, "OnClick", EventArgs.Empty)
                Assert.Equal(CStr(ChrW(&HE002)), Clipboard.GetText())

                Clipboard.Clear()
                Raise(tile, "OnClick", EventArgs.Empty)
                Assert.Equal(CStr(ChrW(&HE002)), Clipboard.GetText())
            Finally
                ' Placed in Finally so a failed assertion never leaves Ctrl held for later tests.
                HoldCtrl(False)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub EveryTileCopiesItsOwnCharacter()
        Using form = ShowForm()
            For Each tile In Tiles(form)
                ' Resetting to "Hi" each time means a tile that copies nothing fails, instead of
                ' passing on the previous tile's text.
                Clipboard.SetDataObject("Hi", True)
                Raise(tile, "OnClick", EventArgs.Empty)
                Dim copied = Clipboard.GetText()
                ' The name is read as hex, so a tile named E44A must copy the single character
                ' U+E44A.
                Assert.True(copied = ChrW(Convert.ToInt32(tile.Name, 16)), tile.Name & " copied """ & copied & """")
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EveryTileMovesOnePixelWhilePressed()
        Using form = ShowForm()
            ' Left button, one click, at (5, 5), with no wheel delta.
            Dim e As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
            For Each tile In Tiles(form)
                Dim home = tile.Location
                Raise(tile, "OnMouseDown", e)
                ' A press must move the tile one pixel down and right, and the release must return
                ' it exactly home.
                Assert.True(tile.Location = New Point(home.X + 1, home.Y + 1), tile.Name & " pressed at " & tile.Location.ToString())
                Raise(tile, "OnMouseUp", e)
                Assert.True(tile.Location = home, tile.Name & " released at " & tile.Location.ToString())
            Next
        End Using
    End Sub

End Class
