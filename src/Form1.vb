Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The Windows Forms designer rewrites this region whenever the form is edited in design view,
    ''' so hand-written changes made here can be lost. Hand-written members belong outside the
    ''' region, as the three fields after it are. WithEvents lets a method bind to this field's
    ''' events with a Handles clause. Assigning a different PictureBox to the field moves those
    ''' handlers to the new object, and assigning Nothing detaches them. Removing WithEvents makes
    ''' every Handles clause that names the field fail to compile. Friend lets any code in the same
    ''' assembly read or replace the field. The same rules hold for every WithEvents field in this
    ''' region. The field name is also what the designer writes into its generated code and what
    ''' Handles clauses refer to, so a rename must reach all of those references at once. The order
    ''' of these declarations has no effect at run time. Position, stacking and tab order come from
    ''' each control's properties and from the order controls are added to a Controls collection.
    ''' </summary>
    Friend WithEvents E124 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each of these fields holds Nothing until code creates a PictureBox and assigns it, so
    ''' reading a property such as E123.Image before then throws NullReferenceException. After the
    ''' control is disposed, the field still refers to the disposed object and does not become
    ''' Nothing. IsDisposed tells the two states apart, and operations that need a window handle
    ''' then throw ObjectDisposedException.
    ''' </summary>
    Friend WithEvents E123 As System.Windows.Forms.PictureBox
    Friend WithEvents E122 As System.Windows.Forms.PictureBox
    Friend WithEvents E125 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive, so E12D and e12d name the same field. A new
    ''' declaration that differs from an existing one only in letter case is a duplicate-declaration
    ''' error, and code may spell any of these names in either case.
    ''' </summary>
    Friend WithEvents E12D As System.Windows.Forms.PictureBox
    Friend WithEvents E12C As System.Windows.Forms.PictureBox
    Friend WithEvents E126 As System.Windows.Forms.PictureBox
    Friend WithEvents E12B As System.Windows.Forms.PictureBox
    Friend WithEvents E12A As System.Windows.Forms.PictureBox
    Friend WithEvents E129 As System.Windows.Forms.PictureBox
    Friend WithEvents E127 As System.Windows.Forms.PictureBox
    Friend WithEvents E110 As System.Windows.Forms.PictureBox
    Friend WithEvents E111 As System.Windows.Forms.PictureBox
    Friend WithEvents E112 As System.Windows.Forms.PictureBox
    Friend WithEvents E128 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The field name and the control's Name property are separate. Controls.Find and the string
    ''' indexer of a Controls collection match the Name property, not the field. Renaming the field
    ''' alone therefore leaves such lookups unchanged, and changing Name at run time leaves the
    ''' field pointing at the same control. The string indexer returns Nothing when no child has
    ''' that Name, so its result needs a check before use. Find returns an array, which is empty
    ''' when nothing matches.
    ''' </summary>
    Friend WithEvents E119 As System.Windows.Forms.PictureBox
    Friend WithEvents E118 As System.Windows.Forms.PictureBox
    Friend WithEvents E117 As System.Windows.Forms.PictureBox
    Friend WithEvents E121 As System.Windows.Forms.PictureBox
    Friend WithEvents E116 As System.Windows.Forms.PictureBox
    Friend WithEvents E115 As System.Windows.Forms.PictureBox
    Friend WithEvents E114 As System.Windows.Forms.PictureBox
    Friend WithEvents E120 As System.Windows.Forms.PictureBox
    Friend WithEvents E113 As System.Windows.Forms.PictureBox
    Friend WithEvents E11E As System.Windows.Forms.PictureBox
    Friend WithEvents E11D As System.Windows.Forms.PictureBox
    Friend WithEvents E11F As System.Windows.Forms.PictureBox
    Friend WithEvents E11C As System.Windows.Forms.PictureBox
    Friend WithEvents E11B As System.Windows.Forms.PictureBox
    Friend WithEvents E11A As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' One method can name many of these fields in a single Handles clause, for example Handles
    ''' E138.Click, E101.Click. The sender argument then carries the PictureBox that raised the
    ''' event, and DirectCast(sender, PictureBox) recovers it. Comparing sender with a field by Is
    ''' tells which one it was. A handler that also listens to a different control type needs
    ''' TryCast, because DirectCast throws InvalidCastException on a mismatched type.
    ''' </summary>
    Friend WithEvents E138 As System.Windows.Forms.PictureBox
    Friend WithEvents E101 As System.Windows.Forms.PictureBox
    Friend WithEvents E102 As System.Windows.Forms.PictureBox
    Friend WithEvents E103 As System.Windows.Forms.PictureBox
    Friend WithEvents E139 As System.Windows.Forms.PictureBox
    Friend WithEvents E10A As System.Windows.Forms.PictureBox
    Friend WithEvents E109 As System.Windows.Forms.PictureBox
    Friend WithEvents E108 As System.Windows.Forms.PictureBox
    Friend WithEvents E13A As System.Windows.Forms.PictureBox
    Friend WithEvents E107 As System.Windows.Forms.PictureBox
    Friend WithEvents E106 As System.Windows.Forms.PictureBox
    Friend WithEvents E105 As System.Windows.Forms.PictureBox
    Friend WithEvents E13B As System.Windows.Forms.PictureBox
    Friend WithEvents E104 As System.Windows.Forms.PictureBox
    Friend WithEvents E10F As System.Windows.Forms.PictureBox
    Friend WithEvents E10E As System.Windows.Forms.PictureBox
    Friend WithEvents E13C As System.Windows.Forms.PictureBox
    Friend WithEvents E10D As System.Windows.Forms.PictureBox
    Friend WithEvents E10C As System.Windows.Forms.PictureBox
    Friend WithEvents E10B As System.Windows.Forms.PictureBox
    Friend WithEvents E131 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' In its default setup a PictureBox cannot take the input focus, so keyboard input goes to
    ''' some other control or to the form rather than to these fields. Code that reacts to keys
    ''' while a picture is shown has to handle them on the form, for example with KeyPreview set to
    ''' True.
    ''' </summary>
    Friend WithEvents E03D As System.Windows.Forms.PictureBox
    Friend WithEvents E03E As System.Windows.Forms.PictureBox
    Friend WithEvents E03F As System.Windows.Forms.PictureBox
    Friend WithEvents E132 As System.Windows.Forms.PictureBox
    Friend WithEvents E046 As System.Windows.Forms.PictureBox
    Friend WithEvents E045 As System.Windows.Forms.PictureBox
    Friend WithEvents E044 As System.Windows.Forms.PictureBox
    Friend WithEvents E133 As System.Windows.Forms.PictureBox
    Friend WithEvents E043 As System.Windows.Forms.PictureBox
    Friend WithEvents E042 As System.Windows.Forms.PictureBox
    Friend WithEvents E041 As System.Windows.Forms.PictureBox
    Friend WithEvents E134 As System.Windows.Forms.PictureBox
    Friend WithEvents E040 As System.Windows.Forms.PictureBox
    Friend WithEvents E04B As System.Windows.Forms.PictureBox
    Friend WithEvents E04A As System.Windows.Forms.PictureBox
    Friend WithEvents E135 As System.Windows.Forms.PictureBox
    Friend WithEvents E049 As System.Windows.Forms.PictureBox
    Friend WithEvents E048 As System.Windows.Forms.PictureBox
    Friend WithEvents E047 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' MouseClick and MouseDown supply a MouseEventArgs whose Location is in the control's own
    ''' client coordinates, with (0, 0) at its top-left corner. For a box with no border at Location
    ''' (200, 40) on its page, a click at page point (210, 45) arrives as (10, 5). PointToScreen, or
    ''' the parent's PointToClient, converts between the two frames.
    ''' </summary>
    Friend WithEvents E136 As System.Windows.Forms.PictureBox
    Friend WithEvents E04C As System.Windows.Forms.PictureBox
    Friend WithEvents E04D As System.Windows.Forms.PictureBox
    Friend WithEvents E04E As System.Windows.Forms.PictureBox
    Friend WithEvents E137 As System.Windows.Forms.PictureBox
    Friend WithEvents E055 As System.Windows.Forms.PictureBox
    Friend WithEvents E054 As System.Windows.Forms.PictureBox
    Friend WithEvents E053 As System.Windows.Forms.PictureBox
    Friend WithEvents E130 As System.Windows.Forms.PictureBox
    Friend WithEvents E052 As System.Windows.Forms.PictureBox
    Friend WithEvents E051 As System.Windows.Forms.PictureBox
    Friend WithEvents E050 As System.Windows.Forms.PictureBox
    Friend WithEvents E12F As System.Windows.Forms.PictureBox
    Friend WithEvents E04F As System.Windows.Forms.PictureBox
    Friend WithEvents E05A As System.Windows.Forms.PictureBox
    Friend WithEvents E059 As System.Windows.Forms.PictureBox
    Friend WithEvents E12E As System.Windows.Forms.PictureBox
    Friend WithEvents E058 As System.Windows.Forms.PictureBox
    Friend WithEvents E057 As System.Windows.Forms.PictureBox
    Friend WithEvents E056 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each PictureBox may be read or changed only on the thread that created its window handle.
    ''' Code running on a worker thread must pass the change through Invoke or BeginInvoke, and
    ''' InvokeRequired reports True when that is needed. A direct cross-thread call raises
    ''' InvalidOperationException when Control.CheckForIllegalCrossThreadCalls is True, which is its
    ''' default while a debugger is attached.
    ''' </summary>
    Friend WithEvents E147 As System.Windows.Forms.PictureBox
    Friend WithEvents E037 As System.Windows.Forms.PictureBox
    Friend WithEvents E036 As System.Windows.Forms.PictureBox
    Friend WithEvents E035 As System.Windows.Forms.PictureBox
    Friend WithEvents E148 As System.Windows.Forms.PictureBox
    Friend WithEvents E034 As System.Windows.Forms.PictureBox
    Friend WithEvents E033 As System.Windows.Forms.PictureBox
    Friend WithEvents E03C As System.Windows.Forms.PictureBox
    Friend WithEvents E149 As System.Windows.Forms.PictureBox
    Friend WithEvents E03B As System.Windows.Forms.PictureBox
    Friend WithEvents E03A As System.Windows.Forms.PictureBox
    Friend WithEvents E039 As System.Windows.Forms.PictureBox
    Friend WithEvents E14A As System.Windows.Forms.PictureBox
    Friend WithEvents E038 As System.Windows.Forms.PictureBox
    Friend WithEvents E02E As System.Windows.Forms.PictureBox
    Friend WithEvents E14B As System.Windows.Forms.PictureBox
    Friend WithEvents E02F As System.Windows.Forms.PictureBox
    Friend WithEvents E030 As System.Windows.Forms.PictureBox
    Friend WithEvents E032 As System.Windows.Forms.PictureBox
    Friend WithEvents E140 As System.Windows.Forms.PictureBox
    Friend WithEvents E031 As System.Windows.Forms.PictureBox
    Friend WithEvents E01F As System.Windows.Forms.PictureBox
    Friend WithEvents E020 As System.Windows.Forms.PictureBox
    Friend WithEvents E141 As System.Windows.Forms.PictureBox
    Friend WithEvents E021 As System.Windows.Forms.PictureBox
    Friend WithEvents E028 As System.Windows.Forms.PictureBox
    Friend WithEvents E027 As System.Windows.Forms.PictureBox
    Friend WithEvents E142 As System.Windows.Forms.PictureBox
    Friend WithEvents E026 As System.Windows.Forms.PictureBox
    Friend WithEvents E025 As System.Windows.Forms.PictureBox
    Friend WithEvents E024 As System.Windows.Forms.PictureBox
    Friend WithEvents E143 As System.Windows.Forms.PictureBox
    Friend WithEvents E023 As System.Windows.Forms.PictureBox
    Friend WithEvents E022 As System.Windows.Forms.PictureBox
    Friend WithEvents E02D As System.Windows.Forms.PictureBox
    Friend WithEvents E144 As System.Windows.Forms.PictureBox
    Friend WithEvents E02C As System.Windows.Forms.PictureBox
    Friend WithEvents E02B As System.Windows.Forms.PictureBox
    Friend WithEvents E02A As System.Windows.Forms.PictureBox
    Friend WithEvents E145 As System.Windows.Forms.PictureBox
    Friend WithEvents E029 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A control has at most one parent. Adding one of these PictureBoxes to another Controls
    ''' collection, such as a different TabPage's, removes it from the collection it was in, so
    ''' moving a picture between pages needs only the Add call. The field keeps referring to the
    ''' same object through the move.
    ''' </summary>
    Friend WithEvents E010 As System.Windows.Forms.PictureBox
    Friend WithEvents E011 As System.Windows.Forms.PictureBox
    Friend WithEvents E146 As System.Windows.Forms.PictureBox
    Friend WithEvents E012 As System.Windows.Forms.PictureBox
    Friend WithEvents E019 As System.Windows.Forms.PictureBox
    Friend WithEvents E018 As System.Windows.Forms.PictureBox
    Friend WithEvents E13F As System.Windows.Forms.PictureBox
    Friend WithEvents E017 As System.Windows.Forms.PictureBox
    Friend WithEvents E016 As System.Windows.Forms.PictureBox
    Friend WithEvents E015 As System.Windows.Forms.PictureBox
    Friend WithEvents E13E As System.Windows.Forms.PictureBox
    Friend WithEvents E014 As System.Windows.Forms.PictureBox
    Friend WithEvents E013 As System.Windows.Forms.PictureBox
    Friend WithEvents E01E As System.Windows.Forms.PictureBox
    Friend WithEvents E13D As System.Windows.Forms.PictureBox
    Friend WithEvents E01D As System.Windows.Forms.PictureBox
    Friend WithEvents E01C As System.Windows.Forms.PictureBox
    Friend WithEvents E01B As System.Windows.Forms.PictureBox
    Friend WithEvents E156 As System.Windows.Forms.PictureBox
    Friend WithEvents E01A As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Within one Controls collection, index 0 is drawn on top where controls overlap, and
    ''' Controls.Add appends at the end, which is the bottom. After Add(A) and then Add(B), A sits
    ''' at index 0 and covers B. BringToFront moves a control to index 0, SendToBack moves it to the
    ''' last index, and SetChildIndex sets the index directly.
    ''' </summary>
    Friend WithEvents E00A As System.Windows.Forms.PictureBox
    Friend WithEvents E009 As System.Windows.Forms.PictureBox
    Friend WithEvents E157 As System.Windows.Forms.PictureBox
    Friend WithEvents E008 As System.Windows.Forms.PictureBox
    Friend WithEvents E00F As System.Windows.Forms.PictureBox
    Friend WithEvents E00E As System.Windows.Forms.PictureBox
    Friend WithEvents E158 As System.Windows.Forms.PictureBox
    Friend WithEvents E00D As System.Windows.Forms.PictureBox
    Friend WithEvents E00C As System.Windows.Forms.PictureBox
    Friend WithEvents E00B As System.Windows.Forms.PictureBox
    Friend WithEvents E159 As System.Windows.Forms.PictureBox
    Friend WithEvents E003 As System.Windows.Forms.PictureBox
    Friend WithEvents E007 As System.Windows.Forms.PictureBox
    Friend WithEvents E006 As System.Windows.Forms.PictureBox
    Friend WithEvents E15A As System.Windows.Forms.PictureBox
    Friend WithEvents E005 As System.Windows.Forms.PictureBox
    Friend WithEvents E004 As System.Windows.Forms.PictureBox
    Friend WithEvents E001 As System.Windows.Forms.PictureBox
    Friend WithEvents E14F As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Disposing a control also disposes every control still in its Controls collection, and so on
    ''' down the tree. A PictureBox on a TabPage inside a TabControl on the form is therefore
    ''' released with the form. A PictureBox removed from that tree is no longer reached this way,
    ''' so code that takes one out for good must call its Dispose itself.
    ''' </summary>
    Friend WithEvents E002 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The number in a TabPage name does not decide where the page appears. The tab control shows
    ''' its pages in the order of its TabPages collection. A PictureBox appears on a page only once
    ''' it is in that page's Controls collection; declaring the field places nothing on screen.
    ''' </summary>
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A tab shows its page's Text property, not this field name or the page's Name. Setting
    ''' Visible to False or calling Hide on a TabPage does not take its tab off the strip. Removing
    ''' the page from the TabPages collection does, and TabPages.Insert at an index puts it back at
    ''' that position.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Reading Visible on a PictureBox returns False while any container above it is hidden,
    ''' including a TabPage that is not the selected page, even when its own Visible was set to
    ''' True. A test of E150.Visible therefore reports what is displayed now, not the value last
    ''' assigned.
    ''' </summary>
    Friend WithEvents E150 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' When TabControl1 holds no pages, SelectedIndex is -1 and SelectedTab is Nothing, so code
    ''' that reads the current page must allow for both.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' SizeMode decides how an Image fits the box. Take a 16 by 16 image in a 100 by 50 box, the
    ''' default PictureBox size. Normal draws it unscaled at the top-left corner, and CenterImage
    ''' draws it unscaled in the middle. StretchImage fills all 100 by 50 and distorts it. Zoom
    ''' scales by the smaller ratio, min(100/16, 50/16) = 3.125, which gives a 50 by 50 picture with
    ''' 25 pixels clear on the left and on the right. AutoSize resizes the box itself to fit the
    ''' image, plus any border.
    ''' </summary>
    Friend WithEvents E32C As System.Windows.Forms.PictureBox
    Friend WithEvents E32B As System.Windows.Forms.PictureBox
    Friend WithEvents E151 As System.Windows.Forms.PictureBox
    Friend WithEvents E432 As System.Windows.Forms.PictureBox
    Friend WithEvents E434 As System.Windows.Forms.PictureBox
    Friend WithEvents E431 As System.Windows.Forms.PictureBox
    Friend WithEvents E152 As System.Windows.Forms.PictureBox
    Friend WithEvents E32D As System.Windows.Forms.PictureBox
    Friend WithEvents E32A As System.Windows.Forms.PictureBox
    Friend WithEvents E435 As System.Windows.Forms.PictureBox
    Friend WithEvents E153 As System.Windows.Forms.PictureBox
    Friend WithEvents E43C As System.Windows.Forms.PictureBox
    Friend WithEvents E322 As System.Windows.Forms.PictureBox
    Friend WithEvents E43B As System.Windows.Forms.PictureBox
    Friend WithEvents E154 As System.Windows.Forms.PictureBox
    Friend WithEvents E436 As System.Windows.Forms.PictureBox
    Friend WithEvents E329 As System.Windows.Forms.PictureBox
    Friend WithEvents E323 As System.Windows.Forms.PictureBox
    Friend WithEvents E155 As System.Windows.Forms.PictureBox
    Friend WithEvents E43A As System.Windows.Forms.PictureBox
    Friend WithEvents E437 As System.Windows.Forms.PictureBox
    Friend WithEvents E439 As System.Windows.Forms.PictureBox
    Friend WithEvents E14E As System.Windows.Forms.PictureBox
    Friend WithEvents E310 As System.Windows.Forms.PictureBox
    Friend WithEvents E324 As System.Windows.Forms.PictureBox
    Friend WithEvents E430 As System.Windows.Forms.PictureBox
    Friend WithEvents E14D As System.Windows.Forms.PictureBox
    Friend WithEvents E438 As System.Windows.Forms.PictureBox
    Friend WithEvents E325 As System.Windows.Forms.PictureBox
    Friend WithEvents E311 As System.Windows.Forms.PictureBox
    Friend WithEvents E14C As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Before the selected page changes, the TabControl raises Deselecting and Selecting, and a
    ''' handler for either one that sets e.Cancel to True keeps the current page shown.
    ''' SelectedIndexChanged is raised only after the change, so it cannot stop a switch. Code that
    ''' must refuse a move belongs in one of the earlier events.
    ''' </summary>
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents E43D As System.Windows.Forms.PictureBox
    Friend WithEvents E326 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' When the tabs need more width than the TabControl has, the strip shows scroll arrows rather
    ''' than wrapping. Setting Multiline to True stacks the tabs in rows instead. Selecting a page
    ''' from code, through SelectedTab or SelectedIndex, raises SelectedIndexChanged just as a
    ''' user's click does.
    ''' </summary>
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents E43E As System.Windows.Forms.PictureBox
    Friend WithEvents E50B As System.Windows.Forms.PictureBox
    Friend WithEvents E312 As System.Windows.Forms.PictureBox
    Friend WithEvents E20B As System.Windows.Forms.PictureBox
    Friend WithEvents E43F As System.Windows.Forms.PictureBox
    Friend WithEvents E327 As System.Windows.Forms.PictureBox
    Friend WithEvents E50C As System.Windows.Forms.PictureBox
    Friend WithEvents E20C As System.Windows.Forms.PictureBox
    Friend WithEvents E446 As System.Windows.Forms.PictureBox
    Friend WithEvents E319 As System.Windows.Forms.PictureBox
    Friend WithEvents E328 As System.Windows.Forms.PictureBox
    Friend WithEvents E20D As System.Windows.Forms.PictureBox
    Friend WithEvents E445 As System.Windows.Forms.PictureBox
    Friend WithEvents E321 As System.Windows.Forms.PictureBox
    Friend WithEvents E20E As System.Windows.Forms.PictureBox
    Friend WithEvents E318 As System.Windows.Forms.PictureBox
    Friend WithEvents E444 As System.Windows.Forms.PictureBox
    Friend WithEvents E20F As System.Windows.Forms.PictureBox
    Friend WithEvents E443 As System.Windows.Forms.PictureBox
    Friend WithEvents E204 As System.Windows.Forms.PictureBox
    Friend WithEvents E317 As System.Windows.Forms.PictureBox
    Friend WithEvents E442 As System.Windows.Forms.PictureBox
    Friend WithEvents E205 As System.Windows.Forms.PictureBox
    Friend WithEvents E441 As System.Windows.Forms.PictureBox
    Friend WithEvents E316 As System.Windows.Forms.PictureBox
    Friend WithEvents E206 As System.Windows.Forms.PictureBox
    Friend WithEvents E440 As System.Windows.Forms.PictureBox
    Friend WithEvents E207 As System.Windows.Forms.PictureBox
    Friend WithEvents E315 As System.Windows.Forms.PictureBox
    Friend WithEvents E208 As System.Windows.Forms.PictureBox
    Friend WithEvents E44B As System.Windows.Forms.PictureBox
    Friend WithEvents E44A As System.Windows.Forms.PictureBox
    Friend WithEvents E209 As System.Windows.Forms.PictureBox
    Friend WithEvents E314 As System.Windows.Forms.PictureBox
    Friend WithEvents E449 As System.Windows.Forms.PictureBox
    Friend WithEvents E20A As System.Windows.Forms.PictureBox
    Friend WithEvents E313 As System.Windows.Forms.PictureBox
    Friend WithEvents E203 As System.Windows.Forms.PictureBox
    Friend WithEvents E202 As System.Windows.Forms.PictureBox
    Friend WithEvents E31E As System.Windows.Forms.PictureBox
    Friend WithEvents E201 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' When Image is Nothing, a PictureBox paints only its background and border, so an empty box
    ''' appears as a plain rectangle in its BackColor and still raises Click and mouse events. With
    ''' BackColor set to Transparent, the parent's background shows through instead.
    ''' </summary>
    Friend WithEvents E21A As System.Windows.Forms.PictureBox
    Friend WithEvents E31D As System.Windows.Forms.PictureBox
    Friend WithEvents E21B As System.Windows.Forms.PictureBox
    Friend WithEvents E21C As System.Windows.Forms.PictureBox
    Friend WithEvents E31C As System.Windows.Forms.PictureBox
    Friend WithEvents E21D As System.Windows.Forms.PictureBox
    Friend WithEvents E31B As System.Windows.Forms.PictureBox
    Friend WithEvents E21E As System.Windows.Forms.PictureBox
    Friend WithEvents E213 As System.Windows.Forms.PictureBox
    Friend WithEvents E31A As System.Windows.Forms.PictureBox
    Friend WithEvents E214 As System.Windows.Forms.PictureBox
    Friend WithEvents E215 As System.Windows.Forms.PictureBox
    Friend WithEvents E301 As System.Windows.Forms.PictureBox
    Friend WithEvents E216 As System.Windows.Forms.PictureBox
    Friend WithEvents E217 As System.Windows.Forms.PictureBox
    Friend WithEvents E302 As System.Windows.Forms.PictureBox
    Friend WithEvents E218 As System.Windows.Forms.PictureBox
    Friend WithEvents E219 As System.Windows.Forms.PictureBox
    Friend WithEvents E303 As System.Windows.Forms.PictureBox
    Friend WithEvents E212 As System.Windows.Forms.PictureBox
    Friend WithEvents E30A As System.Windows.Forms.PictureBox
    Friend WithEvents E211 As System.Windows.Forms.PictureBox
    Friend WithEvents E210 As System.Windows.Forms.PictureBox
    Friend WithEvents E309 As System.Windows.Forms.PictureBox
    Friend WithEvents E229 As System.Windows.Forms.PictureBox
    Friend WithEvents E22A As System.Windows.Forms.PictureBox
    Friend WithEvents E308 As System.Windows.Forms.PictureBox
    Friend WithEvents E22B As System.Windows.Forms.PictureBox
    Friend WithEvents E307 As System.Windows.Forms.PictureBox
    Friend WithEvents E22C As System.Windows.Forms.PictureBox
    Friend WithEvents E22D As System.Windows.Forms.PictureBox
    Friend WithEvents E306 As System.Windows.Forms.PictureBox
    Friend WithEvents E222 As System.Windows.Forms.PictureBox
    Friend WithEvents E223 As System.Windows.Forms.PictureBox
    Friend WithEvents E305 As System.Windows.Forms.PictureBox
    Friend WithEvents E224 As System.Windows.Forms.PictureBox
    Friend WithEvents E225 As System.Windows.Forms.PictureBox
    Friend WithEvents E304 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A child is enabled only while all of its containers are enabled. Setting Enabled to False on
    ''' a TabPage or on the TabControl therefore stops mouse events for every box inside it, and
    ''' reading Enabled on such a box returns False even if its own value was never changed.
    ''' </summary>
    Friend WithEvents E529 As System.Windows.Forms.PictureBox
    Friend WithEvents E226 As System.Windows.Forms.PictureBox
    Friend WithEvents E30F As System.Windows.Forms.PictureBox
    Friend WithEvents E227 As System.Windows.Forms.PictureBox
    Friend WithEvents E52A As System.Windows.Forms.PictureBox
    Friend WithEvents E228 As System.Windows.Forms.PictureBox
    Friend WithEvents E414 As System.Windows.Forms.PictureBox
    Friend WithEvents E52B As System.Windows.Forms.PictureBox
    Friend WithEvents E30E As System.Windows.Forms.PictureBox
    Friend WithEvents E221 As System.Windows.Forms.PictureBox
    Friend WithEvents E413 As System.Windows.Forms.PictureBox
    Friend WithEvents E41E As System.Windows.Forms.PictureBox
    Friend WithEvents E52C As System.Windows.Forms.PictureBox
    Friend WithEvents E220 As System.Windows.Forms.PictureBox
    Friend WithEvents E41D As System.Windows.Forms.PictureBox
    Friend WithEvents E30D As System.Windows.Forms.PictureBox
    Friend WithEvents E41C As System.Windows.Forms.PictureBox
    Friend WithEvents E21F As System.Windows.Forms.PictureBox
    Friend WithEvents E52D As System.Windows.Forms.PictureBox
    Friend WithEvents E41B As System.Windows.Forms.PictureBox
    Friend WithEvents E41A As System.Windows.Forms.PictureBox
    Friend WithEvents E231 As System.Windows.Forms.PictureBox
    Friend WithEvents E30C As System.Windows.Forms.PictureBox
    Friend WithEvents E522 As System.Windows.Forms.PictureBox
    Friend WithEvents E401 As System.Windows.Forms.PictureBox
    Friend WithEvents E232 As System.Windows.Forms.PictureBox
    Friend WithEvents E402 As System.Windows.Forms.PictureBox
    Friend WithEvents E403 As System.Windows.Forms.PictureBox
    Friend WithEvents E523 As System.Windows.Forms.PictureBox
    Friend WithEvents E233 As System.Windows.Forms.PictureBox
    Friend WithEvents E30B As System.Windows.Forms.PictureBox
    Friend WithEvents E40A As System.Windows.Forms.PictureBox
    Friend WithEvents E409 As System.Windows.Forms.PictureBox
    Friend WithEvents E234 As System.Windows.Forms.PictureBox
    Friend WithEvents E524 As System.Windows.Forms.PictureBox
    Friend WithEvents E408 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A PictureBox's Parent property returns the container whose Controls collection holds it,
    ''' such as a TabPage, and is Nothing for a box that is in no collection. A shared handler can
    ''' read Parent from sender to find the page that holds a clicked box without searching each
    ''' page, and FindForm walks up the parent chain to the form.
    ''' </summary>
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents E230 As System.Windows.Forms.PictureBox
    Friend WithEvents E407 As System.Windows.Forms.PictureBox
    Friend WithEvents E525 As System.Windows.Forms.PictureBox
    Friend WithEvents E406 As System.Windows.Forms.PictureBox
    Friend WithEvents E22F As System.Windows.Forms.PictureBox
    Friend WithEvents E405 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A TabPage does not scroll unless AutoScroll is True. With AutoScroll off, a box placed
    ''' beyond the page's client area is clipped and cannot be reached. With it on, scroll bars
    ''' appear once a child's right or bottom edge passes the client size. For example, a box at X =
    ''' 600 with width 100 ends at 700, which is past a page 650 wide, so a horizontal bar appears.
    ''' </summary>
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents E526 As System.Windows.Forms.PictureBox
    Friend WithEvents E22E As System.Windows.Forms.PictureBox
    Friend WithEvents E404 As System.Windows.Forms.PictureBox
    Friend WithEvents E40F As System.Windows.Forms.PictureBox
    Friend WithEvents E40E As System.Windows.Forms.PictureBox
    Friend WithEvents E238 As System.Windows.Forms.PictureBox
    Friend WithEvents E527 As System.Windows.Forms.PictureBox
    Friend WithEvents E23C As System.Windows.Forms.PictureBox
    Friend WithEvents E40D As System.Windows.Forms.PictureBox
    Friend WithEvents E235 As System.Windows.Forms.PictureBox
    Friend WithEvents E40C As System.Windows.Forms.PictureBox
    Friend WithEvents E528 As System.Windows.Forms.PictureBox
    Friend WithEvents E40B As System.Windows.Forms.PictureBox
    Friend WithEvents E236 As System.Windows.Forms.PictureBox
    Friend WithEvents E23B As System.Windows.Forms.PictureBox
    Friend WithEvents E337 As System.Windows.Forms.PictureBox
    Friend WithEvents E521 As System.Windows.Forms.PictureBox
    Friend WithEvents E237 As System.Windows.Forms.PictureBox
    Friend WithEvents E33C As System.Windows.Forms.PictureBox
    Friend WithEvents E33B As System.Windows.Forms.PictureBox
    Friend WithEvents E23A As System.Windows.Forms.PictureBox
    Friend WithEvents E24F As System.Windows.Forms.PictureBox
    Friend WithEvents E520 As System.Windows.Forms.PictureBox
    Friend WithEvents E33A As System.Windows.Forms.PictureBox
    Friend WithEvents E339 As System.Windows.Forms.PictureBox
    Friend WithEvents E250 As System.Windows.Forms.PictureBox
    Friend WithEvents E338 As System.Windows.Forms.PictureBox
    Friend WithEvents E51F As System.Windows.Forms.PictureBox
    Friend WithEvents E239 As System.Windows.Forms.PictureBox
    Friend WithEvents E251 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' WinForms never reads Tag, so code can keep a per-box value there and recover it from sender
    ''' in a shared handler. Tag starts as Nothing, so a handler must test it before converting it.
    ''' CInt(Nothing) returns 0 rather than failing, which makes an unset Tag look the same as a
    ''' stored 0.
    ''' </summary>
    Friend WithEvents E531 As System.Windows.Forms.PictureBox
    Friend WithEvents E252 As System.Windows.Forms.PictureBox
    Friend WithEvents E23D As System.Windows.Forms.PictureBox
    Friend WithEvents E532 As System.Windows.Forms.PictureBox
    Friend WithEvents E23E As System.Windows.Forms.PictureBox
    Friend WithEvents E253 As System.Windows.Forms.PictureBox
    Friend WithEvents E533 As System.Windows.Forms.PictureBox
    Friend WithEvents E534 As System.Windows.Forms.PictureBox
    Friend WithEvents E23F As System.Windows.Forms.PictureBox
    Friend WithEvents E24E As System.Windows.Forms.PictureBox
    Friend WithEvents E535 As System.Windows.Forms.PictureBox
    Friend WithEvents E536 As System.Windows.Forms.PictureBox
    Friend WithEvents E537 As System.Windows.Forms.PictureBox
    Friend WithEvents E24D As System.Windows.Forms.PictureBox
    Friend WithEvents E530 As System.Windows.Forms.PictureBox
    Friend WithEvents E52F As System.Windows.Forms.PictureBox
    Friend WithEvents E52E As System.Windows.Forms.PictureBox
    Friend WithEvents E24C As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' An ImageList stores every image at its single ImageSize and ColorDepth, so pictures taken
    ''' from it show at that size whatever their source size. Each side of ImageSize must be from 1
    ''' to 256; a value outside that range throws ArgumentException.
    ''' </summary>
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    ''' <summary>
    ''' A PictureBox has no ImageList or ImageIndex property, unlike Label or Button, so ImageList1
    ''' reaches one of these boxes only through code that assigns ImageList1.Images(i) to its Image.
    ''' That indexer throws ArgumentOutOfRangeException when i is below 0 or not below Images.Count.
    ''' With three images stored, 0, 1 and 2 are valid and 3 throws.
    ''' </summary>
    Friend WithEvents E246 As System.Windows.Forms.PictureBox
    Friend WithEvents E245 As System.Windows.Forms.PictureBox
    Friend WithEvents E247 As System.Windows.Forms.PictureBox
    Friend WithEvents E244 As System.Windows.Forms.PictureBox
    Friend WithEvents E243 As System.Windows.Forms.PictureBox
    Friend WithEvents E242 As System.Windows.Forms.PictureBox
    Friend WithEvents E248 As System.Windows.Forms.PictureBox
    Friend WithEvents E241 As System.Windows.Forms.PictureBox
    Friend WithEvents E240 As System.Windows.Forms.PictureBox
    Friend WithEvents E24B As System.Windows.Forms.PictureBox
    Friend WithEvents E249 As System.Windows.Forms.PictureBox
    Friend WithEvents E24A As System.Windows.Forms.PictureBox
    Friend WithEvents E433 As System.Windows.Forms.PictureBox
    Friend WithEvents E320 As System.Windows.Forms.PictureBox
    Friend WithEvents E31F As System.Windows.Forms.PictureBox
    Friend WithEvents E331 As System.Windows.Forms.PictureBox
    Friend WithEvents E332 As System.Windows.Forms.PictureBox
    Friend WithEvents E333 As System.Windows.Forms.PictureBox
    Friend WithEvents E334 As System.Windows.Forms.PictureBox
    Friend WithEvents E335 As System.Windows.Forms.PictureBox
    Friend WithEvents E330 As System.Windows.Forms.PictureBox
    Friend WithEvents E32F As System.Windows.Forms.PictureBox
    Friend WithEvents E32E As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Each change to a box's Size or Location makes its container run layout. When many boxes
    ''' change at once, calling SuspendLayout on the container first and ResumeLayout afterwards
    ''' lets that layout run once for the whole batch instead of once per change.
    ''' </summary>
    Friend WithEvents E336 As System.Windows.Forms.PictureBox
    Friend WithEvents E34D As System.Windows.Forms.PictureBox
    Friend WithEvents E34C As System.Windows.Forms.PictureBox
    Friend WithEvents E347 As System.Windows.Forms.PictureBox
    Friend WithEvents E348 As System.Windows.Forms.PictureBox
    Friend WithEvents E349 As System.Windows.Forms.PictureBox
    Friend WithEvents E34A As System.Windows.Forms.PictureBox
    Friend WithEvents E34B As System.Windows.Forms.PictureBox
    Friend WithEvents E340 As System.Windows.Forms.PictureBox
    Friend WithEvents E341 As System.Windows.Forms.PictureBox
    Friend WithEvents E342 As System.Windows.Forms.PictureBox
    Friend WithEvents E343 As System.Windows.Forms.PictureBox
    Friend WithEvents E344 As System.Windows.Forms.PictureBox
    Friend WithEvents E345 As System.Windows.Forms.PictureBox
    Friend WithEvents E346 As System.Windows.Forms.PictureBox
    Friend WithEvents E33F As System.Windows.Forms.PictureBox
    Friend WithEvents E33E As System.Windows.Forms.PictureBox
    Friend WithEvents E33D As System.Windows.Forms.PictureBox
    Friend WithEvents E415 As System.Windows.Forms.PictureBox
    Friend WithEvents E416 As System.Windows.Forms.PictureBox
    Friend WithEvents E417 As System.Windows.Forms.PictureBox
    Friend WithEvents E418 As System.Windows.Forms.PictureBox
    Friend WithEvents E419 As System.Windows.Forms.PictureBox
    Friend WithEvents E412 As System.Windows.Forms.PictureBox
    Friend WithEvents E411 As System.Windows.Forms.PictureBox
    Friend WithEvents E410 As System.Windows.Forms.PictureBox
    Friend WithEvents E422 As System.Windows.Forms.PictureBox
    Friend WithEvents E423 As System.Windows.Forms.PictureBox
    Friend WithEvents E424 As System.Windows.Forms.PictureBox
    Friend WithEvents E421 As System.Windows.Forms.PictureBox
    Friend WithEvents E420 As System.Windows.Forms.PictureBox
    Friend WithEvents E41F As System.Windows.Forms.PictureBox
    Friend WithEvents E42F As System.Windows.Forms.PictureBox
    Friend WithEvents E42E As System.Windows.Forms.PictureBox
    Friend WithEvents E429 As System.Windows.Forms.PictureBox
    Friend WithEvents E42A As System.Windows.Forms.PictureBox
    Friend WithEvents E42B As System.Windows.Forms.PictureBox
    Friend WithEvents E42C As System.Windows.Forms.PictureBox
    Friend WithEvents E42D As System.Windows.Forms.PictureBox
    Friend WithEvents E425 As System.Windows.Forms.PictureBox
    Friend WithEvents E426 As System.Windows.Forms.PictureBox
    Friend WithEvents E427 As System.Windows.Forms.PictureBox
    Friend WithEvents E428 As System.Windows.Forms.PictureBox
    Friend WithEvents E44C As System.Windows.Forms.PictureBox
    Friend WithEvents E447 As System.Windows.Forms.PictureBox
    Friend WithEvents E448 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Anchor defaults to Top and Left, so when the form is resized a box keeps its distance from
    ''' its container's top-left corner and neither moves nor grows. Adding Right or Bottom makes it
    ''' follow those edges too. A box 100 wide that is anchored Left and Right grows to 150 when its
    ''' container widens by 50.
    ''' </summary>
    Friend WithEvents E50D As System.Windows.Forms.PictureBox
    Friend WithEvents E50E As System.Windows.Forms.PictureBox
    Friend WithEvents E50F As System.Windows.Forms.PictureBox
    Friend WithEvents E504 As System.Windows.Forms.PictureBox
    Friend WithEvents E505 As System.Windows.Forms.PictureBox
    Friend WithEvents E506 As System.Windows.Forms.PictureBox
    Friend WithEvents E507 As System.Windows.Forms.PictureBox
    Friend WithEvents E508 As System.Windows.Forms.PictureBox
    Friend WithEvents E509 As System.Windows.Forms.PictureBox
    Friend WithEvents E50A As System.Windows.Forms.PictureBox
    Friend WithEvents E503 As System.Windows.Forms.PictureBox
    Friend WithEvents E502 As System.Windows.Forms.PictureBox
    Friend WithEvents E501 As System.Windows.Forms.PictureBox
    Friend WithEvents E51A As System.Windows.Forms.PictureBox
    Friend WithEvents E51B As System.Windows.Forms.PictureBox
    Friend WithEvents E51C As System.Windows.Forms.PictureBox
    Friend WithEvents E51D As System.Windows.Forms.PictureBox
    Friend WithEvents E51E As System.Windows.Forms.PictureBox
    Friend WithEvents E513 As System.Windows.Forms.PictureBox
    Friend WithEvents E514 As System.Windows.Forms.PictureBox
    Friend WithEvents E515 As System.Windows.Forms.PictureBox
    Friend WithEvents E516 As System.Windows.Forms.PictureBox
    Friend WithEvents E517 As System.Windows.Forms.PictureBox
    Friend WithEvents E518 As System.Windows.Forms.PictureBox
    Friend WithEvents E519 As System.Windows.Forms.PictureBox
    Friend WithEvents E512 As System.Windows.Forms.PictureBox
    Friend WithEvents E511 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The same Image object can be assigned to several PictureBoxes at once, and each box then
    ''' draws from that shared object. Disposing it while any box still shows it makes that box's
    ''' next repaint fail. Set each such box's Image to Nothing, or to another image, before
    ''' disposing the object.
    ''' </summary>
    Friend WithEvents E510 As System.Windows.Forms.PictureBox
#End Region

    ''' <summary>
    ''' Until something assigns it, svColor holds the default Color structure, which equals
    ''' Color.Empty. Color equality compares the name and known-color state as well as the ARGB
    ''' value, so Color.FromArgb(0) does not equal this unassigned value even though both give an
    ''' ARGB of zero. Test IsEmpty rather than comparing against a particular color.
    ''' </summary>
    Private svColor As System.Drawing.Color
    ''' <summary>
    ''' hvColor follows the same rule as svColor. Color is a structure, so assigning it to a local
    ''' variable copies it, and changing that copy leaves this field as it was.
    ''' </summary>
    Private hvColor As System.Drawing.Color
    ''' <summary>
    ''' strText starts as Nothing, not as a zero-length string, so a member call such as
    ''' strText.Length throws NullReferenceException until it is assigned. The Visual Basic =
    ''' operator treats Nothing and a zero-length string as equal, but String.Equals does not, so
    ''' the choice of comparison changes what happens on the unassigned value.
    ''' </summary>
    Private strText As String

    ''' <summary>
    ''' components stays Nothing unless code assigns a container to it, so any code that disposes it
    ''' must check for Nothing first. A component that is not a control, such as ImageList1, is in
    ''' no Controls collection. Disposing the form's control tree therefore does not release it;
    ''' only this container or an explicit Dispose call does.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

End Class
