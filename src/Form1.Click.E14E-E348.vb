Partial Public Class Form1
    Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Every handler follows the same two steps. The handler name, the control named in Handles
        ''' and the ChrW literal all carry the same hex code, such as E14E. When adding or copying a
        ''' button, change all three together, or the button will copy a different character than
        ''' its name suggests.
        ''' </summary>
        Private Sub E14E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14E.Click
            ' The preparation step must run before strText is read on the next line. The
            ' concatenation takes whatever strText holds once this call returns, so moving the
            ' clipboard line above this call would copy the value left from the previous click.
            Call ReadTextToAppendTo(e)
            ' ChrW(&HE14E) yields exactly one UTF-16 char, U+E14E, which lies in the Private Use
            ' Area U+E000 to U+F8FF. The result is always strText plus one char, so for strText =
            ' "Hi" the clipboard gets a three-char string. SetDataObject replaces the whole
            ' clipboard, so earlier clicks do not add up on the clipboard; only strText carries
            ' text between clicks. Passing True keeps the data on the clipboard after the program
            ' exits. The call needs an STA thread, as a Windows Forms UI thread normally is. It
            ' throws ExternalException when another process is holding the clipboard, and nothing
            ' in this handler catches that.
            Clipboard.SetDataObject(strText & ChrW(&HE14E), True)
        End Sub

        ''' <summary>
        ''' Second handler of the first run, which spans E14E to E15A, thirteen code points in all.
        ''' &amp;HE14F is 57679, one above the 57678 of E14E.
        ''' </summary>
        Private Sub E14F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14F.Click
            ' Only e is forwarded. Neither sender nor the code point is passed, so
            ' ReadTextToAppendTo gets nothing that names the clicked button, and the character
            ' added is decided solely by the literal in the clipboard call.
            Call ReadTextToAppendTo(e)
            ' When strText is Nothing, the VB & operator treats it as an empty string, so the
            ' clipboard then gets U+E14F alone as a one-char string.
            Clipboard.SetDataObject(strText & ChrW(&HE14F), True)
        End Sub

        ''' <summary>
        ''' E150 comes right after E14F, because &amp;H14F plus 1 carries into &amp;H150. No code
        ''' point is skipped at this step.
        ''' </summary>
        Private Sub E150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E150.Click
            ' If ReadTextToAppendTo throws, control leaves this handler before the clipboard call
            ' runs, so the clipboard keeps whatever it held before the click.
            Call ReadTextToAppendTo(e)
            ' The & operator always returns a String and never Nothing, so the
            ' ArgumentNullException that SetDataObject raises for Nothing data cannot come from
            ' this call.
            Clipboard.SetDataObject(strText & ChrW(&HE150), True)
        End Sub

        ''' <summary>
        ''' Handles E151.Click compiles only while Form1 has a WithEvents member named E151.
        ''' Renaming that control without editing this clause breaks the build.
        ''' </summary>
        Private Sub E151_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E151.Click
            ' Call is optional in VB. Writing ReadTextToAppendTo(e) on its own behaves the same.
            Call ReadTextToAppendTo(e)
            ' ChrW turns &HE151, which is 57681, straight into a UTF-16 code unit. Chr would
            ' instead interpret the value through the current ANSI code page.
            Clipboard.SetDataObject(strText & ChrW(&HE151), True)
        End Sub

        ''' <summary>
        ''' Offset example: &amp;HE152 minus &amp;HE000, the first Private Use code point, is
        ''' &amp;H152, that is 338, so U+E152 sits 338 places into that area and its value is 57682.
        ''' </summary>
        Private Sub E152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E152.Click
            Call ReadTextToAppendTo(e)
            ' U+E152 lies outside the surrogate range U+D800 to U+DFFF. The appended char is
            ' therefore a complete character on its own and needs no partner unit.
            Clipboard.SetDataObject(strText & ChrW(&HE152), True)
        End Sub

        ''' <summary>
        ''' The sender parameter is never read. If a second control were added to this Handles
        ''' clause, clicking it would also copy U+E153.
        ''' </summary>
        Private Sub E153_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E153.Click
            Call ReadTextToAppendTo(e)
            ' The concatenation builds a new string and leaves strText as it was. The next click
            ' starts from whatever ReadTextToAppendTo leaves in strText, not from this result.
            Clipboard.SetDataObject(strText & ChrW(&HE153), True)
        End Sub

        ''' <summary>
        ''' U+E154 is 57684 in decimal. Like every handler here, this one adds one fixed code point
        ''' and nothing else.
        ''' </summary>
        Private Sub E154_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E154.Click
            Call ReadTextToAppendTo(e)
            ' Worked example: with strText = "x" the argument is "x" & ChrW(&HE154), two chars
            ' long, and AscW of its second char returns 57684.
            Clipboard.SetDataObject(strText & ChrW(&HE154), True)
        End Sub

        ''' <summary>
        ''' These handlers only read strText. Two clicks on E155 in a row therefore give the same
        ''' clipboard text unless ReadTextToAppendTo changes strText in between.
        ''' </summary>
        Private Sub E155_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E155.Click
            Call ReadTextToAppendTo(e)
            ' A String given to SetDataObject is offered to other programs as text, so pasting
            ' elsewhere yields strText followed by U+E155. Whether a glyph shows depends on the
            ' font of the receiving program.
            Clipboard.SetDataObject(strText & ChrW(&HE155), True)
        End Sub

        ''' <summary>
        ''' E156 is the ninth handler of the first run: &amp;H156 minus &amp;H14E is 8, with E14E
        ''' counted as the first.
        ''' </summary>
        Private Sub E156_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E156.Click
            Call ReadTextToAppendTo(e)
            ' The result length is always strText.Length plus 1. For a ten-char strText the
            ' clipboard text has 11 chars, and the last one has the value 57686.
            Clipboard.SetDataObject(strText & ChrW(&HE156), True)
        End Sub

        ''' <summary>
        ''' The methods in this file are ordered by code point, but nothing depends on that order.
        ''' VB binds each handler through its Handles clause, not through its position.
        ''' </summary>
        Private Sub E157_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E157.Click
            Call ReadTextToAppendTo(e)
            ' Written without a type suffix, &HE157 is an Integer, 57687. That lies inside the
            ' range ChrW accepts, which runs up to 65535, so the conversion cannot throw.
            Clipboard.SetDataObject(strText & ChrW(&HE157), True)
        End Sub

        ''' <summary>
        ''' The (Object, EventArgs) signature matches the EventHandler delegate behind Click.
        ''' Changing a parameter to a type that Click cannot pass would make the Handles clause fail
        ''' to compile.
        ''' </summary>
        Private Sub E158_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E158.Click
            Call ReadTextToAppendTo(e)
            ' ChrW returns a Char, and & converts it to a one-char String before joining it to
            ' strText.
            Clipboard.SetDataObject(strText & ChrW(&HE158), True)
        End Sub

        ''' <summary>
        ''' U+E159, 57689, is the twelfth code point of the first run, one below E15A, where this
        ''' run ends.
        ''' </summary>
        Private Sub E159_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E159.Click
            Call ReadTextToAppendTo(e)
            ' Char.GetUnicodeCategory reports PrivateUse for U+E159. Tests such as Char.IsLetter
            ' or Char.IsDigit therefore return False for the appended char.
            Clipboard.SetDataObject(strText & ChrW(&HE159), True)
        End Sub

        ''' <summary>
        ''' This is the last handler before a gap. The literal after &amp;HE15A, 57690, is
        ''' &amp;HE201, 57857, so the 166 code points between them have no button.
        ''' </summary>
        Private Sub E15A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E15A.Click
            Call ReadTextToAppendTo(e)
            ' Case conversion leaves Private Use chars unchanged. Passing this result through
            ' ToUpper or ToLower keeps U+E15A as it is.
            Clipboard.SetDataObject(strText & ChrW(&HE15A), True)
        End Sub

        ''' <summary>
        ''' The code points jump from E15A to E201 here, and from E253 to E301 further down. Each
        ''' handler covers only the one code point in its name, so a character in a gap gets a
        ''' button only by adding a handler and a matching control.
        ''' </summary>
        Private Sub E201_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E201.Click
            ' The second run starts here. E201 through E253 is &H253 minus &H201 plus 1, which
            ' makes 83 handlers.
            Call ReadTextToAppendTo(e)
            ' &HE201 is 57857. For strText = "ab" the clipboard gets a three-char string whose
            ' AscW values are 97, 98 and 57857.
            Clipboard.SetDataObject(strText & ChrW(&HE201), True)
        End Sub

        ''' <summary>
        ''' E202 is 57858, the run's start plus 1.
        ''' </summary>
        Private Sub E202_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E202.Click
            Call ReadTextToAppendTo(e)
            ' Saved later as UTF-8, this char takes three bytes, as does every code point from
            ' U+0800 to U+FFFF. In UTF-16, as held in a .NET string, it takes two.
            Clipboard.SetDataObject(strText & ChrW(&HE202), True)
        End Sub

        ''' <summary>
        ''' Each handler stands alone, so editing this one has no effect on E202 or E204. A change
        ''' meant for every button has to be made in each of the 168 handlers: 13, then 83, then 72.
        ''' </summary>
        Private Sub E203_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E203.Click
            Call ReadTextToAppendTo(e)
            ' The clipboard afterwards holds only this result, with U+E203 (57859) as its last
            ' char, so Clipboard.GetText reads back strText plus that one char.
            Clipboard.SetDataObject(strText & ChrW(&HE203), True)
        End Sub

        ''' <summary>
        ''' U+E204, 57860, is the fourth code point of the second run.
        ''' </summary>
        Private Sub E204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E204.Click
            Call ReadTextToAppendTo(e)
            ' If strText already ends in U+E204, the result simply holds the char twice.
            ' Duplicates pass through unchanged.
            Clipboard.SetDataObject(strText & ChrW(&HE204), True)
        End Sub

        ''' <summary>
        ''' &amp;HE205 is 57861. The run continues in single steps to E209, 57865, before moving to
        ''' the hex digits A to F.
        ''' </summary>
        Private Sub E205_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E205.Click
            Call ReadTextToAppendTo(e)
            Clipboard.SetDataObject(strText & ChrW(&HE205), True)
        End Sub

        Private Sub E206_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E206.Click
            Call ReadTextToAppendTo(e)
            ' String.Normalize leaves Private Use chars as they are, so normalizing the copied
            ' text later does not alter U+E206.
            Clipboard.SetDataObject(strText & ChrW(&HE206), True)
        End Sub

        Private Sub E207_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E207.Click
            Call ReadTextToAppendTo(e)
            ' &HE207 is 57863. In the result the last index is strText.Length, and the char at
            ' that index is always U+E207.
            Clipboard.SetDataObject(strText & ChrW(&HE207), True)
        End Sub

        Private Sub E208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E208.Click
            Call ReadTextToAppendTo(e)
            ' String.Trim will not strip U+E208 (57864) from the result, because a Private Use
            ' char is not white space.
            Clipboard.SetDataObject(strText & ChrW(&HE208), True)
        End Sub

        ''' <summary>
        ''' After E209 the next literal is E20A, not E210. The handlers step through the hex digits
        ''' A to F, E20A to E20F, before reaching E210.
        ''' </summary>
        Private Sub E209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E209.Click
            Call ReadTextToAppendTo(e)
            Clipboard.SetDataObject(strText & ChrW(&HE209), True)
        End Sub

        ''' <summary>
        ''' &amp;HE20A is 57866, which is ten above E200 and nine above E201, the first code point
        ''' of this run.
        ''' </summary>
        Private Sub E20A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E20A.Click
            Call ReadTextToAppendTo(e)
            Clipboard.SetDataObject(strText & ChrW(&HE20A), True)
        End Sub

        Private Sub E20B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E20B.Click
            Call ReadTextToAppendTo(e)
            ' Worked example: an empty strText gives ChrW(&HE20B) on its own, of length 1 and
            ' value 57867.
            Clipboard.SetDataObject(strText & ChrW(&HE20B), True)
        End Sub

        Private Sub E20C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E20C.Click
            Call ReadTextToAppendTo(e)
            Clipboard.SetDataObject(strText & ChrW(&HE20C), True)
        End Sub

        ''' <summary>
        ''' &amp;HE20D is 57869, the thirteenth code point of the second run, since &amp;H20D minus
        ''' &amp;H201 is 12.
        ''' </summary>
        Private Sub E20D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E20D.Click
            Call ReadTextToAppendTo(e)
            Clipboard.SetDataObject(strText & ChrW(&HE20D), True)
        End Sub

        Private Sub E20E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E20E.Click
            Call ReadTextToAppendTo(e)
            ' Ordinal comparison matches this char by its code unit, 57870.
            ' result.Chars(result.Length - 1) = ChrW(&HE20E) holds for every strText.
            Clipboard.SetDataObject(strText & ChrW(&HE20E), True)
        End Sub

        ''' <summary>
        ''' E20F, 57871, is the last of the A to F digits before the literal rolls over to E210.
        ''' </summary>
        Private Sub E20F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E20F.Click
            Call ReadTextToAppendTo(e)
            Clipboard.SetDataObject(strText & ChrW(&HE20F), True)
        End Sub

        ''' <summary>
        ''' From E210 on, blank lines sit inside each handler. They change nothing, and the two
        ''' steps keep the same order as above.
        ''' </summary>
        Private Sub E210_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E210.Click

            ' Nothing between this call and the clipboard line touches strText, so the value read
            ' is exactly what the call left.
            Call ReadTextToAppendTo(e)

            ' &HE210 is 57872, sixteen above E200 and fifteen past E201, the first code point of
            ' this run.
            Clipboard.SetDataObject(strText & ChrW(&HE210), True)
        End Sub

        Private Sub E211_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E211.Click

            Call ReadTextToAppendTo(e)

            ' U+E211 is 57873. With strText = "abc" the clipboard text has four chars, and the
            ' fourth has the AscW value 57873.
            Clipboard.SetDataObject(strText & ChrW(&HE211), True)
        End Sub

        Private Sub E212_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E212.Click

            Call ReadTextToAppendTo(e)

            ' Passing a String rather than a DataObject lets SetDataObject wrap it in a data
            ' object itself, so this handler chooses no clipboard format names.
            Clipboard.SetDataObject(strText & ChrW(&HE212), True)
        End Sub

        Private Sub E213_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E213.Click

            Call ReadTextToAppendTo(e)

            ' &HE213 is 57875, nineteenth in the second run: &H213 minus &H201 is &H12, which is
            ' 18, plus one.
            Clipboard.SetDataObject(strText & ChrW(&HE213), True)
        End Sub

        Private Sub E214_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E214.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE214), True)
        End Sub

        Private Sub E215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E215.Click

            Call ReadTextToAppendTo(e)

            ' &HE215 is 57877. The whole string goes to the clipboard in one call, so the
            ' clipboard never holds strText without the appended char.
            Clipboard.SetDataObject(strText & ChrW(&HE215), True)
        End Sub

        Private Sub E216_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E216.Click

            Call ReadTextToAppendTo(e)

            ' For U+E216, 57878, & joins left to right, so the char always ends the string and
            ' never comes before strText.
            Clipboard.SetDataObject(strText & ChrW(&HE216), True)
        End Sub

        Private Sub E217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E217.Click

            Call ReadTextToAppendTo(e)

            ' &HE217 is 57879, the twenty-third code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE217), True)
        End Sub

        Private Sub E218_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E218.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE218), True)
        End Sub

        Private Sub E219_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E219.Click

            Call ReadTextToAppendTo(e)

            ' &HE219 is 57881. After E219 the literals move on to E21A, again stepping through A
            ' to F before E220.
            Clipboard.SetDataObject(strText & ChrW(&HE219), True)
        End Sub

        Private Sub E21A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E21A.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE21A), True)
        End Sub

        Private Sub E21B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E21B.Click

            Call ReadTextToAppendTo(e)

            ' Result.IndexOf(ChrW(&HE21B)) returns strText.Length unless strText already holds
            ' U+E21B (57883) earlier, in which case the first position wins.
            Clipboard.SetDataObject(strText & ChrW(&HE21B), True)
        End Sub

        Private Sub E21C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E21C.Click

            Call ReadTextToAppendTo(e)

            ' &HE21C is 57884. As in the handlers around it, strText is read here only after
            ' ReadTextToAppendTo has returned.
            Clipboard.SetDataObject(strText & ChrW(&HE21C), True)
        End Sub

        Private Sub E21D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E21D.Click

            Call ReadTextToAppendTo(e)

            ' &HE21D is 57885, the twenty-ninth of the 83 handlers in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE21D), True)
        End Sub

        Private Sub E21E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E21E.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE21E), True)
        End Sub

        Private Sub E21F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E21F.Click

            Call ReadTextToAppendTo(e)

            ' &HE21F is 57887, the last value before the literal rolls over to E220.
            Clipboard.SetDataObject(strText & ChrW(&HE21F), True)
        End Sub

        Private Sub E220_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E220.Click

            Call ReadTextToAppendTo(e)

            ' &HE220 is 57888, thirty-two above E200, and this is the thirty-second handler of the
            ' run.
            Clipboard.SetDataObject(strText & ChrW(&HE220), True)
        End Sub

        Private Sub E221_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E221.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE221), True)
        End Sub

        Private Sub E222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E222.Click

            Call ReadTextToAppendTo(e)

            ' &HE222 is 57890. For strText = "A" the result is two chars with AscW values 65 and
            ' 57890.
            Clipboard.SetDataObject(strText & ChrW(&HE222), True)
        End Sub

        Private Sub E223_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E223.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE223), True)
        End Sub

        Private Sub E224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E224.Click

            Call ReadTextToAppendTo(e)

            ' &HE224 is 57892, the thirty-sixth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE224), True)
        End Sub

        Private Sub E225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E225.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE225), True)
        End Sub

        Private Sub E226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E226.Click

            Call ReadTextToAppendTo(e)

            ' Encoding.ASCII cannot represent U+E226 (57894). Its default fallback writes a
            ' question mark in its place if the pasted text is later encoded that way.
            Clipboard.SetDataObject(strText & ChrW(&HE226), True)
        End Sub

        Private Sub E227_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E227.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE227), True)
        End Sub

        Private Sub E228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E228.Click

            Call ReadTextToAppendTo(e)

            ' &HE228 is 57896, the fortieth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE228), True)
        End Sub

        Private Sub E229_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E229.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE229), True)
        End Sub

        Private Sub E22A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E22A.Click

            Call ReadTextToAppendTo(e)

            ' &HE22A is 57898. The result's Length counts UTF-16 units, so this char adds exactly
            ' 1, whereas a code point above U+FFFF would add 2.
            Clipboard.SetDataObject(strText & ChrW(&HE22A), True)
        End Sub

        Private Sub E22B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E22B.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE22B), True)
        End Sub

        Private Sub E22C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E22C.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE22C), True)
        End Sub

        Private Sub E22D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E22D.Click

            Call ReadTextToAppendTo(e)

            ' &HE22D is 57901, the forty-fifth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE22D), True)
        End Sub

        Private Sub E22E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E22E.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE22E), True)
        End Sub

        Private Sub E22F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E22F.Click

            Call ReadTextToAppendTo(e)

            ' &HE22F is 57903, the forty-seventh in the run. The next handler starts the E230
            ' block.
            Clipboard.SetDataObject(strText & ChrW(&HE22F), True)
        End Sub

        Private Sub E230_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E230.Click

            Call ReadTextToAppendTo(e)

            ' &HE230 is 57904, forty-eighth in the run, because &H230 minus &H201 is &H2F, which
            ' is 47.
            Clipboard.SetDataObject(strText & ChrW(&HE230), True)
        End Sub

        Private Sub E231_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E231.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE231), True)
        End Sub

        Private Sub E232_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E232.Click

            Call ReadTextToAppendTo(e)

            ' &HE232 is 57906. AscW on the last char of the result gives back this same number
            ' whatever strText holds.
            Clipboard.SetDataObject(strText & ChrW(&HE232), True)
        End Sub

        Private Sub E233_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E233.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE233), True)
        End Sub

        Private Sub E234_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E234.Click

            Call ReadTextToAppendTo(e)

            ' &HE234 is 57908, fifty-second in the run.
            Clipboard.SetDataObject(strText & ChrW(&HE234), True)
        End Sub

        Private Sub E235_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E235.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE235), True)
        End Sub

        Private Sub E236_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E236.Click

            Call ReadTextToAppendTo(e)

            ' &HE236 is 57910. Nothing here changes when the same button is clicked repeatedly,
            ' apart from what ReadTextToAppendTo sets.
            Clipboard.SetDataObject(strText & ChrW(&HE236), True)
        End Sub

        Private Sub E237_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E237.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE237), True)
        End Sub

        Private Sub E238_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E238.Click

            Call ReadTextToAppendTo(e)

            ' &HE238 is 57912, the fifty-sixth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE238), True)
        End Sub

        Private Sub E239_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E239.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE239), True)
        End Sub

        Private Sub E23A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E23A.Click

            Call ReadTextToAppendTo(e)

            ' &HE23A is 57914, the fifty-eighth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE23A), True)
        End Sub

        Private Sub E23B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E23B.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE23B), True)
        End Sub

        Private Sub E23C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E23C.Click

            Call ReadTextToAppendTo(e)

            ' &HE23C is 57916, the sixtieth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE23C), True)
        End Sub

        Private Sub E23D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E23D.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE23D), True)
        End Sub

        Private Sub E23E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E23E.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE23E), True)
        End Sub

        Private Sub E23F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E23F.Click

            Call ReadTextToAppendTo(e)

            ' &HE23F is 57919, the sixty-third in the run and the last before E240.
            Clipboard.SetDataObject(strText & ChrW(&HE23F), True)
        End Sub

        Private Sub E240_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E240.Click

            Call ReadTextToAppendTo(e)

            ' &HE240 is 57920, sixty-fourth in the run, exactly 64 above E200 less one for E200
            ' itself.
            Clipboard.SetDataObject(strText & ChrW(&HE240), True)
        End Sub

        Private Sub E241_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E241.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE241), True)
        End Sub

        Private Sub E242_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E242.Click

            Call ReadTextToAppendTo(e)

            ' &HE242 is 57922, the sixty-sixth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE242), True)
        End Sub

        Private Sub E243_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E243.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE243), True)
        End Sub

        Private Sub E244_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E244.Click

            Call ReadTextToAppendTo(e)

            ' &HE244 is 57924, the sixty-eighth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE244), True)
        End Sub

        Private Sub E245_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E245.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE245), True)
        End Sub

        Private Sub E246_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E246.Click

            Call ReadTextToAppendTo(e)

            ' &HE246 is 57926, the seventieth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE246), True)
        End Sub

        Private Sub E247_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E247.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE247), True)
        End Sub

        Private Sub E248_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E248.Click

            Call ReadTextToAppendTo(e)

            ' &HE248 is 57928, the seventy-second code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE248), True)
        End Sub

        Private Sub E249_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E249.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE249), True)
        End Sub

        Private Sub E24A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E24A.Click

            Call ReadTextToAppendTo(e)

            ' &HE24A is 57930, the seventy-fourth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE24A), True)
        End Sub

        Private Sub E24B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E24B.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE24B), True)
        End Sub

        Private Sub E24C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E24C.Click

            Call ReadTextToAppendTo(e)

            ' &HE24C is 57932, the seventy-sixth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE24C), True)
        End Sub

        Private Sub E24D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E24D.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE24D), True)
        End Sub

        Private Sub E24E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E24E.Click

            Call ReadTextToAppendTo(e)

            ' &HE24E is 57934, the seventy-eighth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE24E), True)
        End Sub

        Private Sub E24F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E24F.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE24F), True)
        End Sub

        Private Sub E250_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E250.Click

            Call ReadTextToAppendTo(e)

            ' &HE250 is 57936, the eightieth code point in this run.
            Clipboard.SetDataObject(strText & ChrW(&HE250), True)
        End Sub

        Private Sub E251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E251.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE251), True)
        End Sub

        Private Sub E252_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E252.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE252), True)
        End Sub

        ''' <summary>
        ''' This is the last handler of the second run. E253 (57939) is the eighty-third, and the
        ''' next literal is E301 (58113), leaving 173 code points with no button.
        ''' </summary>
        Private Sub E253_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E253.Click

            Call ReadTextToAppendTo(e)

            ' For strText = "z" the clipboard gets two chars with AscW values 122 and 57939.
            Clipboard.SetDataObject(strText & ChrW(&HE253), True)
        End Sub

        ''' <summary>
        ''' Same order as above: the preparation call first, then a single clipboard write of
        ''' strText followed by this character.
        ''' </summary>
        Private Sub E301_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E301.Click

            ' The third run is E301 through E348, that is &H348 minus &H301 plus 1, which makes 72
            ' handlers. With the 13 and 83 before it, that is 168 in all.
            Call ReadTextToAppendTo(e)

            ' &HE301 is 58113. For strText = "ok" the clipboard gets three chars with AscW values
            ' 111, 107 and 58113.
            Clipboard.SetDataObject(strText & ChrW(&HE301), True)
        End Sub

        Private Sub E302_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E302.Click

            Call ReadTextToAppendTo(e)

            ' &HE302 is 58114, the second code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE302), True)
        End Sub

        Private Sub E303_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E303.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE303), True)
        End Sub

        Private Sub E304_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E304.Click

            Call ReadTextToAppendTo(e)

            ' &HE304 is 58116, the fourth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE304), True)
        End Sub

        Private Sub E305_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E305.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE305), True)
        End Sub

        Private Sub E306_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E306.Click

            Call ReadTextToAppendTo(e)

            ' &HE306 is 58118, the sixth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE306), True)
        End Sub

        Private Sub E307_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E307.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE307), True)
        End Sub

        Private Sub E308_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E308.Click

            Call ReadTextToAppendTo(e)

            ' &HE308 is 58120, the eighth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE308), True)
        End Sub

        Private Sub E309_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E309.Click

            Call ReadTextToAppendTo(e)

            ' &HE309 is 58121. After it the literals go on to E30A, stepping through A to F before
            ' E310.
            Clipboard.SetDataObject(strText & ChrW(&HE309), True)
        End Sub

        Private Sub E30A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E30A.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE30A), True)
        End Sub

        Private Sub E30B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E30B.Click

            Call ReadTextToAppendTo(e)

            ' &HE30B is 58123, the eleventh code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE30B), True)
        End Sub

        Private Sub E30C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E30C.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE30C), True)
        End Sub

        Private Sub E30D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E30D.Click

            Call ReadTextToAppendTo(e)

            ' &HE30D is 58125, the thirteenth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE30D), True)
        End Sub

        Private Sub E30E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E30E.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE30E), True)
        End Sub

        Private Sub E30F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E30F.Click

            Call ReadTextToAppendTo(e)

            ' &HE30F is 58127, fifteenth in this run, since &H30F minus &H301 is 14.
            Clipboard.SetDataObject(strText & ChrW(&HE30F), True)
        End Sub

        Private Sub E310_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E310.Click

            Call ReadTextToAppendTo(e)

            ' &HE310 is 58128, the sixteenth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE310), True)
        End Sub

        Private Sub E311_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E311.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE311), True)
        End Sub

        Private Sub E312_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E312.Click

            Call ReadTextToAppendTo(e)

            ' &HE312 is 58130, the eighteenth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE312), True)
        End Sub

        Private Sub E313_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E313.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE313), True)
        End Sub

        Private Sub E314_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E314.Click

            Call ReadTextToAppendTo(e)

            ' &HE314 is 58132, the twentieth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE314), True)
        End Sub

        Private Sub E315_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E315.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE315), True)
        End Sub

        Private Sub E316_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E316.Click

            Call ReadTextToAppendTo(e)

            ' &HE316 is 58134, the twenty-second code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE316), True)
        End Sub

        Private Sub E317_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E317.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE317), True)
        End Sub

        Private Sub E318_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E318.Click

            Call ReadTextToAppendTo(e)

            ' &HE318 is 58136, the twenty-fourth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE318), True)
        End Sub

        Private Sub E319_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E319.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE319), True)
        End Sub

        Private Sub E31A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E31A.Click

            Call ReadTextToAppendTo(e)

            ' &HE31A is 58138, the twenty-sixth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE31A), True)
        End Sub

        Private Sub E31B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E31B.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE31B), True)
        End Sub

        Private Sub E31C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E31C.Click

            Call ReadTextToAppendTo(e)

            ' &HE31C is 58140, the twenty-eighth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE31C), True)
        End Sub

        Private Sub E31D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E31D.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE31D), True)
        End Sub

        Private Sub E31E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E31E.Click

            Call ReadTextToAppendTo(e)

            ' &HE31E is 58142, the thirtieth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE31E), True)
        End Sub

        Private Sub E31F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E31F.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE31F), True)
        End Sub

        Private Sub E320_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E320.Click

            Call ReadTextToAppendTo(e)

            ' &HE320 is 58144, thirty-second in this run, because &H320 minus &H301 is &H1F, which
            ' is 31.
            Clipboard.SetDataObject(strText & ChrW(&HE320), True)
        End Sub

        Private Sub E321_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E321.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE321), True)
        End Sub

        Private Sub E322_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E322.Click

            Call ReadTextToAppendTo(e)

            ' &HE322 is 58146, the thirty-fourth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE322), True)
        End Sub

        Private Sub E323_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E323.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE323), True)
        End Sub

        Private Sub E324_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E324.Click

            Call ReadTextToAppendTo(e)

            ' &HE324 is 58148, the thirty-sixth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE324), True)
        End Sub

        Private Sub E325_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E325.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE325), True)
        End Sub

        Private Sub E326_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E326.Click

            Call ReadTextToAppendTo(e)

            ' &HE326 is 58150, the thirty-eighth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE326), True)
        End Sub

        Private Sub E327_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E327.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE327), True)
        End Sub

        Private Sub E328_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E328.Click

            Call ReadTextToAppendTo(e)

            ' &HE328 is 58152, the fortieth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE328), True)
        End Sub

        Private Sub E329_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E329.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE329), True)
        End Sub

        Private Sub E32A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E32A.Click

            Call ReadTextToAppendTo(e)

            ' &HE32A is 58154, the forty-second code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE32A), True)
        End Sub

        Private Sub E32B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E32B.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE32B), True)
        End Sub

        Private Sub E32C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E32C.Click

            Call ReadTextToAppendTo(e)

            ' &HE32C is 58156, the forty-fourth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE32C), True)
        End Sub

        Private Sub E32D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E32D.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE32D), True)
        End Sub

        Private Sub E32E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E32E.Click

            Call ReadTextToAppendTo(e)

            ' &HE32E is 58158, the forty-sixth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE32E), True)
        End Sub

        Private Sub E32F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E32F.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE32F), True)
        End Sub

        Private Sub E330_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E330.Click

            Call ReadTextToAppendTo(e)

            ' &HE330 is 58160, the forty-eighth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE330), True)
        End Sub

        Private Sub E331_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E331.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE331), True)
        End Sub

        Private Sub E332_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E332.Click

            Call ReadTextToAppendTo(e)

            ' &HE332 is 58162, the fiftieth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE332), True)
        End Sub

        Private Sub E333_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E333.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE333), True)
        End Sub

        Private Sub E334_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E334.Click

            Call ReadTextToAppendTo(e)

            ' &HE334 is 58164, the fifty-second code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE334), True)
        End Sub

        Private Sub E335_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E335.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE335), True)
        End Sub

        Private Sub E336_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E336.Click

            Call ReadTextToAppendTo(e)

            ' &HE336 is 58166, the fifty-fourth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE336), True)
        End Sub

        Private Sub E337_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E337.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE337), True)
        End Sub

        Private Sub E338_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E338.Click

            Call ReadTextToAppendTo(e)

            ' &HE338 is 58168, the fifty-sixth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE338), True)
        End Sub

        Private Sub E339_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E339.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE339), True)
        End Sub

        Private Sub E33A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E33A.Click

            Call ReadTextToAppendTo(e)

            ' &HE33A is 58170, the fifty-eighth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE33A), True)
        End Sub

        Private Sub E33B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E33B.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE33B), True)
        End Sub

        Private Sub E33C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E33C.Click

            Call ReadTextToAppendTo(e)

            ' &HE33C is 58172, the sixtieth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE33C), True)
        End Sub

        Private Sub E33D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E33D.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE33D), True)
        End Sub

        Private Sub E33E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E33E.Click

            Call ReadTextToAppendTo(e)

            ' &HE33E is 58174, the sixty-second code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE33E), True)
        End Sub

        Private Sub E33F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E33F.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE33F), True)
        End Sub

        Private Sub E340_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E340.Click

            Call ReadTextToAppendTo(e)

            ' &HE340 is 58176, the sixty-fourth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE340), True)
        End Sub

        Private Sub E341_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E341.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE341), True)
        End Sub

        Private Sub E342_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E342.Click

            Call ReadTextToAppendTo(e)

            ' &HE342 is 58178, the sixty-sixth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE342), True)
        End Sub

        Private Sub E343_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E343.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE343), True)
        End Sub

        Private Sub E344_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E344.Click

            Call ReadTextToAppendTo(e)

            ' &HE344 is 58180, the sixty-eighth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE344), True)
        End Sub

        Private Sub E345_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E345.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE345), True)
        End Sub

        Private Sub E346_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E346.Click

            Call ReadTextToAppendTo(e)

            ' &HE346 is 58182, the seventieth code point of this run.
            Clipboard.SetDataObject(strText & ChrW(&HE346), True)
        End Sub

        Private Sub E347_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E347.Click

            Call ReadTextToAppendTo(e)

            Clipboard.SetDataObject(strText & ChrW(&HE347), True)
        End Sub

        ''' <summary>
        ''' This is the last handler. E348 (58184) is the seventy-second of its run and the highest
        ''' code point any button copies, still well below U+F8FF (63743), where the Private Use
        ''' Area ends.
        ''' </summary>
        Private Sub E348_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E348.Click

            ' As everywhere above, the preparation call comes first, and strText is read only
            ' after it returns.
            Call ReadTextToAppendTo(e)

            ' For strText = "end" the clipboard ends up holding four chars, the last with AscW
            ' value 58184: one char more than strText, as in every handler here.
            Clipboard.SetDataObject(strText & ChrW(&HE348), True)
        End Sub

End Class
