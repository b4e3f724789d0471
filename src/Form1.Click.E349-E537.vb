Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies strText followed by code point U+E349. The handler name, the Handles target and the
    ''' ChrW argument must all name the same code point. Every button below repeats this pattern, so
    ''' adding a button means keeping all three in step.
    ''' </summary>
    Private Sub E349_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E349.Click
        ' ReadTextToAppendTo gets this click's EventArgs and runs before the clipboard is written.
        ' Any change it makes to strText is therefore part of what gets copied.
        ReadTextToAppendTo(e)
        ' Passing True asks Windows to keep the data on the clipboard after this process exits.
        ' With False, the copied text would be cleared when the program closes. The call must run
        ' on an STA thread. It can throw ExternalException if another program holds the clipboard
        ' open. Nothing in this handler catches that, so the exception leaves the Click event.
        Clipboard.SetDataObject(strText & ChrW(&HE349), True)
    End Sub
    ''' <summary>
    ''' E34A is 58186 in decimal, which is &amp;HE000 (57344) plus &amp;H34A (842). The first run
    ''' covers U+E349 through U+E34D, five consecutive code points.
    ''' </summary>
    Private Sub E34A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E34A.Click
        ' The handler never looks at sender, so the character copied is fixed by which handler the
        ' Handles clause wires to the control. Listing a second control in that clause would make
        ' both controls copy U+E34A.
        ReadTextToAppendTo(e)
        ' ChrW maps the Integer straight to a UTF-16 code unit without going through the system
        ' code page. The character copied is therefore the same whatever locale Windows runs
        ' under, which Chr would not guarantee for values above 127.
        Clipboard.SetDataObject(strText & ChrW(&HE34A), True)
    End Sub
    ''' <summary>
    ''' Handles E34B compiles only while Form1 has a WithEvents field named E34B. If that control is
    ''' renamed or deleted without updating this clause, the build stops with an error rather than
    ''' leaving the button silently unwired.
    ''' </summary>
    Private Sub E34B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E34B.Click
        ' If ReadTextToAppendTo throws, control leaves the handler before SetDataObject runs, so
        ' the clipboard keeps whatever it held before the click.
        ReadTextToAppendTo(e)
        ' The & operator converts both operands to strings and treats a Nothing string as empty.
        ' With strText Nothing, the clipboard receives only the single character U+E34B.
        Clipboard.SetDataObject(strText & ChrW(&HE34B), True)
    End Sub
    ''' <summary>
    ''' U+E000 through U+F8FF is the Unicode Private Use Area, which gives its characters no
    ''' standard meaning. Whatever appears after pasting U+E34C depends on the font the receiving
    ''' program uses for it.
    ''' </summary>
    Private Sub E34C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E34C.Click
        ReadTextToAppendTo(e)
        ' Worked example: with strText equal to "ab", this copies a three-Char string whose last
        ' Char has code 58188, the decimal form of &HE34C.
        Clipboard.SetDataObject(strText & ChrW(&HE34C), True)
    End Sub
    ''' <summary>
    ''' E34D ends the first run, and the next handler jumps to E401. The code points here are
    ''' therefore not one contiguous range and cannot be derived from a button's position among the
    ''' others.
    ''' </summary>
    Private Sub E34D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E34D.Click
        ReadTextToAppendTo(e)
        ' Each SetDataObject call replaces what the clipboard held. Clicking E34C and then E34D
        ' leaves only strText followed by U+E34D, not both characters.
        Clipboard.SetDataObject(strText & ChrW(&HE34D), True)
    End Sub
    ''' <summary>
    ''' From here through E44C, the code points continue in a second run starting at U+E401. Each
    ''' handler still pairs its name with the same ChrW value.
    ''' </summary>
    Private Sub E401_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E401.Click
        ' &HE401 is 58369 in decimal. This second run spans U+E401 to U+E44C, which is 76 code
        ' points by hex arithmetic (&H44C minus &H401, plus one).
        ReadTextToAppendTo(e)
        ' A hex literal with no type suffix is an Integer, so &HE401 stays positive at 58369. ChrW
        ' accepts any Integer from -32768 through 65535 and throws ArgumentException outside that
        ' range.
        Clipboard.SetDataObject(strText & ChrW(&HE401), True)
    End Sub
    ''' <summary>
    ''' Every value in this class is below &amp;HFFFF, so each ChrW call yields one Char and never a
    ''' surrogate pair. The copied string is exactly one Char longer than strText, counting Nothing
    ''' as length zero.
    ''' </summary>
    Private Sub E402_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E402.Click
        ReadTextToAppendTo(e)
        ' This line builds a new string and does not assign strText. Clicking E402 twice copies
        ' strText plus one U+E402 each time, not two of them, unless ReadTextToAppendTo changes
        ' strText between clicks.
        Clipboard.SetDataObject(strText & ChrW(&HE402), True)
    End Sub
    ''' <summary>
    ''' Nothing ties the literal to the handler name. A mistyped value such as ChrW(&amp;HE404) here
    ''' would compile and run without complaint, so only reading the pair side by side or a test
    ''' catches it.
    ''' </summary>
    Private Sub E403_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E403.Click
        ReadTextToAppendTo(e)
        ' In UTF-8, each code point in these runs takes three bytes because it lies between U+0800
        ' and U+FFFF. A receiving program that saves the pasted text as UTF-8 therefore stores one
        ' more byte per character than it would for a two-byte character.
        Clipboard.SetDataObject(strText & ChrW(&HE403), True)
    End Sub
    ''' <summary>
    ''' Click handlers run synchronously on the form's thread. Time spent in ReadTextToAppendTo
    ''' holds up painting and input for the whole form until this handler returns.
    ''' </summary>
    Private Sub E404_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E404.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE404), True)
    End Sub
    ''' <summary>
    ''' E405 is 58373 in decimal and the fifth code point of the second run. The offset from the
    ''' run's start is the low hex digits minus 1, here &amp;H405 minus &amp;H401 plus one.
    ''' </summary>
    Private Sub E405_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E405.Click
        ReadTextToAppendTo(e)
        ' The second argument True is repeated in every handler rather than held in one place. A
        ' change to clipboard persistence has to be made in each handler to keep the buttons
        ' consistent.
        Clipboard.SetDataObject(strText & ChrW(&HE405), True)
    End Sub
    ''' <summary>
    ''' The parameter list matches the EventHandler delegate that Click uses. Visual Basic would
    ''' also accept a handler with no parameters, but e is needed here so it can be forwarded.
    ''' </summary>
    Private Sub E406_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E406.Click
        ' e is passed along unchanged, so ReadTextToAppendTo sees the same object the Click event
        ' delivered for this button.
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE406), True)
    End Sub
    ''' <summary>
    ''' E407 is 58375 in decimal.
    ''' </summary>
    Private Sub E407_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E407.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE407), True)
    End Sub
    Private Sub E408_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E408.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE408), True)
    End Sub
    Private Sub E409_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E409.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE409), True)
    End Sub
    ''' <summary>
    ''' Every name has four hex digits, so the names sort in the same order as their values. E40A
    ''' follows E409 both in this file and in code point order.
    ''' </summary>
    Private Sub E40A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E40A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE40A), True)
    End Sub
    ''' <summary>
    ''' E40B is 58379 in decimal, ten above the run's start at 58369.
    ''' </summary>
    Private Sub E40B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E40B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE40B), True)
    End Sub
    Private Sub E40C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E40C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE40C), True)
    End Sub
    Private Sub E40D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E40D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE40D), True)
    End Sub
    Private Sub E40E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E40E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE40E), True)
    End Sub
    ''' <summary>
    ''' E40F is 58383. The next handler is E410 (58384) because hex F carries into the next digit.
    ''' </summary>
    Private Sub E40F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E40F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE40F), True)
    End Sub
    Private Sub E410_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E410.Click
        ' Worked example: with strText "x", clicking E410 puts two Chars on the clipboard, "x"
        ' followed by the Char whose code is 58384.
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE410), True)
    End Sub
    Private Sub E411_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E411.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE411), True)
    End Sub
    ''' <summary>
    ''' Char.GetUnicodeCategory reports UnicodeCategory.PrivateUse for U+E412 and every other value
    ''' here. Char.IsLetter, IsDigit and IsWhiteSpace all return False for the appended character.
    ''' </summary>
    Private Sub E412_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E412.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE412), True)
    End Sub
    Private Sub E413_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E413.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE413), True)
    End Sub
    ''' <summary>
    ''' Private Use Area characters have no case mappings. ToUpper or ToLower applied to the copied
    ''' text changes only the strText part and leaves the appended character as it is.
    ''' </summary>
    Private Sub E414_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E414.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE414), True)
    End Sub
    ''' <summary>
    ''' E415 is 58389 in decimal, twenty above the run's start.
    ''' </summary>
    Private Sub E415_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E415.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE415), True)
    End Sub
    ''' <summary>
    ''' Private Use Area characters have no decompositions, so Unicode normalization to NFC or NFD
    ''' leaves the appended character unchanged.
    ''' </summary>
    Private Sub E416_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E416.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE416), True)
    End Sub
    Private Sub E417_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E417.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE417), True)
    End Sub
    ''' <summary>
    ''' Without its Handles clause this method would still compile, but clicking E418 would do
    ''' nothing. Nothing in this class connects the handler with AddHandler instead.
    ''' </summary>
    Private Sub E418_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E418.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE418), True)
    End Sub
    Private Sub E419_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E419.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE419), True)
    End Sub
    Private Sub E41A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E41A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE41A), True)
    End Sub
    Private Sub E41B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E41B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE41B), True)
    End Sub
    ''' <summary>
    ''' E41C is 58396 in decimal.
    ''' </summary>
    Private Sub E41C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E41C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE41C), True)
    End Sub
    Private Sub E41D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E41D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE41D), True)
    End Sub
    Private Sub E41E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E41E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE41E), True)
    End Sub
    Private Sub E41F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E41F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE41F), True)
    End Sub
    ''' <summary>
    ''' E420 is 58400, which is 31 above the run's start because &amp;H420 minus &amp;H401 is
    ''' &amp;H1F.
    ''' </summary>
    Private Sub E420_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E420.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE420), True)
    End Sub
    Private Sub E421_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E421.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE421), True)
    End Sub
    ''' <summary>
    ''' E422 is 58402 in decimal.
    ''' </summary>
    Private Sub E422_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E422.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE422), True)
    End Sub

    ''' <summary>
    ''' Same pattern as the handlers above: the click copies strText plus U+E423.
    ''' </summary>
    Private Sub E423_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E423.Click
        ' &HE423 is 58403. Apart from the literal, this handler behaves exactly like E422.
        ReadTextToAppendTo(e)
        ' If another program holds the clipboard open, this click copies nothing and the handler
        ' keeps no record of the failure. The user has to click again to get the character.
        Clipboard.SetDataObject(strText & ChrW(&HE423), True)
    End Sub
    ''' <summary>
    ''' E424 is 58404 in decimal.
    ''' </summary>
    Private Sub E424_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E424.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE424), True)
    End Sub
    Private Sub E425_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E425.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE425), True)
    End Sub
    Private Sub E426_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E426.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE426), True)
    End Sub
    Private Sub E427_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E427.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE427), True)
    End Sub
    ''' <summary>
    ''' E428 is 58408. Ordinal string comparison orders these characters by code unit, so they sort
    ''' exactly as their decimal values do.
    ''' </summary>
    Private Sub E428_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E428.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE428), True)
    End Sub
    Private Sub E429_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E429.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE429), True)
    End Sub
    Private Sub E42A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E42A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE42A), True)
    End Sub
    Private Sub E42B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E42B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE42B), True)
    End Sub
    ''' <summary>
    ''' E42C is 58412 in decimal.
    ''' </summary>
    Private Sub E42C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E42C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE42C), True)
    End Sub
    Private Sub E42D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E42D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE42D), True)
    End Sub
    Private Sub E42E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E42E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE42E), True)
    End Sub
    Private Sub E42F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E42F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE42F), True)
    End Sub
    Private Sub E430_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E430.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE430), True)
    End Sub
    ''' <summary>
    ''' E431 is 58417 in decimal, 48 above the run's start.
    ''' </summary>
    Private Sub E431_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E431.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE431), True)
    End Sub
    Private Sub E432_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E432.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE432), True)
    End Sub
    Private Sub E433_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E433.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE433), True)
    End Sub
    ''' <summary>
    ''' E434 is 58420 in decimal.
    ''' </summary>
    Private Sub E434_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E434.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE434), True)
    End Sub
    Private Sub E435_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E435.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE435), True)
    End Sub
    Private Sub E436_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E436.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE436), True)
    End Sub
    Private Sub E437_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E437.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE437), True)
    End Sub
    ''' <summary>
    ''' E438 is 58424 in decimal.
    ''' </summary>
    Private Sub E438_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E438.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE438), True)
    End Sub
    Private Sub E439_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E439.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE439), True)
    End Sub
    Private Sub E43A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E43A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE43A), True)
    End Sub
    Private Sub E43B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E43B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE43B), True)
    End Sub
    ''' <summary>
    ''' E43C is 58428 in decimal.
    ''' </summary>
    Private Sub E43C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E43C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE43C), True)
    End Sub
    Private Sub E43D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E43D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE43D), True)
    End Sub
    Private Sub E43E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E43E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE43E), True)
    End Sub
    Private Sub E43F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E43F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE43F), True)
    End Sub
    ''' <summary>
    ''' E440 is 58432. The low digit rolls over from F again, after E43F at 58431.
    ''' </summary>
    Private Sub E440_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E440.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE440), True)
    End Sub
    Private Sub E441_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E441.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE441), True)
    End Sub
    Private Sub E442_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E442.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE442), True)
    End Sub
    Private Sub E443_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E443.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE443), True)
    End Sub
    ''' <summary>
    ''' E444 is 58436 in decimal.
    ''' </summary>
    Private Sub E444_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E444.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE444), True)
    End Sub
    Private Sub E445_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E445.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE445), True)
    End Sub
    Private Sub E446_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E446.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE446), True)
    End Sub
    Private Sub E447_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E447.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE447), True)
    End Sub
    ''' <summary>
    ''' E448 is 58440 in decimal.
    ''' </summary>
    Private Sub E448_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E448.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE448), True)
    End Sub
    Private Sub E449_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E449.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE449), True)
    End Sub
    Private Sub E44A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E44A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE44A), True)
    End Sub
    Private Sub E44B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E44B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE44B), True)
    End Sub
    ''' <summary>
    ''' E44C is 58444, the last code point of the second run. 58444 minus 58369, plus one, gives the
    ''' 76 code points of this run.
    ''' </summary>
    Private Sub E44C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E44C.Click
        ReadTextToAppendTo(e)
        ' The next handler starts a new run at E501, so values after &HE44C do not simply continue
        ' by one.
        Clipboard.SetDataObject(strText & ChrW(&HE44C), True)
    End Sub
    ''' <summary>
    ''' From here through E537, a third run of code points starts at U+E501, using the same name and
    ''' ChrW pairing.
    ''' </summary>
    Private Sub E501_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E501.Click
        ' &HE501 is 58625. The third run spans U+E501 to U+E537, which is 55 code points by hex
        ' arithmetic (&H537 minus &H501, plus one).
        ReadTextToAppendTo(e)
        ' Worked example: with strText "ab", the copied string has Length 3, and its Char at index
        ' 2 has code 58625.
        Clipboard.SetDataObject(strText & ChrW(&HE501), True)
    End Sub
    Private Sub E502_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E502.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE502), True)
    End Sub
    Private Sub E503_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E503.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE503), True)
    End Sub
    Private Sub E504_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E504.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE504), True)
    End Sub
    Private Sub E505_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E505.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE505), True)
    End Sub
    ''' <summary>
    ''' E506 is 58630 in decimal.
    ''' </summary>
    Private Sub E506_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E506.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE506), True)
    End Sub
    Private Sub E507_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E507.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE507), True)
    End Sub
    Private Sub E508_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E508.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE508), True)
    End Sub
    Private Sub E509_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E509.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE509), True)
    End Sub
    ''' <summary>
    ''' E50A is 58634 in decimal.
    ''' </summary>
    Private Sub E50A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E50A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE50A), True)
    End Sub
    Private Sub E50B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E50B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE50B), True)
    End Sub
    Private Sub E50C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E50C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE50C), True)
    End Sub
    Private Sub E50D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E50D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE50D), True)
    End Sub
    ''' <summary>
    ''' E50E is 58638 in decimal.
    ''' </summary>
    Private Sub E50E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E50E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE50E), True)
    End Sub
    Private Sub E50F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E50F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE50F), True)
    End Sub
    ''' <summary>
    ''' E510 is 58640 in decimal, fifteen above the run's start.
    ''' </summary>
    Private Sub E510_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E510.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE510), True)
    End Sub
    Private Sub E511_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E511.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE511), True)
    End Sub
    Private Sub E512_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E512.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE512), True)
    End Sub
    Private Sub E513_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E513.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE513), True)
    End Sub
    ''' <summary>
    ''' E514 is 58644 in decimal.
    ''' </summary>
    Private Sub E514_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E514.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE514), True)
    End Sub
    Private Sub E515_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E515.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE515), True)
    End Sub
    Private Sub E516_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E516.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE516), True)
    End Sub
    Private Sub E517_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E517.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE517), True)
    End Sub
    ''' <summary>
    ''' E518 is 58648 in decimal.
    ''' </summary>
    Private Sub E518_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E518.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE518), True)
    End Sub
    Private Sub E519_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E519.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE519), True)
    End Sub
    Private Sub E51A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E51A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE51A), True)
    End Sub
    Private Sub E51B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E51B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE51B), True)
    End Sub
    ''' <summary>
    ''' E51C is 58652 in decimal.
    ''' </summary>
    Private Sub E51C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E51C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE51C), True)
    End Sub
    Private Sub E51D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E51D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE51D), True)
    End Sub
    Private Sub E51E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E51E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE51E), True)
    End Sub
    ''' <summary>
    ''' E51F is 58655. The next handler is E520 (58656), again a carry of the low hex digit.
    ''' </summary>
    Private Sub E51F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E51F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE51F), True)
    End Sub
    Private Sub E520_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E520.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE520), True)
    End Sub
    Private Sub E521_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E521.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE521), True)
    End Sub
    Private Sub E522_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E522.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE522), True)
    End Sub
    ''' <summary>
    ''' E523 is 58659 in decimal.
    ''' </summary>
    Private Sub E523_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E523.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE523), True)
    End Sub
    Private Sub E524_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E524.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE524), True)
    End Sub
    Private Sub E525_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E525.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE525), True)
    End Sub
    Private Sub E526_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E526.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE526), True)
    End Sub
    ''' <summary>
    ''' E527 is 58663 in decimal.
    ''' </summary>
    Private Sub E527_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E527.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE527), True)
    End Sub
    Private Sub E528_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E528.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE528), True)
    End Sub
    Private Sub E529_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E529.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE529), True)
    End Sub
    Private Sub E52A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E52A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE52A), True)
    End Sub
    ''' <summary>
    ''' E52B is 58667 in decimal.
    ''' </summary>
    Private Sub E52B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E52B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE52B), True)
    End Sub
    Private Sub E52C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E52C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE52C), True)
    End Sub
    Private Sub E52D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E52D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE52D), True)
    End Sub
    Private Sub E52E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E52E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE52E), True)
    End Sub
    ''' <summary>
    ''' E52F is 58671 in decimal.
    ''' </summary>
    Private Sub E52F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E52F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE52F), True)
    End Sub
    Private Sub E530_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E530.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE530), True)
    End Sub
    Private Sub E531_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E531.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE531), True)
    End Sub
    Private Sub E532_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E532.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE532), True)
    End Sub
    ''' <summary>
    ''' E533 is 58675 in decimal.
    ''' </summary>
    Private Sub E533_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E533.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE533), True)
    End Sub
    Private Sub E534_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E534.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE534), True)
    End Sub
    Private Sub E535_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E535.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE535), True)
    End Sub
    Private Sub E536_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E536.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText & ChrW(&HE536), True)
    End Sub
    ''' <summary>
    ''' E537 is 58679, the highest code point any handler in this class copies. It is still well
    ''' below ChrW's upper limit of 65535.
    ''' </summary>
    Private Sub E537_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E537.Click
        ReadTextToAppendTo(e)
        ' As in every handler above, the literal must match the name E537. A new neighbour such as
        ' E538 would need its own control, Handles clause and ChrW value in step.
        Clipboard.SetDataObject(strText & ChrW(&HE537), True)
    End Sub

End Class
