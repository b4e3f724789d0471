Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the palette opens and puts the current text on the clipboard before any
    ''' symbol is clicked.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The & "" turns a Nothing strText into an empty String, because SetDataObject rejects
        ' Nothing with ArgumentNullException. This overload has no copy argument, so the text is
        ' not kept on the clipboard after the application exits. The symbol handlers below pass
        ' True instead.
        Clipboard.SetDataObject(strText & "")
    End Sub
    ''' <summary>
    ''' Every symbol handler does the same two steps: ReadTextToAppendTo(e) first, then the clipboard
    ''' write. Keep that order in any new handler so all symbols behave alike.
    ''' </summary>
    Private Sub E001_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E001.Click
        ' With Ctrl up, this call sets strText to "" and the write below replaces everything on
        ' the clipboard with the lone U+E001. With Ctrl down and "ab" on the clipboard as text,
        ' strText becomes "ab" and the clipboard ends up holding the three characters a, b and
        ' U+E001.
        ReadTextToAppendTo(e)
        ' &HE001 is the same hex as the control name E001. Passing True keeps the text on the
        ' clipboard after the palette closes, so it can still be pasted into another application.
        Clipboard.SetDataObject(strText & ChrW(&HE001), True)
    End Sub

    ''' <summary>
    ''' The Handles clause binds this method to the Click event of E002. The sender argument is
    ''' never read, so the ChrW literal in the body decides which character is added, not the
    ''' control that raised the event.
    ''' </summary>
    Private Sub E002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E002.Click
        ' This call has to come before the next line, because the next line reads strText. With
        ' the two lines swapped, the symbol would be appended to whatever the previous click left
        ' in strText instead of to the clipboard text as it is now.
        ReadTextToAppendTo(e)
        ' &HE002 is the Integer 57346, inside the 0 to 65535 range that ChrW accepts. It yields a
        ' single UTF-16 Char, so each click lengthens the clipboard text by exactly one Char.
        Clipboard.SetDataObject(strText & ChrW(&HE002), True)
    End Sub

    ''' <summary>
    ''' Starting from a clipboard with no text, clicking E003 twice with Ctrl held gives U+E003
    ''' after the first click and U+E003 U+E003 after the second. The second read picks up what the
    ''' first click wrote, and repeats are kept, not merged.
    ''' </summary>
    Private Sub E003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E003.Click
        ReadTextToAppendTo(e)
        ' The & operator builds a new String here and leaves strText holding only what was read,
        ' so strText never contains the symbol just added.
        Clipboard.SetDataObject(strText & ChrW(&HE003), True)
    End Sub

    ''' <summary>
    ''' A plain click on E004 after a series of Ctrl-clicks drops the whole series: strText is reset
    ''' to "" and the clipboard keeps only U+E004.
    ''' </summary>
    Private Sub E004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E004.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE004), True)
    End Sub

    ''' <summary>
    ''' If the clipboard holds only a picture, a Ctrl-click on E005 finds no UnicodeText and falls
    ''' back to "". It then acts like a plain click, and the picture is replaced by the single
    ''' U+E005.
    ''' </summary>
    Private Sub E005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E005.Click
        ReadTextToAppendTo(e)
        ' Clipboard.SetDataObject throws ExternalException when the clipboard cannot be opened,
        ' for instance while another program has it open. Nothing in this method catches it, so
        ' the exception propagates out of the Click handler.
        Clipboard.SetDataObject(strText & ChrW(&HE005), True)
    End Sub

    ''' <summary>
    ''' The code point appears in three places per handler: the method name, the Handles target and
    ''' the ChrW literal. A new symbol handler copied from this one needs all three changed
    ''' together, or it writes the old symbol for the new control.
    ''' </summary>
    Private Sub E006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E006.Click
        ReadTextToAppendTo(e)
        ' ChrW treats &HE006 as a UTF-16 code unit directly, with no code page involved, so the
        ' same character results under every system locale.
        Clipboard.SetDataObject(strText & ChrW(&HE006), True)
    End Sub

    ''' <summary>
    ''' Ctrl-clicking E007 while "Hello" is on the clipboard gives a six-character string: the five
    ''' letters read by ReadTextToAppendTo, then U+E007.
    ''' </summary>
    Private Sub E007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E007.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE007), True)
    End Sub

    ''' <summary>
    ''' This handler changes nothing but strText and the clipboard, so the only result a user can
    ''' see is what a later paste into another program shows.
    ''' </summary>
    Private Sub E008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E008.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE008), True)
    End Sub

    ''' <summary>
    ''' &amp;HE009 is 57353 decimal, the ninth code point after &amp;HE000.
    ''' </summary>
    Private Sub E009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E009.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE009), True)
    End Sub

    ''' <summary>
    ''' The names run in hexadecimal, so E00A follows E009 directly, and E00A through E00F come
    ''' between E009 and E010.
    ''' </summary>
    Private Sub E00A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00A.Click
        ReadTextToAppendTo(e)
        ' The clipboard text is taken as is, trailing line breaks included. If "abc" plus CR LF
        ' was copied, a Ctrl-click here gives a, b, c, CR, LF, U+E00A, so the symbol lands at the
        ' start of the next line when pasted.
        Clipboard.SetDataObject(strText & ChrW(&HE00A), True)
    End Sub

    ''' <summary>
    ''' Appending always happens at the end of the text. No handler here inserts at a caret or
    ''' replaces a selection, since the only input is the whole clipboard string.
    ''' </summary>
    Private Sub E00B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE00B), True)
    End Sub

    ''' <summary>
    ''' A clipboard whose text format holds an empty string gives the same result as one with no
    ''' text: strText is "" either way, and the clipboard ends with one Char, U+E00C.
    ''' </summary>
    Private Sub E00C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE00C), True)
    End Sub
    ''' <summary>
    ''' Ctrl-clicking E00D and then E00E gives U+E00D U+E00E, in click order. Clicking them in the
    ''' other order gives U+E00E U+E00D.
    ''' </summary>
    Private Sub E00D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE00D), True)
    End Sub

    ''' <summary>
    ''' When the clipboard held formatted text, a Ctrl-click keeps its characters but not its
    ''' formatting. Only the UnicodeText format is read, and the data written below holds just a
    ''' String.
    ''' </summary>
    Private Sub E00E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE00E), True)
    End Sub

    ''' <summary>
    ''' &amp;HE00F is 57359 decimal and the next handler's &amp;HE010 is 57360, so the step from
    ''' ...0F to ...10 is one code point like any other.
    ''' </summary>
    Private Sub E00F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE00F), True)
    End Sub

    ''' <summary>
    ''' strText keeps its value between clicks, but no handler reads it before ReadTextToAppendTo
    ''' has set it in the same call. A value left from an earlier click therefore cannot reach the
    ''' clipboard.
    ''' </summary>
    Private Sub E010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E010.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE010), True)
    End Sub

    ''' <summary>
    ''' Starting from a text-free clipboard, three Ctrl-clicks here give lengths 1, 2 and 3.
    ''' Starting from n Chars of text, k Ctrl-clicks leave n + k Chars.
    ''' </summary>
    Private Sub E011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E011.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE011), True)
    End Sub

    ''' <summary>
    ''' If Ctrl is released between two clicks, only the click made with it down appends, because
    ''' the check runs once per call, when the handler runs.
    ''' </summary>
    Private Sub E012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E012.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE012), True)
    End Sub

    ''' <summary>
    ''' A clipboard text that already ends in U+E013 is not inspected, so a Ctrl-click simply adds
    ''' another one, giving two in a row.
    ''' </summary>
    Private Sub E013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E013.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE013), True)
    End Sub
    ''' <summary>
    ''' Text that another program copied is as good a starting point as text these handlers wrote. A
    ''' Ctrl-click appends U+E014 to whatever UnicodeText the clipboard holds, whoever put it there.
    ''' </summary>
    Private Sub E014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E014.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE014), True)
    End Sub

    ''' <summary>
    ''' &amp;HE015 is 57365 decimal, 21 above &amp;HE000, matching the last two hex digits 15 of the
    ''' control name.
    ''' </summary>
    Private Sub E015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E015.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE015), True)
    End Sub

    ''' <summary>
    ''' On the Ctrl path the whole existing clipboard text is read into strText and copied again by
    ''' the concatenation, so the work per click grows with the length of that text.
    ''' </summary>
    Private Sub E016_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E016.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE016), True)
    End Sub
    ''' <summary>
    ''' No key other than Ctrl changes what this handler does. Shift or Alt alone takes the plain
    ''' path and writes the single U+E017.
    ''' </summary>
    Private Sub E017_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E017.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE017), True)
    End Sub
    Private Sub E018_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E018.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE018), True)
    End Sub
    ''' <summary>
    ''' E019 differs from E018 and E01A only in its names and literal. The two-step body is repeated
    ''' for each symbol, and no shared handler looks at sender.
    ''' </summary>
    Private Sub E019_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E019.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE019), True)
    End Sub

    ''' <summary>
    ''' With Ctrl down, a clipboard whose text is offered only in some format other than UnicodeText
    ''' takes the "" branch. Its content is then replaced by U+E01A alone.
    ''' </summary>
    Private Sub E01A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE01A), True)
    End Sub

    Private Sub E01B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE01B), True)
    End Sub

    ''' <summary>
    ''' Pasting right after this click yields U+E01C as text. No font data is written, so how it
    ''' looks depends on the target program's font.
    ''' </summary>
    Private Sub E01C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE01C), True)
    End Sub

    Private Sub E01D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE01D), True)
    End Sub

    ''' <summary>
    ''' Mixing the two runs is allowed: Ctrl-clicking E01E, then E101, then E01E again gives U+E01E,
    ''' U+E101, U+E01E, three Chars.
    ''' </summary>
    Private Sub E01E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE01E), True)
    End Sub

    Private Sub E01F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE01F), True)
    End Sub
    ''' <summary>
    ''' &amp;HE020 is 57376 decimal, 32 above &amp;HE000. Hex 20 is decimal 32, which shows the
    ''' name's last two digits are hexadecimal, not decimal.
    ''' </summary>
    Private Sub E020_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E020.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE020), True)
    End Sub
    Private Sub E021_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E021.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE021), True)
    End Sub
    Private Sub E022_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E022.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE022), True)
    End Sub

    ''' <summary>
    ''' Any text copied between clicks, in this program or another, becomes the new base.
    ''' Ctrl-clicking E023 after copying "x" gives x then U+E023, and the earlier symbols are gone.
    ''' </summary>
    Private Sub E023_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E023.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE023), True)
    End Sub

    Private Sub E024_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E024.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE024), True)
    End Sub

    ''' <summary>
    ''' If Ctrl is held but GetDataObject returns Nothing, strText is set to "" and this handler
    ''' still writes U+E025 alone. The Nothing check in ReadTextToAppendTo keeps the Ctrl path from
    ''' failing in that case.
    ''' </summary>
    Private Sub E025_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E025.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE025), True)
    End Sub
    Private Sub E026_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E026.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE026), True)
    End Sub
    Private Sub E027_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E027.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE027), True)
    End Sub
    ''' <summary>
    ''' The write below replaces the clipboard contents in full. With Ctrl up, text copied before
    ''' this click is no longer on the clipboard afterwards.
    ''' </summary>
    Private Sub E028_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E028.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE028), True)
    End Sub

    Private Sub E029_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E029.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE029), True)
    End Sub

    ''' <summary>
    ''' &amp;HE02A is 57386 decimal. Handlers are bound only by their Handles clause, so their order
    ''' in this file has no effect on behaviour.
    ''' </summary>
    Private Sub E02A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE02A), True)
    End Sub

    Private Sub E02B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE02B), True)
    End Sub

    ''' <summary>
    ''' Starting from a text-free clipboard, ten Ctrl-clicks on E02C leave ten copies of U+E02C,
    ''' length 10. Nothing caps the length.
    ''' </summary>
    Private Sub E02C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE02C), True)
    End Sub
    Private Sub E02D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE02D), True)
    End Sub
    Private Sub E02E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE02E), True)
    End Sub
    ''' <summary>
    ''' A surrogate pair already in the clipboard text stays intact, because ReadTextToAppendTo
    ''' reads the String whole and this line only adds one Char after it.
    ''' </summary>
    Private Sub E02F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE02F), True)
    End Sub

    Private Sub E030_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E030.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE030), True)
    End Sub

    ''' <summary>
    ''' &amp;HE031 is 57393 decimal, 49 above &amp;HE000. Like every handler literal, it is a
    ''' positive Integer, since four hex digits never reach the sign bit of a 32-bit Integer.
    ''' </summary>
    Private Sub E031_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E031.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE031), True)
    End Sub

    Private Sub E032_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E032.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE032), True)
    End Sub
    ''' <summary>
    ''' The handler never checks which mouse button was used or how many clicks came in. Only the
    ''' Ctrl state selects between append and replace.
    ''' </summary>
    Private Sub E033_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E033.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE033), True)
    End Sub
    Private Sub E034_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E034.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE034), True)
    End Sub
    Private Sub E035_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E035.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE035), True)
    End Sub

    ''' <summary>
    ''' Appending U+E036 to text copied as "12" gives "12" followed by U+E036, three Chars. The
    ''' digits are not parsed or changed.
    ''' </summary>
    Private Sub E036_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E036.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE036), True)
    End Sub

    Private Sub E037_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E037.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE037), True)
    End Sub

    ''' <summary>
    ''' &amp;HE038 is 57400 decimal, 56 above &amp;HE000 and 34 below &amp;HE05A, the last literal
    ''' of the first run.
    ''' </summary>
    Private Sub E038_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E038.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE038), True)
    End Sub
    Private Sub E039_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E039.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE039), True)
    End Sub
    Private Sub E03A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE03A), True)
    End Sub
    ''' <summary>
    ''' A Ctrl-click with a clipboard text of exactly one Char, such as U+E03B from a prior click,
    ''' yields U+E03B twice, a String of length 2.
    ''' </summary>
    Private Sub E03B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE03B), True)
    End Sub

    Private Sub E03C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE03C), True)
    End Sub

    ''' <summary>
    ''' The literal and the control name agree here, as they do elsewhere: E03D appends U+E03D. A
    ''' mismatch would make the button write a different symbol from the one its name gives, with no
    ''' error at run time.
    ''' </summary>
    Private Sub E03D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE03D), True)
    End Sub

    Private Sub E03E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE03E), True)
    End Sub
    Private Sub E03F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE03F), True)
    End Sub
    ''' <summary>
    ''' &amp;HE040 is 57408 decimal, 64 above &amp;HE000. Hex 40 is decimal 64.
    ''' </summary>
    Private Sub E040_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E040.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE040), True)
    End Sub
    Private Sub E041_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E041.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE041), True)
    End Sub

    Private Sub E042_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E042.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE042), True)
    End Sub

    ''' <summary>
    ''' Windows reports AltGr as Ctrl plus Alt. On keyboard layouts with AltGr, holding it during a
    ''' click therefore also takes the append path.
    ''' </summary>
    Private Sub E043_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E043.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE043), True)
    End Sub

    Private Sub E044_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E044.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE044), True)
    End Sub
    Private Sub E045_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E045.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE045), True)
    End Sub
    ''' <summary>
    ''' A clipboard text of a few thousand Chars is read and rewritten in full, ending one Char
    ''' longer with U+E046.
    ''' </summary>
    Private Sub E046_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E046.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE046), True)
    End Sub
    Private Sub E047_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E047.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE047), True)
    End Sub

    Private Sub E048_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E048.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE048), True)
    End Sub

    ''' <summary>
    ''' Nothing in this handler throttles clicks, so each click, however quick, runs one full read
    ''' and write.
    ''' </summary>
    Private Sub E049_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E049.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE049), True)
    End Sub

    Private Sub E04A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE04A), True)
    End Sub
    Private Sub E04B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE04B), True)
    End Sub
    Private Sub E04C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE04C), True)
    End Sub
    Private Sub E04D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE04D), True)
    End Sub
    Private Sub E04E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE04E), True)
    End Sub
    ''' <summary>
    ''' Ctrl-clicking E04F after a plain click on E001 gives U+E001 U+E04F. The plain click sets the
    ''' base, and later Ctrl-clicks build on it.
    ''' </summary>
    Private Sub E04F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE04F), True)
    End Sub

    Private Sub E050_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E050.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE050), True)
    End Sub

    Private Sub E051_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E051.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE051), True)
    End Sub

    ''' <summary>
    ''' Symbol text written here can be read back by the next Ctrl-click in this palette, because
    ''' the String is stored in a form that GetDataPresent(UnicodeText) reports.
    ''' </summary>
    Private Sub E052_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E052.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE052), True)
    End Sub
    Private Sub E053_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E053.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE053), True)
    End Sub
    Private Sub E054_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E054.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE054), True)
    End Sub
    ''' <summary>
    ''' The &amp; operator treats a Nothing operand as an empty string, so even a Nothing strText
    ''' would give U+E055 alone rather than an exception.
    ''' </summary>
    Private Sub E055_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E055.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE055), True)
    End Sub

    Private Sub E056_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E056.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE056), True)
    End Sub

    Private Sub E057_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E057.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE057), True)
    End Sub

    ''' <summary>
    ''' &amp;HE058 is 57432 decimal, two below &amp;HE05A, where the first run ends.
    ''' </summary>
    Private Sub E058_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E058.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE058), True)
    End Sub
    Private Sub E059_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E059.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE059), True)
    End Sub
    ''' <summary>
    ''' This is the last handler of the first run, with value 57434. Ctrl-clicking here and then on
    ''' any E1xx handler joins the two runs in one string.
    ''' </summary>
    Private Sub E05A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E05A.Click
        ' As in every handler, this call precedes the write. With Ctrl held and "end" on the
        ' clipboard, the result is e, n, d, U+E05A.
        ReadTextToAppendTo(e)
        ' Last handler of the first run. No handler here produces E05B through E100, so the next
        ' control jumps straight to E101.
        Clipboard.SetDataObject(strText & ChrW(&HE05A), True)
    End Sub
    ''' <summary>
    ''' The second run starts at &amp;HE101.
    ''' </summary>
    Private Sub E101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E101.Click
        ' The Ctrl test happens once, inside this call. The write on the next line does not look
        ' at the keyboard again.
        ReadTextToAppendTo(e)
        ' &HE101 is 57601 decimal, 167 above &HE05A (57434). This run's offsets from &HE100 go
        ' from 1 to &H4D, which is 77.
        Clipboard.SetDataObject(strText & ChrW(&HE101), True)
    End Sub
    ''' <summary>
    ''' Ctrl-clicking E05A and then E102 puts U+E05A and U+E102 side by side, even though 168 code
    ''' points separate their values.
    ''' </summary>
    Private Sub E102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E102.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE102), True)
    End Sub
    Private Sub E103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E103.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE103), True)
    End Sub

    Private Sub E104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E104.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE104), True)
    End Sub

    ''' <summary>
    ''' A plain click on E105 with an image on the clipboard replaces the image with U+E105, because
    ''' no path keeps content that is not text.
    ''' </summary>
    Private Sub E105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E105.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE105), True)
    End Sub

    Private Sub E106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E106.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE106), True)
    End Sub
    Private Sub E107_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E107.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE107), True)
    End Sub
    Private Sub E108_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E108.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE108), True)
    End Sub
    ''' <summary>
    ''' &amp;HE109 is 57609 decimal, 9 above &amp;HE100, so it is the ninth handler of the second
    ''' run.
    ''' </summary>
    Private Sub E109_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E109.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE109), True)
    End Sub

    Private Sub E10A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE10A), True)
    End Sub

    Private Sub E10B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE10B), True)
    End Sub

    ''' <summary>
    ''' If something is copied in another program between two Ctrl-clicks, it becomes the base for
    ''' the next one. This click appends to whatever the clipboard holds at this moment.
    ''' </summary>
    Private Sub E10C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE10C), True)
    End Sub
    Private Sub E10D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE10D), True)
    End Sub
    Private Sub E10E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE10E), True)
    End Sub
    Private Sub E10F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE10F), True)
    End Sub

    ''' <summary>
    ''' &amp;HE110 is 57616 decimal. 0x110 minus 0x100 is 16, so E110 is the 16th handler of this
    ''' run.
    ''' </summary>
    Private Sub E110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E110.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE110), True)
    End Sub

    Private Sub E111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E111.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE111), True)
    End Sub

    Private Sub E112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E112.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE112), True)
    End Sub

    ''' <summary>
    ''' A Ctrl-click on E113 when the clipboard text is a single space gives the space followed by
    ''' U+E113. Whitespace-only text counts as text and is kept.
    ''' </summary>
    Private Sub E113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E113.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE113), True)
    End Sub
    Private Sub E114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E114.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE114), True)
    End Sub
    Private Sub E115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E115.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE115), True)
    End Sub
    Private Sub E116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E116.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE116), True)
    End Sub
    ''' <summary>
    ''' &amp;HE117 is 57623 decimal, 23 above &amp;HE100.
    ''' </summary>
    Private Sub E117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E117.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE117), True)
    End Sub

    Private Sub E118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E118.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE118), True)
    End Sub

    Private Sub E119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E119.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE119), True)
    End Sub

    ''' <summary>
    ''' Within this class the clicked symbols are kept only on the clipboard. strText holds the text
    ''' read before the click, not the result.
    ''' </summary>
    Private Sub E11A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE11A), True)
    End Sub
    Private Sub E11B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE11B), True)
    End Sub
    Private Sub E11C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE11C), True)
    End Sub
    Private Sub E11D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE11D), True)
    End Sub
    ''' <summary>
    ''' Three Ctrl-clicks on E11E followed by a plain click on it leave exactly one U+E11E, since
    ''' the plain click starts over.
    ''' </summary>
    Private Sub E11E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE11E), True)
    End Sub


    Private Sub E11F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE11F), True)
    End Sub

    Private Sub E120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E120.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE120), True)
    End Sub

    Private Sub E121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E121.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE121), True)
    End Sub

    ''' <summary>
    ''' With Ctrl down and "A" copied, clicks on E122 and then E001 give A, U+E122, U+E001.
    ''' </summary>
    Private Sub E122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E122.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE122), True)
    End Sub
    Private Sub E123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E123.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE123), True)
    End Sub
    Private Sub E124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E124.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE124), True)
    End Sub
    Private Sub E125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E125.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE125), True)
    End Sub

    ''' <summary>
    ''' &amp;HE126 is 57638 decimal, 38 above &amp;HE100.
    ''' </summary>
    Private Sub E126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E126.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE126), True)
    End Sub

    Private Sub E127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E127.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE127), True)
    End Sub

    Private Sub E128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E128.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE128), True)
    End Sub
    Private Sub E129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E129.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE129), True)
    End Sub
    ''' <summary>
    ''' If Ctrl-clicks build a long symbol string and another program then empties the clipboard,
    ''' the next Ctrl-click here starts from "" and yields U+E12A alone.
    ''' </summary>
    Private Sub E12A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE12A), True)
    End Sub
    Private Sub E12B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE12B), True)
    End Sub

    Private Sub E12C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE12C), True)
    End Sub
    Private Sub E12D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE12D), True)
    End Sub
    ''' <summary>
    ''' Each handler's ChrW result is a one-Char string. A handler for a code point above &amp;HFFFF
    ''' could not be written this way, since ChrW accepts at most 65535.
    ''' </summary>
    Private Sub E12E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE12E), True)
    End Sub
    Private Sub E12F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE12F), True)
    End Sub

    Private Sub E130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E130.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE130), True)
    End Sub

    Private Sub E131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E131.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE131), True)
    End Sub

    ''' <summary>
    ''' &amp;HE132 is 57650 decimal, 50 above &amp;HE100.
    ''' </summary>
    Private Sub E132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E132.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE132), True)
    End Sub
    Private Sub E133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E133.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE133), True)
    End Sub
    Private Sub E134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E134.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE134), True)
    End Sub
    Private Sub E135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E135.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE135), True)
    End Sub
    ''' <summary>
    ''' With Ctrl up the clipboard is never read, so the result of a plain click on E136 does not
    ''' depend on what the clipboard held before.
    ''' </summary>
    Private Sub E136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E136.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE136), True)
    End Sub

    Private Sub E137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E137.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE137), True)
    End Sub

    Private Sub E138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E138.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE138), True)
    End Sub

    Private Sub E139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E139.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE139), True)
    End Sub
    ''' <summary>
    ''' Ctrl-clicking E13B and then E13A gives U+E13B U+E13A, the reverse of their numeric order,
    ''' because the result follows click order only.
    ''' </summary>
    Private Sub E13A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE13A), True)
    End Sub
    Private Sub E13B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE13B), True)
    End Sub
    Private Sub E13C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE13C), True)
    End Sub
    Private Sub E13D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE13D), True)
    End Sub

    ''' <summary>
    ''' &amp;HE13E is 57662 decimal, 15 below &amp;HE14D, the last literal of the second run.
    ''' </summary>
    Private Sub E13E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE13E), True)
    End Sub

    Private Sub E13F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE13F), True)
    End Sub

    Private Sub E140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E140.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE140), True)
    End Sub
    Private Sub E141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E141.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE141), True)
    End Sub
    ''' <summary>
    ''' A tab or other control character in the clipboard text passes through unchanged, and only
    ''' U+E142 is added after it.
    ''' </summary>
    Private Sub E142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E142.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE142), True)
    End Sub
    Private Sub E143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E143.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE143), True)
    End Sub

    Private Sub E144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E144.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE144), True)
    End Sub

    Private Sub E145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E145.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE145), True)
    End Sub

    ''' <summary>
    ''' &amp;HE146 is 57670 decimal, 70 above &amp;HE100.
    ''' </summary>
    Private Sub E146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E146.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE146), True)
    End Sub
    Private Sub E147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E147.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE147), True)
    End Sub
    Private Sub E148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E148.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE148), True)
    End Sub
    Private Sub E149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E149.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE149), True)
    End Sub

    ''' <summary>
    ''' Starting from a text-free clipboard, Ctrl-clicking E14A, E14B and E14C in turn gives the
    ''' three-Char string U+E14A U+E14B U+E14C.
    ''' </summary>
    Private Sub E14A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE14A), True)
    End Sub

    Private Sub E14B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE14B), True)
    End Sub

    ''' <summary>
    ''' &amp;HE14C is 57676 decimal, one below the highest value any handler in this class writes.
    ''' </summary>
    Private Sub E14C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE14C), True)
    End Sub
    ''' <summary>
    ''' Final symbol: &amp;HE14D. The two runs cover &amp;HE001-&amp;HE05A
    ''' and &amp;HE101-&amp;HE14D, which is 90 + 77 = 167 handlers. All of these lie in the Unicode
    ''' Private Use Area U+E000-U+F8FF, so how a receiving application shows them depends on its
    ''' font.
    ''' </summary>
    Private Sub E14D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14D.Click
        ' The result rests only on the Ctrl state and the clipboard text at this click, not on
        ' which clicks came before it.
        ReadTextToAppendTo(e)
        ' &HE14D is 57677 decimal, 332 above &HE001 (57345), the lowest value any handler here
        ' writes.
        Clipboard.SetDataObject(strText & ChrW(&HE14D), True)
    End Sub

    ''' <summary>
    ''' Reads the clipboard only if Ctrl is held at the moment of the call, judged from the live
    ''' keyboard state rather than from any event's data; e is never read. Every path assigns
    ''' strText, so no value from an earlier call survives. The Clipboard class needs the calling
    ''' thread to run in single-threaded apartment mode.
    ''' </summary>
    Sub ReadTextToAppendTo(ByVal e As System.EventArgs)
        ' ModifierKeys is a bit mask, and the And keeps just the Ctrl bit. Ctrl held together with
        ' Shift or Alt still passes here, while a plain equality test against Keys.Control would
        ' fail.
        If (System.Windows.Forms.Control.ModifierKeys And Keys.Control) = Keys.Control Then
            ' objData exists only inside the Ctrl branch, so on the plain path the clipboard is
            ' not read at all.
            Dim objData As IDataObject
            ' The clipboard is fetched only once here. The format test and GetData below both
            ' query objData rather than calling Clipboard again.
            objData = Clipboard.GetDataObject()
            ' Testing for the text format first keeps a clipboard that holds only images or files
            ' from being read as text; such content leaves an empty string instead.
            If objData IsNot Nothing AndAlso objData.GetDataPresent(DataFormats.UnicodeText) Then
                ' GetData returns Object. With Option Strict Off the conversion to String happens
                ' at run time, not at compile time.
                strText = objData.GetData(System.Windows.Forms.DataFormats.UnicodeText)
            Else
                ' An empty string, not Nothing, marks a clipboard without text.
                strText = ""
            End If
        Else
            ' Calling without Ctrl held clears any text captured by an earlier call.
            strText = ""
        End If
    End Sub
End Class
