Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' ConfigPanel is a UserControl, so a form hosts it as one child, and every field below belongs
    ''' to the control rather than to the host form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents means that when a field is given a new control, any Handles clause that names it
    ''' moves from the old control to the new one; setting the field to Nothing detaches those
    ''' handlers.
    ''' </summary>
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Setting Visible to False on a TabPage does not hide its tab header; only taking the page out
    ''' of the parent's TabPages collection does that.
    ''' </summary>
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Friend scope lets any code in the same assembly reach this control directly, including a
    ''' host form holding the panel. It can read or set its properties or attach handlers without
    ''' going through the panel. Reading Visible on a control inside a tab page that is not selected
    ''' returns False even if the control's own Visible was set to True, because Visible also
    ''' reflects every parent up the chain.
    ''' </summary>
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Tab headers appear in the order of the parent's TabPages collection. Inserting or removing a
    ''' page shifts the index of every later page, so code that selects pages by SelectedIndex
    ''' number starts landing on different pages.
    ''' </summary>
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Setting Enabled to False on a GroupBox disables every child inside it. Each child's Enabled
    ''' property then reads False while its own setting is kept, so re-enabling the group restores
    ''' only the children that were enabled on their own.
    ''' </summary>
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Assigning a NumericUpDown Value outside Minimum..Maximum throws ArgumentOutOfRangeException.
    ''' With Minimum 0 and Maximum 100, setting 150 throws rather than clamping, so a value read
    ''' from the device must already be in range.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Value is a Decimal, so it must be converted to reach an Integer. VB's CInt rounds halves to
    ''' the even neighbour: CInt(2.5D) gives 2 and CInt(3.5D) gives 4, not 3 and 4.
    ''' </summary>
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The arrow buttons and arrow keys step by Increment but clamp at Minimum and Maximum instead
    ''' of throwing. With Maximum 100 and Increment 3, pressing up at 99 lands on 100, not 102.
    ''' </summary>
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' ValueChanged is raised when code assigns a new Value as well as when the user changes it.
    ''' Assigning the value the control already holds raises nothing, so reloading an unchanged
    ''' setting fires no handler.
    ''' </summary>
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Setting Checked in code raises CheckedChanged as if the operator had clicked, and only when
    ''' the state actually flips. A handler cannot tell a load from a user action through the event
    ''' alone.
    ''' </summary>
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' If ThreeState is turned on, Checked reads True for both the Checked and the Indeterminate
    ''' state. Code that must tell those two apart has to read CheckState instead.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A TrackBar Value must lie within Minimum..Maximum or the assignment throws
    ''' ArgumentOutOfRangeException. Changing Minimum or Maximum first can pull Value into the new
    ''' range and raise ValueChanged.
    ''' </summary>
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is chosen. Setting it to Items.Count or higher, or below
    ''' -1, throws ArgumentOutOfRangeException, so with 4 items the highest legal index is 3.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' When a Label's AutoSize is True, assigning longer Text widens the label. With controls
    ''' placed by absolute Location, a longer caption can run under a neighbouring control rather
    ''' than push it aside.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' ValueChanged is raised whether the thumb moves by mouse, by keyboard or by code, while
    ''' Scroll is raised only for mouse or keyboard moves. A handler on Scroll never sees values
    ''' that code assigns.
    ''' </summary>
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Arrow keys move the thumb by SmallChange, while PageUp, PageDown and clicks on the track
    ''' move it by LargeChange. Home and End jump to the ends. All of these clamp at the range ends:
    ''' with Maximum 100 and LargeChange 5, PageUp from 98 stops at 100.
    ''' </summary>
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' TickFrequency only sets where tick marks are drawn and does not snap the thumb. With
    ''' TickFrequency 10, Value can still be 37 after a keyboard step.
    ''' </summary>
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' If AutoCheck is False, a click raises Click but leaves Checked unchanged. The state then
    ''' changes only when code assigns it.
    ''' </summary>
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Panel whose AutoScroll is False clips any child placed beyond its client area. Such a
    ''' child is kept in the Controls collection but cannot be seen or reached by the mouse.
    ''' </summary>
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TrackBar6 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar5 As System.Windows.Forms.TrackBar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Enabled to False on a TabPage leaves its header selectable but disables every
    ''' control on the page. The operator can still open the tab and see its contents greyed out.
    ''' </summary>
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TrackBar9 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar8 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value, Minimum and Maximum are Integers, so a fractional quantity can be shown only in
    ''' scaled steps. Storing tenths, for example, 12.5 becomes 125 and must be divided by 10 again
    ''' when read back.
    ''' </summary>
    Friend WithEvents TrackBar31 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar30 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar29 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar28 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar27 As System.Windows.Forms.TrackBar
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents TrackBar26 As System.Windows.Forms.TrackBar
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The Selecting event is raised before the selected page changes and carries a Cancel flag. A
    ''' handler that sets e.Cancel to True keeps the current page, and SelectedIndexChanged is then
    ''' not raised.
    ''' </summary>
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With Hexadecimal set to True, the box shows its number in base 16 but Value is still the
    ''' same Decimal. A Value of 255 displays as FF and still reads back as 255.
    ''' </summary>
    Friend WithEvents NumericUpDown64 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown63 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown62 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown61 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox20 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' With DropDownStyle set to DropDown, the operator can type free text. If the typed text
    ''' matches no item, SelectedIndex stays -1 and the entry is held only in Text. DropDownList
    ''' allows picking listed items only.
    ''' </summary>
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label279 As System.Windows.Forms.Label
    ''' <summary>
    ''' After Items.Clear, SelectedIndex is -1 and SelectedItem is Nothing. Code that reads
    ''' SelectedItem right after refilling the list must first set an index or handle Nothing.
    ''' </summary>
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning Maximum a value below the current Minimum does not throw. It lowers Minimum to the
    ''' same value, so the range collapses to a single position.
    ''' </summary>
    Friend WithEvents TrackBar61 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar60 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar59 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar58 As System.Windows.Forms.TrackBar
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents TrackBar63 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar62 As System.Windows.Forms.TrackBar
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    ''' <summary>
    ''' Assigning Minimum a value above the current Maximum raises Maximum to match. If Value lies
    ''' below the new Minimum it is moved up to it, which raises ValueChanged.
    ''' </summary>
    Friend WithEvents NumericUpDown66 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown65 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label301 As System.Windows.Forms.Label
    Friend WithEvents Label302 As System.Windows.Forms.Label
    Friend WithEvents Label303 As System.Windows.Forms.Label
    Friend WithEvents Label304 As System.Windows.Forms.Label
    Friend WithEvents CheckBox21 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents TrackBar65 As System.Windows.Forms.TrackBar
    Friend WithEvents Label305 As System.Windows.Forms.Label
    Friend WithEvents Label306 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    ''' <summary>
    ''' ThousandsSeparator only changes how the number is shown. Value 12345 displays with a group
    ''' separator, yet Value still reads back as 12345.
    ''' </summary>
    Friend WithEvents NumericUpDown67 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown68 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar64 As System.Windows.Forms.TrackBar
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents CheckBox22 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox23 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents TrackBar68 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar67 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar66 As System.Windows.Forms.TrackBar
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown69 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown70 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown71 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents Label322 As System.Windows.Forms.Label
    Friend WithEvents Label323 As System.Windows.Forms.Label
    Friend WithEvents Label324 As System.Windows.Forms.Label
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label325 As System.Windows.Forms.Label
    Friend WithEvents Label326 As System.Windows.Forms.Label
    Friend WithEvents Label327 As System.Windows.Forms.Label
    Friend WithEvents Label328 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown73 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown72 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar70 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar69 As System.Windows.Forms.TrackBar
    Friend WithEvents Label329 As System.Windows.Forms.Label

    ''' <summary>
    ''' PerformClick raises Click only when the button can be selected, which needs it to be both
    ''' Enabled and Visible. Calling it on a disabled or hidden button does nothing.
    ''' </summary>
    Friend WithEvents Button7 As System.Windows.Forms.Button
    ''' <summary>
    ''' Items can hold any objects, and the list shows each one through ToString unless
    ''' DisplayMember names a property. SelectedItem returns the object itself, not the shown text.
    ''' </summary>
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Label556 As System.Windows.Forms.Label
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents Label558 As System.Windows.Forms.Label
    Friend WithEvents GroupBox49 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox45 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown130 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown129 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label559 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label561 As System.Windows.Forms.Label
    Friend WithEvents Label562 As System.Windows.Forms.Label
    Friend WithEvents TrackBar127 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar126 As System.Windows.Forms.TrackBar
    Friend WithEvents Label563 As System.Windows.Forms.Label
    Friend WithEvents Label564 As System.Windows.Forms.Label
    Friend WithEvents Label565 As System.Windows.Forms.Label
    Friend WithEvents Label566 As System.Windows.Forms.Label
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown128 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown127 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label567 As System.Windows.Forms.Label
    Friend WithEvents Label568 As System.Windows.Forms.Label
    Friend WithEvents Label569 As System.Windows.Forms.Label
    Friend WithEvents Label570 As System.Windows.Forms.Label
    Friend WithEvents TrackBar125 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar124 As System.Windows.Forms.TrackBar
    Friend WithEvents Label571 As System.Windows.Forms.Label
    Friend WithEvents Label572 As System.Windows.Forms.Label
    Friend WithEvents Label573 As System.Windows.Forms.Label
    Friend WithEvents Label574 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabPage's Text is the caption on its header. Changing it at run time resizes the header
    ''' and can move the headers that follow it.
    ''' </summary>
    Friend WithEvents TabPage63 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown133 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown132 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown131 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label575 As System.Windows.Forms.Label
    Friend WithEvents Label577 As System.Windows.Forms.Label
    Friend WithEvents Label578 As System.Windows.Forms.Label
    Friend WithEvents Label579 As System.Windows.Forms.Label
    Friend WithEvents Label580 As System.Windows.Forms.Label
    Friend WithEvents Label581 As System.Windows.Forms.Label
    Friend WithEvents TrackBar130 As System.Windows.Forms.TrackBar
    Friend WithEvents Label582 As System.Windows.Forms.Label
    Friend WithEvents TrackBar129 As System.Windows.Forms.TrackBar
    Friend WithEvents Label583 As System.Windows.Forms.Label
    Friend WithEvents Label584 As System.Windows.Forms.Label
    Friend WithEvents TrackBar128 As System.Windows.Forms.TrackBar
    Friend WithEvents Label585 As System.Windows.Forms.Label
    Friend WithEvents Label586 As System.Windows.Forms.Label
    Friend WithEvents CheckBox46 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox47 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown136 As System.Windows.Forms.NumericUpDown

    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents Label271 As System.Windows.Forms.Label
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown35 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents TrackBar33 As System.Windows.Forms.TrackBar
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' MaxLength limits only what the operator types or pastes. Code can assign Text longer than
    ''' MaxLength and the whole string is kept, and TextChanged is raised for code assignments as
    ''' well as keystrokes.
    ''' </summary>
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With ReadOnly set to True, the operator cannot edit the text but can still select and copy
    ''' it. Code can still assign Text.
    ''' </summary>
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Panel31 As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' With no pages at all, SelectedIndex is -1 and SelectedTab is Nothing. Code that reads the
    ''' current page must allow for that before touching any property of SelectedTab.
    ''' </summary>
    Friend WithEvents TabControl7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents GroupBox60 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    ''' <summary>
    ''' When Sorted is True, each added item is placed in alphabetical order. An item's index no
    ''' longer matches the order in which it was added, so index-based lookups must follow the
    ''' sorted order.
    ''' </summary>
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' A user dragging an HScrollBar can only reach Maximum - LargeChange + 1. With Maximum 100 and
    ''' LargeChange 10, the highest value reachable by hand is 91, even though code may assign up to
    ''' 100.
    ''' </summary>
    Friend WithEvents HScrollBar6 As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox62 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' Scroll is raised when the operator moves the bar, and ValueChanged is raised for those moves
    ''' and for code assignments alike. Setting Value from code therefore reaches a ValueChanged
    ''' handler but never a Scroll handler.
    ''' </summary>
    Friend WithEvents HScrollBar5 As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox64 As System.Windows.Forms.GroupBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    ''' <summary>
    ''' Clicking an end arrow moves Value by SmallChange, and clicking the trough beside the thumb
    ''' moves it by LargeChange. Both stop at Minimum at the low end.
    ''' </summary>
    Friend WithEvents HScrollBar4 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents GroupBox65 As System.Windows.Forms.GroupBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents ComboBox49 As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage40 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox93 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown162 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar161 As System.Windows.Forms.TrackBar
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label736 As System.Windows.Forms.Label
    Friend WithEvents Label737 As System.Windows.Forms.Label
    Friend WithEvents Label738 As System.Windows.Forms.Label
    Friend WithEvents Label740 As System.Windows.Forms.Label
    Friend WithEvents Label739 As System.Windows.Forms.Label
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox94 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown163 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents Label744 As System.Windows.Forms.Label
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents Label741 As System.Windows.Forms.Label
    Friend WithEvents Label743 As System.Windows.Forms.Label
    Friend WithEvents Label742 As System.Windows.Forms.Label
    Friend WithEvents TrackBar162 As System.Windows.Forms.TrackBar
    Friend WithEvents Panel56 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Panel_C1 to Panel_C4 are plain Panels. Hiding or disabling one of them hides or disables
    ''' every child control inside it at the same time.
    ''' </summary>
    Friend WithEvents Panel_C1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_C2 As System.Windows.Forms.Panel
    Friend WithEvents Panel_C3 As System.Windows.Forms.Panel
    Friend WithEvents Panel_C4 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox96 As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown169 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label765 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown170 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label766 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown171 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label767 As System.Windows.Forms.Label
    Friend WithEvents Label768 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown172 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label769 As System.Windows.Forms.Label
    Friend WithEvents Label770 As System.Windows.Forms.Label
    Friend WithEvents Label771 As System.Windows.Forms.Label
    Friend WithEvents Label772 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown173 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label773 As System.Windows.Forms.Label
    Friend WithEvents Label774 As System.Windows.Forms.Label
    Friend WithEvents Label775 As System.Windows.Forms.Label
    Friend WithEvents TrackBar168 As System.Windows.Forms.TrackBar
    Friend WithEvents Label776 As System.Windows.Forms.Label
    Friend WithEvents TrackBar169 As System.Windows.Forms.TrackBar
    Friend WithEvents Label777 As System.Windows.Forms.Label
    Friend WithEvents TrackBar170 As System.Windows.Forms.TrackBar
    Friend WithEvents Label778 As System.Windows.Forms.Label
    Friend WithEvents Label779 As System.Windows.Forms.Label
    Friend WithEvents Label780 As System.Windows.Forms.Label
    Friend WithEvents TrackBar171 As System.Windows.Forms.TrackBar
    Friend WithEvents Label781 As System.Windows.Forms.Label
    Friend WithEvents Label782 As System.Windows.Forms.Label
    Friend WithEvents Label783 As System.Windows.Forms.Label
    Friend WithEvents TrackBar172 As System.Windows.Forms.TrackBar
    Friend WithEvents Label784 As System.Windows.Forms.Label
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel71 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox78 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel72 As System.Windows.Forms.Panel
    Friend WithEvents Label785 As System.Windows.Forms.Label
    Friend WithEvents Panel74 As System.Windows.Forms.Panel
    Friend WithEvents Panel73 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A FlowLayoutPanel places its children in the order of its Controls collection. Reordering or
    ''' inserting children moves every control after them, and their Location values are ignored.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GroupBox97 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel75 As System.Windows.Forms.Panel
    Friend WithEvents Panel76 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A child whose Visible is False takes no space in a FlowLayoutPanel. Hiding one closes the
    ''' gap and moves every later child up or left, and showing it again pushes them back.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel77 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox79 As System.Windows.Forms.ComboBox
    Friend WithEvents Label786 As System.Windows.Forms.Label
    Friend WithEvents ComboBox80 As System.Windows.Forms.ComboBox
    Friend WithEvents Label787 As System.Windows.Forms.Label
    ''' <summary>
    ''' Spacing between children in a FlowLayoutPanel comes from each child's Margin, not its
    ''' Location. Widening a Margin moves every child after it.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel80 As System.Windows.Forms.Panel
    Friend WithEvents Panel79 As System.Windows.Forms.Panel
    Friend WithEvents Panel78 As System.Windows.Forms.Panel
    Friend WithEvents Panel82 As System.Windows.Forms.Panel
    Friend WithEvents Panel81 As System.Windows.Forms.Panel
    Friend WithEvents Panel83 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox81 As System.Windows.Forms.ComboBox
    Friend WithEvents Label788 As System.Windows.Forms.Label
    ''' <summary>
    ''' When WrapContents is True, a child that does not fit the remaining width starts a new row.
    ''' Shrinking the panel therefore changes how many rows its children take.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents NumericUpDown168 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label764 As System.Windows.Forms.Label
    Friend WithEvents TrackBar167 As System.Windows.Forms.TrackBar
    Friend WithEvents Label763 As System.Windows.Forms.Label
    Friend WithEvents Label762 As System.Windows.Forms.Label
    Friend WithEvents Label761 As System.Windows.Forms.Label
    Friend WithEvents GroupBox95 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel70 As System.Windows.Forms.Panel
    Friend WithEvents NumericUpDown167 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label760 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown166 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label756 As System.Windows.Forms.Label
    Friend WithEvents Label752 As System.Windows.Forms.Label
    Friend WithEvents Label745 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown165 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label759 As System.Windows.Forms.Label
    Friend WithEvents Label755 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown164 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label758 As System.Windows.Forms.Label
    Friend WithEvents Label751 As System.Windows.Forms.Label
    Friend WithEvents Label754 As System.Windows.Forms.Label
    Friend WithEvents TrackBar166 As System.Windows.Forms.TrackBar
    Friend WithEvents Label750 As System.Windows.Forms.Label
    Friend WithEvents TrackBar165 As System.Windows.Forms.TrackBar
    Friend WithEvents Label746 As System.Windows.Forms.Label
    Friend WithEvents Label757 As System.Windows.Forms.Label
    Friend WithEvents TrackBar164 As System.Windows.Forms.TrackBar
    Friend WithEvents Label753 As System.Windows.Forms.Label
    Friend WithEvents Label747 As System.Windows.Forms.Label
    Friend WithEvents Label749 As System.Windows.Forms.Label
    Friend WithEvents TrackBar163 As System.Windows.Forms.TrackBar
    Friend WithEvents Label748 As System.Windows.Forms.Label
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox
    Friend WithEvents Label789 As System.Windows.Forms.Label
    Friend WithEvents Panel84 As System.Windows.Forms.Panel
    Friend WithEvents Panel85 As System.Windows.Forms.Panel

    Friend WithEvents TabPage41 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' With Multiline set to False, the box holds a single line. Text assigned from code that
    ''' contains line breaks is still stored whole, so reading Text back can return more than one
    ''' line.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label790 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label794 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label793 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label792 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label791 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label799 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label798 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label797 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label796 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label795 As System.Windows.Forms.Label

    ''' <summary>
    ''' LoadReady, LoadOutput and LoadInput each start as False until assigned.
    ''' </summary>
    Private LoadReady As Boolean
    ''' <summary>
    ''' These are Private instance fields, so every ConfigPanel placed on a form keeps its own copy.
    ''' Setting one in one panel has no effect on another panel.
    ''' </summary>
    Private LoadOutput As Boolean
    Private LoadInput As Boolean
    ''' <summary>
    ''' sucessIndex starts at 0. If it is used as a zero-based position, 0 also names the first
    ''' item, so the starting value alone does not mean that nothing has been recorded.
    ''' </summary>
    Private sucessIndex As Integer

    ''' <summary>
    ''' PY is a Short, so it holds -32768..32767. Assigning 40000 to it throws OverflowException
    ''' under the default integer overflow checks rather than wrapping around.
    ''' </summary>
    Private PY As Short
    ''' <summary>
    ''' charSet holds the ten decimal digits in order, so a digit character's position in it equals
    ''' its numeric value: IndexOf("7"c) returns 7, and any non-digit returns -1.
    ''' </summary>
    Const charSet As String = "0123456789"
    ''' <summary>
    ''' BeginCompare starts as False until assigned.
    ''' </summary>
    Private BeginCompare As Boolean
    ''' <summary>
    ''' txtSetfocus is a Public field rather than a property, so any code holding the panel can
    ''' change it, and nothing is notified when it does.
    ''' </summary>
    Public txtSetfocus As Boolean
End Class
