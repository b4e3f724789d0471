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
        ReadTextToAppendTo(e)
        ' ChrW maps a negative argument n in -32768..-1 to the code unit 65536 + n. Here 65536 -
        ' 8191 = 57345 = &HE001, the same hex as the control name E001. With String and Char
        ' operands, + concatenates rather than adds. Passing True keeps the text on the clipboard
        ' after the palette closes, so it can still be pasted into another application.
        Clipboard.SetDataObject(strText + ChrW(0 - 8191), True)
    End Sub

    Private Sub E002_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E002.Click
        ReadTextToAppendTo(e)
        ' Each handler in this run lowers the magnitude by one per code point: 65536 - 8190 =
        ' 57346 = &HE002. For any symbol, the argument is its code point minus 65536, so &HE002 -
        ' 65536 = -8190.
        Clipboard.SetDataObject(strText + ChrW(0 - 8190), True)
    End Sub

    Private Sub E003_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E003.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8189), True)
    End Sub

    Private Sub E004_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E004.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8188), True)
    End Sub

    Private Sub E005_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E005.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8187), True)
    End Sub

    Private Sub E006_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E006.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8186), True)
    End Sub

    Private Sub E007_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E007.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8185), True)
    End Sub

    Private Sub E008_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E008.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8184), True)
    End Sub

    Private Sub E009_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E009.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8183), True)
    End Sub

    Private Sub E00A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00A.Click
        ReadTextToAppendTo(e)
        ' Hex letters in the control name keep counting: 65536 - 8182 = 57354 = &HE00A.
        Clipboard.SetDataObject(strText + ChrW(0 - 8182), True)
    End Sub

    Private Sub E00B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8181), True)
    End Sub

    Private Sub E00C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8180), True)
    End Sub
    Private Sub E00D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8179), True)
    End Sub

    Private Sub E00E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8178), True)
    End Sub

    Private Sub E00F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E00F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8177), True)
    End Sub

    Private Sub E010_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E010.Click
        ReadTextToAppendTo(e)
        ' 65536 - 8176 = 57360 = &HE010, sixteen code points after E000.
        Clipboard.SetDataObject(strText + ChrW(0 - 8176), True)
    End Sub

    Private Sub E011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E011.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8175), True)
    End Sub

    Private Sub E012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E012.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8174), True)
    End Sub

    Private Sub E013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E013.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8173), True)
    End Sub
    Private Sub E014_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E014.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8172), True)
    End Sub

    Private Sub E015_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E015.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8171), True)
    End Sub

    Private Sub E016_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E016.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8170), True)
    End Sub
    Private Sub E017_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E017.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8169), True)
    End Sub
    Private Sub E018_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E018.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8168), True)
    End Sub
    Private Sub E019_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E019.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8167), True)
    End Sub

    Private Sub E01A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8166), True)
    End Sub

    Private Sub E01B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8165), True)
    End Sub

    Private Sub E01C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8164), True)
    End Sub

    Private Sub E01D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8163), True)
    End Sub

    Private Sub E01E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8162), True)
    End Sub

    Private Sub E01F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E01F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8161), True)
    End Sub
    Private Sub E020_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E020.Click
        ReadTextToAppendTo(e)
        ' 65536 - 8160 = 57376 = &HE020.
        Clipboard.SetDataObject(strText + ChrW(0 - 8160), True)
    End Sub
    Private Sub E021_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E021.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8159), True)
    End Sub
    Private Sub E022_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E022.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8158), True)
    End Sub

    Private Sub E023_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E023.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8157), True)
    End Sub

    Private Sub E024_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E024.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8156), True)
    End Sub

    Private Sub E025_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E025.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8155), True)
    End Sub
    Private Sub E026_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E026.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8154), True)
    End Sub
    Private Sub E027_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E027.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8153), True)
    End Sub
    Private Sub E028_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E028.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8152), True)
    End Sub

    Private Sub E029_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E029.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8151), True)
    End Sub

    Private Sub E02A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8150), True)
    End Sub

    Private Sub E02B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8149), True)
    End Sub

    Private Sub E02C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8148), True)
    End Sub
    Private Sub E02D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8147), True)
    End Sub
    Private Sub E02E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8146), True)
    End Sub
    Private Sub E02F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E02F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8145), True)
    End Sub

    Private Sub E030_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E030.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8144), True)
    End Sub

    Private Sub E031_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E031.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8143), True)
    End Sub

    Private Sub E032_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E032.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8142), True)
    End Sub
    Private Sub E033_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E033.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8141), True)
    End Sub
    Private Sub E034_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E034.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8140), True)
    End Sub
    Private Sub E035_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E035.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8139), True)
    End Sub

    Private Sub E036_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E036.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8138), True)
    End Sub

    Private Sub E037_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E037.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8137), True)
    End Sub

    Private Sub E038_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E038.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8136), True)
    End Sub
    Private Sub E039_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E039.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8135), True)
    End Sub
    Private Sub E03A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8134), True)
    End Sub
    Private Sub E03B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8133), True)
    End Sub

    Private Sub E03C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8132), True)
    End Sub

    Private Sub E03D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8131), True)
    End Sub

    Private Sub E03E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8130), True)
    End Sub
    Private Sub E03F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E03F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8129), True)
    End Sub
    Private Sub E040_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E040.Click
        ReadTextToAppendTo(e)
        ' 65536 - 8128 = 57408 = &HE040.
        Clipboard.SetDataObject(strText + ChrW(0 - 8128), True)
    End Sub
    Private Sub E041_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E041.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8127), True)
    End Sub

    Private Sub E042_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E042.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8126), True)
    End Sub

    Private Sub E043_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E043.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8125), True)
    End Sub

    Private Sub E044_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E044.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8124), True)
    End Sub
    Private Sub E045_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E045.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8123), True)
    End Sub
    Private Sub E046_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E046.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8122), True)
    End Sub
    Private Sub E047_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E047.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8121), True)
    End Sub

    Private Sub E048_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E048.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8120), True)
    End Sub

    Private Sub E049_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E049.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8119), True)
    End Sub

    Private Sub E04A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8118), True)
    End Sub
    Private Sub E04B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8117), True)
    End Sub
    Private Sub E04C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8116), True)
    End Sub
    Private Sub E04D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8115), True)
    End Sub
    Private Sub E04E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8114), True)
    End Sub
    Private Sub E04F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E04F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8113), True)
    End Sub

    Private Sub E050_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E050.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8112), True)
    End Sub

    Private Sub E051_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E051.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8111), True)
    End Sub

    Private Sub E052_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E052.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8110), True)
    End Sub
    Private Sub E053_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E053.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8109), True)
    End Sub
    Private Sub E054_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E054.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8108), True)
    End Sub
    Private Sub E055_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E055.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8107), True)
    End Sub

    Private Sub E056_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E056.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8106), True)
    End Sub

    Private Sub E057_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E057.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8105), True)
    End Sub

    Private Sub E058_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E058.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8104), True)
    End Sub
    Private Sub E059_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E059.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 8103), True)
    End Sub
    Private Sub E05A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E05A.Click
        ReadTextToAppendTo(e)
        ' Last handler of the first run: 65536 - 8102 = 57434 = &HE05A. No handler here produces
        ' E05B through E100, so the next control jumps straight to E101.
        Clipboard.SetDataObject(strText + ChrW(0 - 8102), True)
    End Sub
    ''' <summary>
    ''' The second run starts at 65536 - 7935 = 57601 = &amp;HE101. This method name does not follow
    ''' the control name. Only the Handles E101.Click clause connects it to the symbol, so renaming
    ''' the method changes nothing, but removing the clause leaves E101 with no click response.
    ''' </summary>
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E101.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7935), True)
    End Sub
    ''' <summary>
    ''' PictureBox14_Click is bound to E102 (65536 - 7934 = 57602 = &amp;HE102). The PictureBox
    ''' number has no relation to the code point; go by the Handles clause.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E102.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7934), True)
    End Sub
    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E103.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7933), True)
    End Sub

    ''' <summary>
    ''' PictureBox6 handles E104 (65536 - 7932 = &amp;HE104). The PictureBox names run 15, 14, 13, 6
    ''' to 12, then 1 to 5, while the code points rise by one each time.
    ''' </summary>
    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E104.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7932), True)
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E105.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7931), True)
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E106.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7930), True)
    End Sub
    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E107.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7929), True)
    End Sub
    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E108.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7928), True)
    End Sub
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E109.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7927), True)
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7926), True)
    End Sub

    ''' <summary>
    ''' PictureBox1 handles E10B: 65536 - 7925 = 57611 = &amp;HE10B.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7925), True)
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7924), True)
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7923), True)
    End Sub
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7922), True)
    End Sub
    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E10F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7921), True)
    End Sub

    ''' <summary>
    ''' From here on, handler names match their controls again: 65536 - 7920 = 57616 = &amp;HE110.
    ''' </summary>
    Private Sub E110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E110.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7920), True)
    End Sub

    Private Sub E111_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E111.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7919), True)
    End Sub

    Private Sub E112_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E112.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7918), True)
    End Sub

    Private Sub E113_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E113.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7917), True)
    End Sub
    Private Sub E114_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E114.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7916), True)
    End Sub
    Private Sub E115_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E115.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7915), True)
    End Sub
    Private Sub E116_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E116.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7914), True)
    End Sub
    Private Sub E117_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E117.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7913), True)
    End Sub

    Private Sub E118_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E118.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7912), True)
    End Sub

    Private Sub E119_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E119.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7911), True)
    End Sub

    Private Sub E11A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7910), True)
    End Sub
    Private Sub E11B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7909), True)
    End Sub
    Private Sub E11C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7908), True)
    End Sub
    Private Sub E11D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7907), True)
    End Sub
    Private Sub E11E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7906), True)
    End Sub


    Private Sub E11F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E11F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7905), True)
    End Sub

    Private Sub E120_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E120.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7904), True)
    End Sub

    Private Sub E121_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E121.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7903), True)
    End Sub

    Private Sub E122_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E122.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7902), True)
    End Sub
    Private Sub E123_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E123.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7901), True)
    End Sub
    Private Sub E124_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E124.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7900), True)
    End Sub
    Private Sub E125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E125.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7899), True)
    End Sub

    Private Sub E126_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E126.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7898), True)
    End Sub

    Private Sub E127_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E127.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7897), True)
    End Sub

    Private Sub E128_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E128.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7896), True)
    End Sub
    Private Sub E129_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E129.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7895), True)
    End Sub
    Private Sub E12A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7894), True)
    End Sub
    Private Sub E12B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7893), True)
    End Sub

    Private Sub E12C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7892), True)
    End Sub
    Private Sub E12D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7891), True)
    End Sub
    Private Sub E12E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7890), True)
    End Sub
    Private Sub E12F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E12F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7889), True)
    End Sub

    Private Sub E130_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E130.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7888), True)
    End Sub

    Private Sub E131_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E131.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7887), True)
    End Sub

    Private Sub E132_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E132.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7886), True)
    End Sub
    Private Sub E133_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E133.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7885), True)
    End Sub
    Private Sub E134_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E134.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7884), True)
    End Sub
    Private Sub E135_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E135.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7883), True)
    End Sub
    Private Sub E136_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E136.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7882), True)
    End Sub

    Private Sub E137_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E137.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7881), True)
    End Sub

    Private Sub E138_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E138.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7880), True)
    End Sub

    Private Sub E139_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E139.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7879), True)
    End Sub
    Private Sub E13A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7878), True)
    End Sub
    Private Sub E13B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7877), True)
    End Sub
    Private Sub E13C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7876), True)
    End Sub
    Private Sub E13D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7875), True)
    End Sub

    Private Sub E13E_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13E.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7874), True)
    End Sub

    Private Sub E13F_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E13F.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7873), True)
    End Sub

    Private Sub E140_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E140.Click
        ReadTextToAppendTo(e)
        ' 65536 - 7872 = 57664 = &HE140.
        Clipboard.SetDataObject(strText + ChrW(0 - 7872), True)
    End Sub
    Private Sub E141_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E141.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7871), True)
    End Sub
    Private Sub E142_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E142.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7870), True)
    End Sub
    Private Sub E143_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E143.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7869), True)
    End Sub

    Private Sub E144_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E144.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7868), True)
    End Sub

    Private Sub E145_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E145.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7867), True)
    End Sub

    Private Sub E146_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E146.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7866), True)
    End Sub
    Private Sub E147_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E147.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7865), True)
    End Sub
    Private Sub E148_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E148.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7864), True)
    End Sub
    Private Sub E149_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E149.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7863), True)
    End Sub

    Private Sub E14A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14A.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7862), True)
    End Sub

    Private Sub E14B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14B.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7861), True)
    End Sub

    Private Sub E14C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14C.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7860), True)
    End Sub
    ''' <summary>
    ''' Final symbol: 65536 - 7859 = 57677 = &amp;HE14D. The two runs cover &amp;HE001-&amp;HE05A
    ''' and &amp;HE101-&amp;HE14D, which is 90 + 77 = 167 handlers. All of these lie in the Unicode
    ''' Private Use Area U+E000-U+F8FF, so how a receiving application shows them depends on its
    ''' font.
    ''' </summary>
    Private Sub E14D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles E14D.Click
        ReadTextToAppendTo(e)
        Clipboard.SetDataObject(strText + ChrW(0 - 7859), True)
    End Sub
End Class
