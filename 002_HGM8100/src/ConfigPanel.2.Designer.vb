Partial Class ConfigPanel
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.CheckBox40 = New System.Windows.Forms.CheckBox
        Me.TabPage35 = New System.Windows.Forms.TabPage
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.Panel35 = New System.Windows.Forms.Panel
        Me.TrackBar123 = New System.Windows.Forms.TrackBar
        Me.TrackBar122 = New System.Windows.Forms.TrackBar
        Me.TrackBar121 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown126 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown125 = New System.Windows.Forms.NumericUpDown
        Me.Label544 = New System.Windows.Forms.Label
        Me.Label548 = New System.Windows.Forms.Label
        Me.NumericUpDown124 = New System.Windows.Forms.NumericUpDown
        Me.Label546 = New System.Windows.Forms.Label
        Me.Label529 = New System.Windows.Forms.Label
        Me.Label530 = New System.Windows.Forms.Label
        Me.Label532 = New System.Windows.Forms.Label
        Me.Label534 = New System.Windows.Forms.Label
        Me.Label536 = New System.Windows.Forms.Label
        Me.Label537 = New System.Windows.Forms.Label
        Me.Label538 = New System.Windows.Forms.Label
        Me.Label539 = New System.Windows.Forms.Label
        Me.Label540 = New System.Windows.Forms.Label
        Me.CheckBox43 = New System.Windows.Forms.CheckBox
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.CheckBox42 = New System.Windows.Forms.CheckBox
        Me.Panel36 = New System.Windows.Forms.Panel
        Me.TrackBar120 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown123 = New System.Windows.Forms.NumericUpDown
        Me.Label533 = New System.Windows.Forms.Label
        Me.NumericUpDown122 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown121 = New System.Windows.Forms.NumericUpDown
        Me.Label543 = New System.Windows.Forms.Label
        Me.TrackBar119 = New System.Windows.Forms.TrackBar
        Me.Label545 = New System.Windows.Forms.Label
        Me.Label547 = New System.Windows.Forms.Label
        Me.Label549 = New System.Windows.Forms.Label
        Me.Label531 = New System.Windows.Forms.Label
        Me.Label550 = New System.Windows.Forms.Label
        Me.Label551 = New System.Windows.Forms.Label
        Me.Label535 = New System.Windows.Forms.Label
        Me.TrackBar118 = New System.Windows.Forms.TrackBar
        Me.Label552 = New System.Windows.Forms.Label
        Me.Label553 = New System.Windows.Forms.Label
        Me.Label554 = New System.Windows.Forms.Label
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.Label541 = New System.Windows.Forms.Label
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.Label542 = New System.Windows.Forms.Label
        Me.TabPage36 = New System.Windows.Forms.TabPage
        Me.TabControl11 = New System.Windows.Forms.TabControl
        Me.TabPage62 = New System.Windows.Forms.TabPage
        Me.Panel_C2 = New System.Windows.Forms.Panel
        Me.GroupBox95 = New System.Windows.Forms.GroupBox
        Me.Panel70 = New System.Windows.Forms.Panel
        Me.NumericUpDown167 = New System.Windows.Forms.NumericUpDown
        Me.Label760 = New System.Windows.Forms.Label
        Me.NumericUpDown166 = New System.Windows.Forms.NumericUpDown
        Me.Label756 = New System.Windows.Forms.Label
        Me.Label752 = New System.Windows.Forms.Label
        Me.Label745 = New System.Windows.Forms.Label
        Me.NumericUpDown165 = New System.Windows.Forms.NumericUpDown
        Me.Label759 = New System.Windows.Forms.Label
        Me.Label755 = New System.Windows.Forms.Label
        Me.NumericUpDown164 = New System.Windows.Forms.NumericUpDown
        Me.Label758 = New System.Windows.Forms.Label
        Me.Label751 = New System.Windows.Forms.Label
        Me.Label754 = New System.Windows.Forms.Label
        Me.TrackBar166 = New System.Windows.Forms.TrackBar
        Me.Label750 = New System.Windows.Forms.Label
        Me.TrackBar165 = New System.Windows.Forms.TrackBar
        Me.Label746 = New System.Windows.Forms.Label
        Me.Label757 = New System.Windows.Forms.Label
        Me.TrackBar164 = New System.Windows.Forms.TrackBar
        Me.Label753 = New System.Windows.Forms.Label
        Me.Label747 = New System.Windows.Forms.Label
        Me.Label749 = New System.Windows.Forms.Label
        Me.TrackBar163 = New System.Windows.Forms.TrackBar
        Me.Label748 = New System.Windows.Forms.Label
        Me.CheckBox63 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown168 = New System.Windows.Forms.NumericUpDown
        Me.Label764 = New System.Windows.Forms.Label
        Me.TrackBar167 = New System.Windows.Forms.TrackBar
        Me.Label763 = New System.Windows.Forms.Label
        Me.Label762 = New System.Windows.Forms.Label
        Me.Label761 = New System.Windows.Forms.Label
        Me.GroupBox48 = New System.Windows.Forms.GroupBox
        Me.Panel37 = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label555 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.Label556 = New System.Windows.Forms.Label
        Me.ComboBox17 = New System.Windows.Forms.ComboBox
        Me.Label557 = New System.Windows.Forms.Label
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.Label558 = New System.Windows.Forms.Label
        Me.Panel_C1 = New System.Windows.Forms.Panel
        Me.GroupBox50 = New System.Windows.Forms.GroupBox
        Me.CheckBox44 = New System.Windows.Forms.CheckBox
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.NumericUpDown128 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown127 = New System.Windows.Forms.NumericUpDown
        Me.Label567 = New System.Windows.Forms.Label
        Me.Label560 = New System.Windows.Forms.Label
        Me.Label562 = New System.Windows.Forms.Label
        Me.Label569 = New System.Windows.Forms.Label
        Me.TrackBar125 = New System.Windows.Forms.TrackBar
        Me.TrackBar124 = New System.Windows.Forms.TrackBar
        Me.Label571 = New System.Windows.Forms.Label
        Me.Label572 = New System.Windows.Forms.Label
        Me.Label573 = New System.Windows.Forms.Label
        Me.Label574 = New System.Windows.Forms.Label
        Me.GroupBox49 = New System.Windows.Forms.GroupBox
        Me.CheckBox45 = New System.Windows.Forms.CheckBox
        Me.Panel38 = New System.Windows.Forms.Panel
        Me.TrackBar127 = New System.Windows.Forms.TrackBar
        Me.Label570 = New System.Windows.Forms.Label
        Me.NumericUpDown130 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown129 = New System.Windows.Forms.NumericUpDown
        Me.Label568 = New System.Windows.Forms.Label
        Me.Label559 = New System.Windows.Forms.Label
        Me.Label561 = New System.Windows.Forms.Label
        Me.TrackBar126 = New System.Windows.Forms.TrackBar
        Me.Label563 = New System.Windows.Forms.Label
        Me.Label564 = New System.Windows.Forms.Label
        Me.Label565 = New System.Windows.Forms.Label
        Me.Label566 = New System.Windows.Forms.Label
        Me.TabPage63 = New System.Windows.Forms.TabPage
        Me.Panel_C4 = New System.Windows.Forms.Panel
        Me.NumericUpDown169 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox96 = New System.Windows.Forms.GroupBox
        Me.Panel71 = New System.Windows.Forms.Panel
        Me.NumericUpDown170 = New System.Windows.Forms.NumericUpDown
        Me.Label766 = New System.Windows.Forms.Label
        Me.NumericUpDown171 = New System.Windows.Forms.NumericUpDown
        Me.Label767 = New System.Windows.Forms.Label
        Me.NumericUpDown172 = New System.Windows.Forms.NumericUpDown
        Me.Label769 = New System.Windows.Forms.Label
        Me.Label770 = New System.Windows.Forms.Label
        Me.Label771 = New System.Windows.Forms.Label
        Me.NumericUpDown173 = New System.Windows.Forms.NumericUpDown
        Me.Label773 = New System.Windows.Forms.Label
        Me.Label774 = New System.Windows.Forms.Label
        Me.Label775 = New System.Windows.Forms.Label
        Me.Label776 = New System.Windows.Forms.Label
        Me.TrackBar169 = New System.Windows.Forms.TrackBar
        Me.Label777 = New System.Windows.Forms.Label
        Me.TrackBar170 = New System.Windows.Forms.TrackBar
        Me.Label779 = New System.Windows.Forms.Label
        Me.Label780 = New System.Windows.Forms.Label
        Me.TrackBar171 = New System.Windows.Forms.TrackBar
        Me.Label781 = New System.Windows.Forms.Label
        Me.Label782 = New System.Windows.Forms.Label
        Me.Label783 = New System.Windows.Forms.Label
        Me.TrackBar172 = New System.Windows.Forms.TrackBar
        Me.Label784 = New System.Windows.Forms.Label
        Me.CheckBox64 = New System.Windows.Forms.CheckBox
        Me.Label765 = New System.Windows.Forms.Label
        Me.TrackBar168 = New System.Windows.Forms.TrackBar
        Me.Label778 = New System.Windows.Forms.Label
        Me.Label772 = New System.Windows.Forms.Label
        Me.Label768 = New System.Windows.Forms.Label
        Me.Panel_C3 = New System.Windows.Forms.Panel
        Me.GroupBox51 = New System.Windows.Forms.GroupBox
        Me.Panel40 = New System.Windows.Forms.Panel
        Me.Label576 = New System.Windows.Forms.Label
        Me.NumericUpDown133 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown132 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown131 = New System.Windows.Forms.NumericUpDown
        Me.Label575 = New System.Windows.Forms.Label
        Me.Label577 = New System.Windows.Forms.Label
        Me.Label578 = New System.Windows.Forms.Label
        Me.Label579 = New System.Windows.Forms.Label
        Me.Label580 = New System.Windows.Forms.Label
        Me.Label581 = New System.Windows.Forms.Label
        Me.TrackBar130 = New System.Windows.Forms.TrackBar
        Me.Label582 = New System.Windows.Forms.Label
        Me.TrackBar129 = New System.Windows.Forms.TrackBar
        Me.Label583 = New System.Windows.Forms.Label
        Me.Label584 = New System.Windows.Forms.Label
        Me.TrackBar128 = New System.Windows.Forms.TrackBar
        Me.Label585 = New System.Windows.Forms.Label
        Me.Label586 = New System.Windows.Forms.Label
        Me.CheckBox46 = New System.Windows.Forms.CheckBox
        Me.GroupBox52 = New System.Windows.Forms.GroupBox
        Me.CheckBox47 = New System.Windows.Forms.CheckBox
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.NumericUpDown136 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown135 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown134 = New System.Windows.Forms.NumericUpDown
        Me.Label587 = New System.Windows.Forms.Label
        Me.Label588 = New System.Windows.Forms.Label
        Me.Label589 = New System.Windows.Forms.Label
        Me.Label590 = New System.Windows.Forms.Label
        Me.Label591 = New System.Windows.Forms.Label
        Me.Label592 = New System.Windows.Forms.Label
        Me.Label593 = New System.Windows.Forms.Label
        Me.TrackBar133 = New System.Windows.Forms.TrackBar
        Me.Label594 = New System.Windows.Forms.Label
        Me.TrackBar132 = New System.Windows.Forms.TrackBar
        Me.Label595 = New System.Windows.Forms.Label
        Me.Label596 = New System.Windows.Forms.Label
        Me.TrackBar131 = New System.Windows.Forms.TrackBar
        Me.Label597 = New System.Windows.Forms.Label
        Me.Label598 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.Label600 = New System.Windows.Forms.Label
        Me.Label601 = New System.Windows.Forms.Label
        Me.Label602 = New System.Windows.Forms.Label
        Me.GroupBox56 = New System.Windows.Forms.GroupBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.ComboBox35 = New System.Windows.Forms.ComboBox
        Me.Label606 = New System.Windows.Forms.Label
        Me.ComboBox29 = New System.Windows.Forms.ComboBox
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.ComboBox32 = New System.Windows.Forms.ComboBox
        Me.Label607 = New System.Windows.Forms.Label
        Me.TrackBar137 = New System.Windows.Forms.TrackBar
        Me.Label614 = New System.Windows.Forms.Label
        Me.GroupBox55 = New System.Windows.Forms.GroupBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.ComboBox34 = New System.Windows.Forms.ComboBox
        Me.Label609 = New System.Windows.Forms.Label
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.ComboBox31 = New System.Windows.Forms.ComboBox
        Me.ComboBox28 = New System.Windows.Forms.ComboBox
        Me.Label610 = New System.Windows.Forms.Label
        Me.Label611 = New System.Windows.Forms.Label
        Me.TrackBar136 = New System.Windows.Forms.TrackBar
        Me.GroupBox54 = New System.Windows.Forms.GroupBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label612 = New System.Windows.Forms.Label
        Me.ComboBox30 = New System.Windows.Forms.ComboBox
        Me.ComboBox27 = New System.Windows.Forms.ComboBox
        Me.ComboBox33 = New System.Windows.Forms.ComboBox
        Me.ComboBox36 = New System.Windows.Forms.ComboBox
        Me.Label613 = New System.Windows.Forms.Label
        Me.Label608 = New System.Windows.Forms.Label
        Me.TrackBar135 = New System.Windows.Forms.TrackBar
        Me.TabControl12 = New System.Windows.Forms.TabControl
        Me.TabPage56 = New System.Windows.Forms.TabPage
        Me.txtLose = New System.Windows.Forms.TextBox
        Me.TabPage57 = New System.Windows.Forms.TabPage
        Me.TabPage27 = New System.Windows.Forms.TabPage
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.GroupBox61 = New System.Windows.Forms.GroupBox
        Me.Panel85 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label628 = New System.Windows.Forms.Label
        Me.ComboBox65 = New System.Windows.Forms.ComboBox
        Me.ComboBox59 = New System.Windows.Forms.ComboBox
        Me.GroupBox63 = New System.Windows.Forms.GroupBox
        Me.ComboBox64 = New System.Windows.Forms.ComboBox
        Me.Label629 = New System.Windows.Forms.Label
        Me.ComboBox58 = New System.Windows.Forms.ComboBox
        Me.ComboBox55 = New System.Windows.Forms.ComboBox
        Me.ComboBox57 = New System.Windows.Forms.ComboBox
        Me.ComboBox62 = New System.Windows.Forms.ComboBox
        Me.ComboBox54 = New System.Windows.Forms.ComboBox
        Me.ComboBox56 = New System.Windows.Forms.ComboBox
        Me.ComboBox60 = New System.Windows.Forms.ComboBox
        Me.ComboBox61 = New System.Windows.Forms.ComboBox
        Me.ComboBox63 = New System.Windows.Forms.ComboBox
        Me.Label631 = New System.Windows.Forms.Label
        Me.Label632 = New System.Windows.Forms.Label
        Me.Label627 = New System.Windows.Forms.Label
        Me.Label630 = New System.Windows.Forms.Label
        Me.TabPage69 = New System.Windows.Forms.TabPage
        Me.GroupBox119 = New System.Windows.Forms.GroupBox
        Me.GroupBox120 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown153 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown154 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox121 = New System.Windows.Forms.GroupBox
        Me.CheckBox169 = New System.Windows.Forms.CheckBox
        Me.CheckBox161 = New System.Windows.Forms.CheckBox
        Me.CheckBox168 = New System.Windows.Forms.CheckBox
        Me.CheckBox160 = New System.Windows.Forms.CheckBox
        Me.CheckBox159 = New System.Windows.Forms.CheckBox
        Me.CheckBox167 = New System.Windows.Forms.CheckBox
        Me.CheckBox158 = New System.Windows.Forms.CheckBox
        Me.CheckBox166 = New System.Windows.Forms.CheckBox
        Me.CheckBox157 = New System.Windows.Forms.CheckBox
        Me.CheckBox165 = New System.Windows.Forms.CheckBox
        Me.CheckBox156 = New System.Windows.Forms.CheckBox
        Me.CheckBox164 = New System.Windows.Forms.CheckBox
        Me.CheckBox155 = New System.Windows.Forms.CheckBox
        Me.CheckBox163 = New System.Windows.Forms.CheckBox
        Me.CheckBox154 = New System.Windows.Forms.CheckBox
        Me.CheckBox162 = New System.Windows.Forms.CheckBox
        Me.TrackBar138 = New System.Windows.Forms.TrackBar
        Me.Label603 = New System.Windows.Forms.Label
        Me.TrackBar134 = New System.Windows.Forms.TrackBar
        Me.Label604 = New System.Windows.Forms.Label
        Me.Label605 = New System.Windows.Forms.Label
        Me.Label615 = New System.Windows.Forms.Label
        Me.Label616 = New System.Windows.Forms.Label
        Me.Label617 = New System.Windows.Forms.Label
        Me.Label618 = New System.Windows.Forms.Label
        Me.Label619 = New System.Windows.Forms.Label
        Me.GroupBox122 = New System.Windows.Forms.GroupBox
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.Label620 = New System.Windows.Forms.Label
        Me.TabControl14 = New System.Windows.Forms.TabControl
        Me.TabPage71 = New System.Windows.Forms.TabPage
        Me.TabPage72 = New System.Windows.Forms.TabPage
        Me.TabPage75 = New System.Windows.Forms.TabPage
        Me.TabPage76 = New System.Windows.Forms.TabPage
        Me.TabPage77 = New System.Windows.Forms.TabPage
        Me.TabPage78 = New System.Windows.Forms.TabPage
        Me.TabPage70 = New System.Windows.Forms.TabPage
        Me.GroupBox53 = New System.Windows.Forms.GroupBox
        Me.GroupBox57 = New System.Windows.Forms.GroupBox
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.ComboBox21 = New System.Windows.Forms.ComboBox
        Me.GroupBox58 = New System.Windows.Forms.GroupBox
        Me.ComboBox23 = New System.Windows.Forms.ComboBox
        Me.ComboBox20 = New System.Windows.Forms.ComboBox
        Me.GroupBox59 = New System.Windows.Forms.GroupBox
        Me.ComboBox22 = New System.Windows.Forms.ComboBox
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.Label599 = New System.Windows.Forms.Label
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.TabControl15 = New System.Windows.Forms.TabControl
        Me.TabPage73 = New System.Windows.Forms.TabPage
        Me.TabPage74 = New System.Windows.Forms.TabPage
        Me.TabPage79 = New System.Windows.Forms.TabPage
        Me.TabPage80 = New System.Windows.Forms.TabPage
        Me.TabPage81 = New System.Windows.Forms.TabPage
        Me.TabPage82 = New System.Windows.Forms.TabPage
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.GroupBox84 = New System.Windows.Forms.GroupBox
        Me.Label622 = New System.Windows.Forms.Label
        Me.ComboBox71 = New System.Windows.Forms.ComboBox
        Me.GroupBox68 = New System.Windows.Forms.GroupBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.ComboBox49 = New System.Windows.Forms.ComboBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.GroupBox111 = New System.Windows.Forms.GroupBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label693 = New System.Windows.Forms.Label
        Me.Label694 = New System.Windows.Forms.Label
        Me.Label695 = New System.Windows.Forms.Label
        Me.Label696 = New System.Windows.Forms.Label
        Me.Label697 = New System.Windows.Forms.Label
        Me.Label698 = New System.Windows.Forms.Label
        Me.Label699 = New System.Windows.Forms.Label
        Me.ComboBox116 = New System.Windows.Forms.ComboBox
        Me.GroupBox112 = New System.Windows.Forms.GroupBox
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.ComboBox114 = New System.Windows.Forms.ComboBox
        Me.NumericUpDown149 = New System.Windows.Forms.NumericUpDown
        Me.Label700 = New System.Windows.Forms.Label
        Me.Label701 = New System.Windows.Forms.Label
        Me.Label702 = New System.Windows.Forms.Label
        Me.ComboBox115 = New System.Windows.Forms.ComboBox
        Me.TrackBar153 = New System.Windows.Forms.TrackBar
        Me.Label703 = New System.Windows.Forms.Label
        Me.Label704 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label705 = New System.Windows.Forms.Label
        Me.Label706 = New System.Windows.Forms.Label
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.TabControl13 = New System.Windows.Forms.TabControl
        Me.TabPage67 = New System.Windows.Forms.TabPage
        Me.GroupBox113 = New System.Windows.Forms.GroupBox
        Me.Panel42 = New System.Windows.Forms.Panel
        Me.Panel43 = New System.Windows.Forms.Panel
        Me.NumericUpDown150 = New System.Windows.Forms.NumericUpDown
        Me.Label707 = New System.Windows.Forms.Label
        Me.Label708 = New System.Windows.Forms.Label
        Me.Label709 = New System.Windows.Forms.Label
        Me.Label710 = New System.Windows.Forms.Label
        Me.Label711 = New System.Windows.Forms.Label
        Me.TrackBar154 = New System.Windows.Forms.TrackBar
        Me.Label712 = New System.Windows.Forms.Label
        Me.ComboBox121 = New System.Windows.Forms.ComboBox
        Me.ComboBox120 = New System.Windows.Forms.ComboBox
        Me.ComboBox119 = New System.Windows.Forms.ComboBox
        Me.ComboBox118 = New System.Windows.Forms.ComboBox
        Me.ComboBox117 = New System.Windows.Forms.ComboBox
        Me.Label713 = New System.Windows.Forms.Label
        Me.Label714 = New System.Windows.Forms.Label
        Me.Label715 = New System.Windows.Forms.Label
        Me.CheckBox144 = New System.Windows.Forms.CheckBox
        Me.TabPage68 = New System.Windows.Forms.TabPage
        Me.GroupBox114 = New System.Windows.Forms.GroupBox
        Me.Panel44 = New System.Windows.Forms.Panel
        Me.Panel45 = New System.Windows.Forms.Panel
        Me.NumericUpDown151 = New System.Windows.Forms.NumericUpDown
        Me.Label716 = New System.Windows.Forms.Label
        Me.Label717 = New System.Windows.Forms.Label
        Me.Label718 = New System.Windows.Forms.Label
        Me.Label719 = New System.Windows.Forms.Label
        Me.ComboBox124 = New System.Windows.Forms.ComboBox
        Me.Label720 = New System.Windows.Forms.Label
        Me.ComboBox125 = New System.Windows.Forms.ComboBox
        Me.TrackBar155 = New System.Windows.Forms.TrackBar
        Me.Label721 = New System.Windows.Forms.Label
        Me.ComboBox123 = New System.Windows.Forms.ComboBox
        Me.ComboBox122 = New System.Windows.Forms.ComboBox
        Me.Label722 = New System.Windows.Forms.Label
        Me.Label723 = New System.Windows.Forms.Label
        Me.CheckBox145 = New System.Windows.Forms.CheckBox
        Me.GroupBox115 = New System.Windows.Forms.GroupBox
        Me.Panel46 = New System.Windows.Forms.Panel
        Me.NumericUpDown152 = New System.Windows.Forms.NumericUpDown
        Me.Label724 = New System.Windows.Forms.Label
        Me.ComboBox126 = New System.Windows.Forms.ComboBox
        Me.Label725 = New System.Windows.Forms.Label
        Me.Label726 = New System.Windows.Forms.Label
        Me.Label727 = New System.Windows.Forms.Label
        Me.Label728 = New System.Windows.Forms.Label
        Me.TrackBar156 = New System.Windows.Forms.TrackBar
        Me.CheckBox146 = New System.Windows.Forms.CheckBox
        Me.TabPage28 = New System.Windows.Forms.TabPage
        Me.GroupBox87 = New System.Windows.Forms.GroupBox
        Me.Panel66 = New System.Windows.Forms.Panel
        Me.TrackBar157 = New System.Windows.Forms.TrackBar
        Me.TrackBar152 = New System.Windows.Forms.TrackBar
        Me.TrackBar151 = New System.Windows.Forms.TrackBar
        Me.GroupBox90 = New System.Windows.Forms.GroupBox
        Me.TrackBar150 = New System.Windows.Forms.TrackBar
        Me.TrackBar149 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown148 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown155 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox74 = New System.Windows.Forms.ComboBox
        Me.Label670 = New System.Windows.Forms.Label
        Me.Label671 = New System.Windows.Forms.Label
        Me.Label672 = New System.Windows.Forms.Label
        Me.Label673 = New System.Windows.Forms.Label
        Me.Label674 = New System.Windows.Forms.Label
        Me.Label675 = New System.Windows.Forms.Label
        Me.Label676 = New System.Windows.Forms.Label
        Me.Label677 = New System.Windows.Forms.Label
        Me.Label678 = New System.Windows.Forms.Label
        Me.NumericUpDown158 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown157 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown156 = New System.Windows.Forms.NumericUpDown
        Me.Label687 = New System.Windows.Forms.Label
        Me.GroupBox89 = New System.Windows.Forms.GroupBox
        Me.Panel84 = New System.Windows.Forms.Panel
        Me.TrackBar148 = New System.Windows.Forms.TrackBar
        Me.TrackBar147 = New System.Windows.Forms.TrackBar
        Me.NumericUpDown146 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown147 = New System.Windows.Forms.NumericUpDown
        Me.Label661 = New System.Windows.Forms.Label
        Me.Label662 = New System.Windows.Forms.Label
        Me.Label663 = New System.Windows.Forms.Label
        Me.Label664 = New System.Windows.Forms.Label
        Me.Label666 = New System.Windows.Forms.Label
        Me.Label667 = New System.Windows.Forms.Label
        Me.Label668 = New System.Windows.Forms.Label
        Me.Label669 = New System.Windows.Forms.Label
        Me.ComboBox73 = New System.Windows.Forms.ComboBox
        Me.Label665 = New System.Windows.Forms.Label
        Me.Label684 = New System.Windows.Forms.Label
        Me.Label686 = New System.Windows.Forms.Label
        Me.Label683 = New System.Windows.Forms.Label
        Me.Label690 = New System.Windows.Forms.Label
        Me.Label689 = New System.Windows.Forms.Label
        Me.Label688 = New System.Windows.Forms.Label
        Me.Label685 = New System.Windows.Forms.Label
        Me.Label679 = New System.Windows.Forms.Label
        Me.Label682 = New System.Windows.Forms.Label
        Me.Label680 = New System.Windows.Forms.Label
        Me.Label681 = New System.Windows.Forms.Label
        Me.CheckBox58 = New System.Windows.Forms.CheckBox
        Me.TabControl16 = New System.Windows.Forms.TabControl
        Me.TabPage29 = New System.Windows.Forms.TabPage
        Me.TabPage37 = New System.Windows.Forms.TabPage
        Me.TabPage38 = New System.Windows.Forms.TabPage
        Me.TabPage39 = New System.Windows.Forms.TabPage
        Me.GroupBox92 = New System.Windows.Forms.GroupBox
        Me.ComboBox76 = New System.Windows.Forms.ComboBox
        Me.CheckBox60 = New System.Windows.Forms.CheckBox
        Me.GroupBox91 = New System.Windows.Forms.GroupBox
        Me.CheckBox59 = New System.Windows.Forms.CheckBox
        Me.ComboBox75 = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox88 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown144 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown145 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox72 = New System.Windows.Forms.ComboBox
        Me.Label652 = New System.Windows.Forms.Label
        Me.Label653 = New System.Windows.Forms.Label
        Me.Label654 = New System.Windows.Forms.Label
        Me.Label655 = New System.Windows.Forms.Label
        Me.Label656 = New System.Windows.Forms.Label
        Me.Label657 = New System.Windows.Forms.Label
        Me.Label658 = New System.Windows.Forms.Label
        Me.TrackBar145 = New System.Windows.Forms.TrackBar
        Me.TrackBar146 = New System.Windows.Forms.TrackBar
        Me.Label659 = New System.Windows.Forms.Label
        Me.Label660 = New System.Windows.Forms.Label
        Me.CheckBox57 = New System.Windows.Forms.CheckBox
        Me.TabPage41 = New System.Windows.Forms.TabPage
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label790 = New System.Windows.Forms.Label
        Me.Label791 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label792 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label793 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label794 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label795 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label796 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label797 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label798 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label799 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel31.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.NumericUpDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.TabControl8.SuspendLayout()
        Me.TabPage48.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NumericUpDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage49.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.NumericUpDown32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage40.SuspendLayout()
        Me.GroupBox93.SuspendLayout()
        CType(Me.NumericUpDown162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar161, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel50.SuspendLayout()
        CType(Me.NumericUpDown39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel49.SuspendLayout()
        CType(Me.NumericUpDown38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel48.SuspendLayout()
        CType(Me.NumericUpDown37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDown33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel51.SuspendLayout()
        CType(Me.NumericUpDown35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage25.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.NumericUpDown40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.NumericUpDown46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar41, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox15.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.NumericUpDown49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.NumericUpDown42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.NumericUpDown51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage50.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.NumericUpDown53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar49, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.Panel28.SuspendLayout()
        CType(Me.NumericUpDown56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar51, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage51.SuspendLayout()
        Me.GroupBox94.SuspendLayout()
        Me.GroupBox97.SuspendLayout()
        Me.Panel56.SuspendLayout()
        CType(Me.NumericUpDown163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar162, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        CType(Me.NumericUpDown60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar57, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        Me.Panel47.SuspendLayout()
        CType(Me.NumericUpDown59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar54, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage30.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.Panel32.SuspendLayout()
        CType(Me.NumericUpDown64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar58, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.TrackBar63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown65, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage31.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.Panel16.SuspendLayout()
        CType(Me.TrackBar65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar64, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.Panel73.SuspendLayout()
        CType(Me.TrackBar66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown69, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel72.SuspendLayout()
        CType(Me.TrackBar67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown70, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel74.SuspendLayout()
        CType(Me.TrackBar68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown71, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.Panel18.SuspendLayout()
        CType(Me.NumericUpDown73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar69, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.Panel77.SuspendLayout()
        CType(Me.NumericUpDown74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar71, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel76.SuspendLayout()
        CType(Me.NumericUpDown75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar72, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel75.SuspendLayout()
        CType(Me.TrackBar73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown76, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage52.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.NumericUpDown78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar74, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel80.SuspendLayout()
        CType(Me.NumericUpDown79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar76, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel79.SuspendLayout()
        CType(Me.NumericUpDown80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar77, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel78.SuspendLayout()
        CType(Me.TrackBar78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage53.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.Panel22.SuspendLayout()
        CType(Me.NumericUpDown83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar79, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.Panel83.SuspendLayout()
        CType(Me.NumericUpDown84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar81, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel82.SuspendLayout()
        CType(Me.NumericUpDown85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar82, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel81.SuspendLayout()
        CType(Me.TrackBar83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown86, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.TabControl7.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel52.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel53.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.GroupBox69.SuspendLayout()
        Me.GroupBox70.SuspendLayout()
        Me.GroupBox71.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel57.SuspendLayout()
        Me.GroupBox77.SuspendLayout()
        Me.GroupBox78.SuspendLayout()
        CType(Me.NumericUpDown110, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox79.SuspendLayout()
        Me.GroupBox80.SuspendLayout()
        Me.GroupBox81.SuspendLayout()
        Me.GroupBox72.SuspendLayout()
        Me.GroupBox76.SuspendLayout()
        Me.GroupBox73.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox74.SuspendLayout()
        Me.GroupBox75.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabControl9.SuspendLayout()
        Me.TabPage54.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.Panel24.SuspendLayout()
        CType(Me.NumericUpDown91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar87, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        CType(Me.NumericUpDown89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar84, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage55.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.NumericUpDown94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar91, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.NumericUpDown93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar89, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        Me.Panel26.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.NumericUpDown97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar94, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericUpDown96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar92, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.Panel55.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.Panel67.SuspendLayout()
        Me.Panel68.SuspendLayout()
        CType(Me.NumericUpDown159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar158, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel69.SuspendLayout()
        CType(Me.NumericUpDown160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar160, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox82.SuspendLayout()
        Me.Panel58.SuspendLayout()
        Me.Panel59.SuspendLayout()
        CType(Me.NumericUpDown111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar107, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel60.SuspendLayout()
        CType(Me.NumericUpDown112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar109, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox83.SuspendLayout()
        Me.Panel61.SuspendLayout()
        Me.Panel62.SuspendLayout()
        CType(Me.NumericUpDown114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar110, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel63.SuspendLayout()
        CType(Me.NumericUpDown115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar112, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        CType(Me.TrackBar98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar95, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.TabControl10.SuspendLayout()
        Me.TabPage59.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.Panel27.SuspendLayout()
        CType(Me.NumericUpDown104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar99, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox36.SuspendLayout()
        Me.TabPage60.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.Panel29.SuspendLayout()
        CType(Me.NumericUpDown109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar104, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox39.SuspendLayout()
        Me.Panel30.SuspendLayout()
        CType(Me.NumericUpDown106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar102, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox86.SuspendLayout()
        Me.Panel65.SuspendLayout()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar144, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox85.SuspendLayout()
        Me.Panel64.SuspendLayout()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar141, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage34.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.Panel33.SuspendLayout()
        CType(Me.NumericUpDown120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar115, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.Panel34.SuspendLayout()
        CType(Me.NumericUpDown117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar113, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage35.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.Panel35.SuspendLayout()
        CType(Me.TrackBar123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox47.SuspendLayout()
        Me.Panel36.SuspendLayout()
        CType(Me.TrackBar120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar118, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox46.SuspendLayout()
        Me.TabPage36.SuspendLayout()
        Me.TabControl11.SuspendLayout()
        Me.TabPage62.SuspendLayout()
        Me.Panel_C2.SuspendLayout()
        Me.GroupBox95.SuspendLayout()
        Me.Panel70.SuspendLayout()
        CType(Me.NumericUpDown167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar167, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox48.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel_C1.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.Panel39.SuspendLayout()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar124, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox49.SuspendLayout()
        Me.Panel38.SuspendLayout()
        CType(Me.TrackBar127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar126, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage63.SuspendLayout()
        Me.Panel_C4.SuspendLayout()
        CType(Me.NumericUpDown169, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox96.SuspendLayout()
        Me.Panel71.SuspendLayout()
        CType(Me.NumericUpDown170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar168, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_C3.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.Panel40.SuspendLayout()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar128, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox52.SuspendLayout()
        Me.Panel41.SuspendLayout()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar131, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        CType(Me.TrackBar137, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox55.SuspendLayout()
        CType(Me.TrackBar136, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox54.SuspendLayout()
        CType(Me.TrackBar135, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl12.SuspendLayout()
        Me.TabPage56.SuspendLayout()
    End Sub
End Class
