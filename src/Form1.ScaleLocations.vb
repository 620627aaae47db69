Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "serial 0.1 ver"
    ''' <summary>
    ''' Moves every listed control to its stored base position in lp, scaled by a factor picked from
    ''' the current window width. Only Location is set here: sizes, fonts and the form's own size
    ''' are left as they are, so the spacing between control origins grows or shrinks while each
    ''' control keeps its size. The method reads lp and never writes it, and it never reads a
    ''' control's current Location, so calling it again gives the same result. Factors do not
    ''' compound over repeated calls, and switching from one width to another always starts from the
    ''' same base points.
    ''' </summary>
    Private Sub Lochng()
        ' fx and fy are always set to the same value, so horizontal and vertical positions scale
        ' together and the layout keeps its proportions.
        Dim fx, fy As Double
        ' Me.Width is the outer width of the window, border included, not the client area. The
        ' largest layout that fits the width is taken.
        Select Case Me.Width
            ' Below 800 (the 640 window), positions shrink to 79 percent. For example, a base point
            ' of (100, 200) becomes (79, 158).
            Case Is < 800
                fx = 0.79 : fy = 0.79
            ' From 800 to below 1024, the factor is 1, so every control goes back to its stored
            ' base point unchanged. The base points are therefore the layout for an 800-wide
            ' window.
            Case Is < 1024
                fx = 1 : fy = 1
            ' 1024 and wider take 1.28. A base point of (100, 200) becomes (128, 256) here.
            Case Else
                fx = 1.28 : fy = 1.28

        End Select
        ' Each coordinate is a Double after the multiply, and System.Drawing.Point takes Integer
        ' arguments. This compiles only because Option Strict is Off, which makes the narrowing
        ' implicit. That conversion rounds to the nearest whole number, with an exact .5 going to
        ' the even neighbour, rather than truncating. A product outside the Integer range would
        ' throw OverflowException before the control is moved. The pairing of control and lp index
        ' is fixed only by the literal on each line, so moving a line up or down does not change
        ' which stored point that control receives. Changing the index on a line does.
        Me.B1.Location = New System.Drawing.Point(lp(0).X * fx, lp(0).Y * fy)
        Me.B10.Location = New System.Drawing.Point(lp(1).X * fx, lp(1).Y * fy)
        Me.B11.Location = New System.Drawing.Point(lp(2).X * fx, lp(2).Y * fy)
        Me.B12.Location = New System.Drawing.Point(lp(3).X * fx, lp(3).Y * fy)
        Me.B13.Location = New System.Drawing.Point(lp(4).X * fx, lp(4).Y * fy)
        Me.B14.Location = New System.Drawing.Point(lp(5).X * fx, lp(5).Y * fy)
        Me.B15.Location = New System.Drawing.Point(lp(6).X * fx, lp(6).Y * fy)
        Me.B16.Location = New System.Drawing.Point(lp(7).X * fx, lp(7).Y * fy)
        Me.B17.Location = New System.Drawing.Point(lp(8).X * fx, lp(8).Y * fy)
        Me.B18.Location = New System.Drawing.Point(lp(9).X * fx, lp(9).Y * fy)
        ' From the start, the controls appear in the order of their names sorted as text. That is
        ' why B10 through B18 come before B2, and why index 10 belongs to B2 and not to B10.
        Me.B2.Location = New System.Drawing.Point(lp(10).X * fx, lp(10).Y * fy)
        Me.B3.Location = New System.Drawing.Point(lp(11).X * fx, lp(11).Y * fy)
        Me.B4.Location = New System.Drawing.Point(lp(12).X * fx, lp(12).Y * fy)
        Me.B5.Location = New System.Drawing.Point(lp(13).X * fx, lp(13).Y * fy)
        Me.B6.Location = New System.Drawing.Point(lp(14).X * fx, lp(14).Y * fy)
        Me.B7.Location = New System.Drawing.Point(lp(15).X * fx, lp(15).Y * fy)
        Me.B8.Location = New System.Drawing.Point(lp(16).X * fx, lp(16).Y * fy)
        Me.B9.Location = New System.Drawing.Point(lp(17).X * fx, lp(17).Y * fy)
        Me.BT1.Location = New System.Drawing.Point(lp(18).X * fx, lp(18).Y * fy)
        Me.BT2.Location = New System.Drawing.Point(lp(19).X * fx, lp(19).Y * fy)
        Me.BT3.Location = New System.Drawing.Point(lp(20).X * fx, lp(20).Y * fy)
        Me.BT4.Location = New System.Drawing.Point(lp(21).X * fx, lp(21).Y * fy)
        ' Button1 uses index 22, and Button11 uses index 24 on the next line, so entry 23 of lp is
        ' not read by this method.
        Me.Button1.Location = New System.Drawing.Point(lp(22).X * fx, lp(22).Y * fy)
        ' Like every other line, this one depends on entry 24 existing in lp. The gap before it
        ' means the index is not simply the line's position in the list.
        Me.Button11.Location = New System.Drawing.Point(lp(24).X * fx, lp(24).Y * fy)
        Me.Button13.Location = New System.Drawing.Point(lp(25).X * fx, lp(25).Y * fy)
        Me.Button14.Location = New System.Drawing.Point(lp(26).X * fx, lp(26).Y * fy)
        Me.Button15.Location = New System.Drawing.Point(lp(27).X * fx, lp(27).Y * fy)
        Me.Button16.Location = New System.Drawing.Point(lp(28).X * fx, lp(28).Y * fy)
        Me.Button2.Location = New System.Drawing.Point(lp(29).X * fx, lp(29).Y * fy)
        Me.Button3.Location = New System.Drawing.Point(lp(30).X * fx, lp(30).Y * fy)
        Me.Button4.Location = New System.Drawing.Point(lp(31).X * fx, lp(31).Y * fy)
        Me.Button5.Location = New System.Drawing.Point(lp(32).X * fx, lp(32).Y * fy)
        Me.Button6.Location = New System.Drawing.Point(lp(33).X * fx, lp(33).Y * fy)
        Me.Button7.Location = New System.Drawing.Point(lp(34).X * fx, lp(34).Y * fy)
        ' CB1 uses index 37, right after Button7 at 34, so entries 35 and 36 of lp are not read
        ' here either. Every index from here to the end is three more than a count of the lines
        ' above would suggest.
        Me.CB1.Location = New System.Drawing.Point(lp(37).X * fx, lp(37).Y * fy)
        ' CheckBox1 to CheckBox48 follow the same text ordering as the buttons, so CheckBox10
        ' through CheckBox19 sit between CheckBox1 and CheckBox2 in both the line order and the
        ' index order.
        Me.CheckBox1.Location = New System.Drawing.Point(lp(38).X * fx, lp(38).Y * fy)
        Me.CheckBox10.Location = New System.Drawing.Point(lp(39).X * fx, lp(39).Y * fy)
        Me.CheckBox11.Location = New System.Drawing.Point(lp(40).X * fx, lp(40).Y * fy)
        Me.CheckBox12.Location = New System.Drawing.Point(lp(41).X * fx, lp(41).Y * fy)
        Me.CheckBox13.Location = New System.Drawing.Point(lp(42).X * fx, lp(42).Y * fy)
        Me.CheckBox14.Location = New System.Drawing.Point(lp(43).X * fx, lp(43).Y * fy)
        Me.CheckBox15.Location = New System.Drawing.Point(lp(44).X * fx, lp(44).Y * fy)
        Me.CheckBox16.Location = New System.Drawing.Point(lp(45).X * fx, lp(45).Y * fy)
        Me.CheckBox17.Location = New System.Drawing.Point(lp(46).X * fx, lp(46).Y * fy)
        Me.CheckBox18.Location = New System.Drawing.Point(lp(47).X * fx, lp(47).Y * fy)
        Me.CheckBox19.Location = New System.Drawing.Point(lp(48).X * fx, lp(48).Y * fy)
        Me.CheckBox2.Location = New System.Drawing.Point(lp(49).X * fx, lp(49).Y * fy)
        Me.CheckBox20.Location = New System.Drawing.Point(lp(50).X * fx, lp(50).Y * fy)
        Me.CheckBox21.Location = New System.Drawing.Point(lp(51).X * fx, lp(51).Y * fy)
        Me.CheckBox22.Location = New System.Drawing.Point(lp(52).X * fx, lp(52).Y * fy)
        Me.CheckBox23.Location = New System.Drawing.Point(lp(53).X * fx, lp(53).Y * fy)
        Me.CheckBox24.Location = New System.Drawing.Point(lp(54).X * fx, lp(54).Y * fy)
        Me.CheckBox25.Location = New System.Drawing.Point(lp(55).X * fx, lp(55).Y * fy)
        Me.CheckBox26.Location = New System.Drawing.Point(lp(56).X * fx, lp(56).Y * fy)
        Me.CheckBox27.Location = New System.Drawing.Point(lp(57).X * fx, lp(57).Y * fy)
        Me.CheckBox28.Location = New System.Drawing.Point(lp(58).X * fx, lp(58).Y * fy)
        Me.CheckBox29.Location = New System.Drawing.Point(lp(59).X * fx, lp(59).Y * fy)
        Me.CheckBox3.Location = New System.Drawing.Point(lp(60).X * fx, lp(60).Y * fy)
        Me.CheckBox30.Location = New System.Drawing.Point(lp(61).X * fx, lp(61).Y * fy)
        Me.CheckBox31.Location = New System.Drawing.Point(lp(62).X * fx, lp(62).Y * fy)
        Me.CheckBox32.Location = New System.Drawing.Point(lp(63).X * fx, lp(63).Y * fy)
        Me.CheckBox33.Location = New System.Drawing.Point(lp(64).X * fx, lp(64).Y * fy)
        Me.CheckBox34.Location = New System.Drawing.Point(lp(65).X * fx, lp(65).Y * fy)
        Me.CheckBox35.Location = New System.Drawing.Point(lp(66).X * fx, lp(66).Y * fy)
        Me.CheckBox36.Location = New System.Drawing.Point(lp(67).X * fx, lp(67).Y * fy)
        Me.CheckBox37.Location = New System.Drawing.Point(lp(68).X * fx, lp(68).Y * fy)
        Me.CheckBox38.Location = New System.Drawing.Point(lp(69).X * fx, lp(69).Y * fy)
        Me.CheckBox39.Location = New System.Drawing.Point(lp(70).X * fx, lp(70).Y * fy)
        Me.CheckBox4.Location = New System.Drawing.Point(lp(71).X * fx, lp(71).Y * fy)
        Me.CheckBox40.Location = New System.Drawing.Point(lp(72).X * fx, lp(72).Y * fy)
        Me.CheckBox41.Location = New System.Drawing.Point(lp(73).X * fx, lp(73).Y * fy)
        Me.CheckBox42.Location = New System.Drawing.Point(lp(74).X * fx, lp(74).Y * fy)
        Me.CheckBox43.Location = New System.Drawing.Point(lp(75).X * fx, lp(75).Y * fy)
        Me.CheckBox44.Location = New System.Drawing.Point(lp(76).X * fx, lp(76).Y * fy)
        Me.CheckBox45.Location = New System.Drawing.Point(lp(77).X * fx, lp(77).Y * fy)
        Me.CheckBox46.Location = New System.Drawing.Point(lp(78).X * fx, lp(78).Y * fy)
        Me.CheckBox47.Location = New System.Drawing.Point(lp(79).X * fx, lp(79).Y * fy)
        Me.CheckBox48.Location = New System.Drawing.Point(lp(80).X * fx, lp(80).Y * fy)
        Me.CheckBox5.Location = New System.Drawing.Point(lp(81).X * fx, lp(81).Y * fy)
        Me.CheckBox6.Location = New System.Drawing.Point(lp(82).X * fx, lp(82).Y * fy)
        Me.CheckBox7.Location = New System.Drawing.Point(lp(83).X * fx, lp(83).Y * fy)
        Me.CheckBox8.Location = New System.Drawing.Point(lp(84).X * fx, lp(84).Y * fy)
        Me.CheckBox9.Location = New System.Drawing.Point(lp(85).X * fx, lp(85).Y * fy)
        Me.COB1.Location = New System.Drawing.Point(lp(86).X * fx, lp(86).Y * fy)
        Me.COB2.Location = New System.Drawing.Point(lp(87).X * fx, lp(87).Y * fy)
        Me.COB3.Location = New System.Drawing.Point(lp(88).X * fx, lp(88).Y * fy)
        Me.COB4.Location = New System.Drawing.Point(lp(89).X * fx, lp(89).Y * fy)
        Me.ComboBox1.Location = New System.Drawing.Point(lp(90).X * fx, lp(90).Y * fy)
        Me.ComboBox11.Location = New System.Drawing.Point(lp(91).X * fx, lp(91).Y * fy)
        Me.ComboBox12.Location = New System.Drawing.Point(lp(92).X * fx, lp(92).Y * fy)
        Me.ComboBox13.Location = New System.Drawing.Point(lp(93).X * fx, lp(93).Y * fy)
        Me.ComboBox14.Location = New System.Drawing.Point(lp(94).X * fx, lp(94).Y * fy)
        Me.ComboBox15.Location = New System.Drawing.Point(lp(95).X * fx, lp(95).Y * fy)
        Me.ComboBox16.Location = New System.Drawing.Point(lp(96).X * fx, lp(96).Y * fy)
        Me.ComboBox17.Location = New System.Drawing.Point(lp(97).X * fx, lp(97).Y * fy)
        Me.ComboBox18.Location = New System.Drawing.Point(lp(98).X * fx, lp(98).Y * fy)
        Me.ComboBox2.Location = New System.Drawing.Point(lp(99).X * fx, lp(99).Y * fy)
        Me.ComboBox3.Location = New System.Drawing.Point(lp(100).X * fx, lp(100).Y * fy)
        Me.ComboBox4.Location = New System.Drawing.Point(lp(101).X * fx, lp(101).Y * fy)
        Me.ComboBox5.Location = New System.Drawing.Point(lp(102).X * fx, lp(102).Y * fy)
        Me.ComboBox6.Location = New System.Drawing.Point(lp(103).X * fx, lp(103).Y * fy)
        Me.ComboBox7.Location = New System.Drawing.Point(lp(104).X * fx, lp(104).Y * fy)
        Me.ComboBox8.Location = New System.Drawing.Point(lp(105).X * fx, lp(105).Y * fy)
        Me.ComboBox9.Location = New System.Drawing.Point(lp(106).X * fx, lp(106).Y * fy)
        ' The DGV entries also follow text ordering, so DGV21 to DGV23 come before DGV3, and DGV51
        ' comes after DGV4.
        Me.DGV1.Location = New System.Drawing.Point(lp(107).X * fx, lp(107).Y * fy)
        Me.DGV2.Location = New System.Drawing.Point(lp(108).X * fx, lp(108).Y * fy)
        Me.DGV21.Location = New System.Drawing.Point(lp(109).X * fx, lp(109).Y * fy)
        Me.DGV22.Location = New System.Drawing.Point(lp(110).X * fx, lp(110).Y * fy)
        Me.DGV23.Location = New System.Drawing.Point(lp(111).X * fx, lp(111).Y * fy)
        Me.DGV3.Location = New System.Drawing.Point(lp(112).X * fx, lp(112).Y * fy)
        Me.DGV31.Location = New System.Drawing.Point(lp(113).X * fx, lp(113).Y * fy)
        Me.DGV32.Location = New System.Drawing.Point(lp(114).X * fx, lp(114).Y * fy)
        Me.DGV4.Location = New System.Drawing.Point(lp(115).X * fx, lp(115).Y * fy)
        Me.DGV51.Location = New System.Drawing.Point(lp(116).X * fx, lp(116).Y * fy)
        ' For a control placed inside a container such as a group box or panel, Location is
        ' measured from that container's corner, not the form's. Such a control's stored point is
        ' scaled in the container's coordinates, and the container itself is moved by its own
        ' entry.
        Me.GroupBox1.Location = New System.Drawing.Point(lp(117).X * fx, lp(117).Y * fy)
        Me.GroupBox10.Location = New System.Drawing.Point(lp(118).X * fx, lp(118).Y * fy)
        Me.GroupBox11.Location = New System.Drawing.Point(lp(119).X * fx, lp(119).Y * fy)
        Me.GroupBox12.Location = New System.Drawing.Point(lp(120).X * fx, lp(120).Y * fy)
        Me.GroupBox13.Location = New System.Drawing.Point(lp(121).X * fx, lp(121).Y * fy)
        Me.GroupBox14.Location = New System.Drawing.Point(lp(122).X * fx, lp(122).Y * fy)
        Me.GroupBox16.Location = New System.Drawing.Point(lp(123).X * fx, lp(123).Y * fy)
        Me.GroupBox17.Location = New System.Drawing.Point(lp(124).X * fx, lp(124).Y * fy)
        Me.GroupBox18.Location = New System.Drawing.Point(lp(125).X * fx, lp(125).Y * fy)
        Me.GroupBox19.Location = New System.Drawing.Point(lp(126).X * fx, lp(126).Y * fy)
        Me.GroupBox2.Location = New System.Drawing.Point(lp(127).X * fx, lp(127).Y * fy)
        Me.GroupBox20.Location = New System.Drawing.Point(lp(128).X * fx, lp(128).Y * fy)
        Me.GroupBox21.Location = New System.Drawing.Point(lp(129).X * fx, lp(129).Y * fy)
        Me.GroupBox3.Location = New System.Drawing.Point(lp(130).X * fx, lp(130).Y * fy)
        Me.GroupBox4.Location = New System.Drawing.Point(lp(131).X * fx, lp(131).Y * fy)
        Me.GroupBox5.Location = New System.Drawing.Point(lp(132).X * fx, lp(132).Y * fy)
        Me.GroupBox6.Location = New System.Drawing.Point(lp(133).X * fx, lp(133).Y * fy)
        Me.GroupBox7.Location = New System.Drawing.Point(lp(134).X * fx, lp(134).Y * fy)
        Me.GroupBox8.Location = New System.Drawing.Point(lp(135).X * fx, lp(135).Y * fy)
        Me.GroupBox9.Location = New System.Drawing.Point(lp(136).X * fx, lp(136).Y * fy)
        ' The Labe entries sort before the Label entries as text, so they take indices 137 to 142
        ' ahead of Label01 and Label1.
        Me.Labe1.Location = New System.Drawing.Point(lp(137).X * fx, lp(137).Y * fy)
        Me.Labe2.Location = New System.Drawing.Point(lp(138).X * fx, lp(138).Y * fy)
        Me.Labe50.Location = New System.Drawing.Point(lp(139).X * fx, lp(139).Y * fy)
        Me.Labe51.Location = New System.Drawing.Point(lp(140).X * fx, lp(140).Y * fy)
        Me.Labe52.Location = New System.Drawing.Point(lp(141).X * fx, lp(141).Y * fy)
        Me.Labe56.Location = New System.Drawing.Point(lp(142).X * fx, lp(142).Y * fy)
        Me.Label01.Location = New System.Drawing.Point(lp(143).X * fx, lp(143).Y * fy)
        Me.Label1.Location = New System.Drawing.Point(lp(144).X * fx, lp(144).Y * fy)
        Me.Label10.Location = New System.Drawing.Point(lp(145).X * fx, lp(145).Y * fy)
        Me.Label11.Location = New System.Drawing.Point(lp(146).X * fx, lp(146).Y * fy)
        Me.Label12.Location = New System.Drawing.Point(lp(147).X * fx, lp(147).Y * fy)
        Me.Label13.Location = New System.Drawing.Point(lp(148).X * fx, lp(148).Y * fy)
        Me.Label14.Location = New System.Drawing.Point(lp(149).X * fx, lp(149).Y * fy)
        Me.Label15.Location = New System.Drawing.Point(lp(150).X * fx, lp(150).Y * fy)
        Me.Label16.Location = New System.Drawing.Point(lp(151).X * fx, lp(151).Y * fy)
        Me.Label17.Location = New System.Drawing.Point(lp(152).X * fx, lp(152).Y * fy)
        Me.Label18.Location = New System.Drawing.Point(lp(153).X * fx, lp(153).Y * fy)
        Me.Label19.Location = New System.Drawing.Point(lp(154).X * fx, lp(154).Y * fy)
        Me.Label2.Location = New System.Drawing.Point(lp(155).X * fx, lp(155).Y * fy)
        Me.Label20.Location = New System.Drawing.Point(lp(156).X * fx, lp(156).Y * fy)
        Me.Label21.Location = New System.Drawing.Point(lp(157).X * fx, lp(157).Y * fy)
        Me.Label22.Location = New System.Drawing.Point(lp(158).X * fx, lp(158).Y * fy)
        Me.Label23.Location = New System.Drawing.Point(lp(159).X * fx, lp(159).Y * fy)
        Me.Label24.Location = New System.Drawing.Point(lp(160).X * fx, lp(160).Y * fy)
        Me.Label25.Location = New System.Drawing.Point(lp(161).X * fx, lp(161).Y * fy)
        Me.Label26.Location = New System.Drawing.Point(lp(162).X * fx, lp(162).Y * fy)
        Me.Label27.Location = New System.Drawing.Point(lp(163).X * fx, lp(163).Y * fy)
        Me.Label28.Location = New System.Drawing.Point(lp(164).X * fx, lp(164).Y * fy)
        Me.Label29.Location = New System.Drawing.Point(lp(165).X * fx, lp(165).Y * fy)
        Me.Label3.Location = New System.Drawing.Point(lp(166).X * fx, lp(166).Y * fy)
        Me.Label30.Location = New System.Drawing.Point(lp(167).X * fx, lp(167).Y * fy)
        Me.Label31.Location = New System.Drawing.Point(lp(168).X * fx, lp(168).Y * fy)
        Me.Label32.Location = New System.Drawing.Point(lp(169).X * fx, lp(169).Y * fy)
        Me.Label33.Location = New System.Drawing.Point(lp(170).X * fx, lp(170).Y * fy)
        Me.Label34.Location = New System.Drawing.Point(lp(171).X * fx, lp(171).Y * fy)
        Me.Label35.Location = New System.Drawing.Point(lp(172).X * fx, lp(172).Y * fy)
        Me.Label36.Location = New System.Drawing.Point(lp(173).X * fx, lp(173).Y * fy)
        Me.Label37.Location = New System.Drawing.Point(lp(174).X * fx, lp(174).Y * fy)
        Me.Label38.Location = New System.Drawing.Point(lp(175).X * fx, lp(175).Y * fy)
        Me.Label39.Location = New System.Drawing.Point(lp(176).X * fx, lp(176).Y * fy)
        Me.Label4.Location = New System.Drawing.Point(lp(177).X * fx, lp(177).Y * fy)
        Me.Label40.Location = New System.Drawing.Point(lp(178).X * fx, lp(178).Y * fy)
        Me.Label41.Location = New System.Drawing.Point(lp(179).X * fx, lp(179).Y * fy)
        Me.Label42.Location = New System.Drawing.Point(lp(180).X * fx, lp(180).Y * fy)
        Me.Label43.Location = New System.Drawing.Point(lp(181).X * fx, lp(181).Y * fy)
        Me.Label44.Location = New System.Drawing.Point(lp(182).X * fx, lp(182).Y * fy)
        Me.Label45.Location = New System.Drawing.Point(lp(183).X * fx, lp(183).Y * fy)
        Me.Label46.Location = New System.Drawing.Point(lp(184).X * fx, lp(184).Y * fy)
        Me.Label47.Location = New System.Drawing.Point(lp(185).X * fx, lp(185).Y * fy)
        Me.Label48.Location = New System.Drawing.Point(lp(186).X * fx, lp(186).Y * fy)
        Me.Label49.Location = New System.Drawing.Point(lp(187).X * fx, lp(187).Y * fy)
        Me.Label5.Location = New System.Drawing.Point(lp(188).X * fx, lp(188).Y * fy)
        Me.Label50.Location = New System.Drawing.Point(lp(189).X * fx, lp(189).Y * fy)
        Me.Label51.Location = New System.Drawing.Point(lp(190).X * fx, lp(190).Y * fy)
        Me.Label52.Location = New System.Drawing.Point(lp(191).X * fx, lp(191).Y * fy)
        Me.Label53.Location = New System.Drawing.Point(lp(192).X * fx, lp(192).Y * fy)
        Me.Label54.Location = New System.Drawing.Point(lp(193).X * fx, lp(193).Y * fy)
        Me.Label55.Location = New System.Drawing.Point(lp(194).X * fx, lp(194).Y * fy)
        Me.Label56.Location = New System.Drawing.Point(lp(195).X * fx, lp(195).Y * fy)
        Me.Label57.Location = New System.Drawing.Point(lp(196).X * fx, lp(196).Y * fy)
        Me.Label58.Location = New System.Drawing.Point(lp(197).X * fx, lp(197).Y * fy)
        Me.Label59.Location = New System.Drawing.Point(lp(198).X * fx, lp(198).Y * fy)
        Me.Label6.Location = New System.Drawing.Point(lp(199).X * fx, lp(199).Y * fy)
        Me.Label60.Location = New System.Drawing.Point(lp(200).X * fx, lp(200).Y * fy)
        Me.Label61.Location = New System.Drawing.Point(lp(201).X * fx, lp(201).Y * fy)
        Me.Label62.Location = New System.Drawing.Point(lp(202).X * fx, lp(202).Y * fy)
        Me.Label63.Location = New System.Drawing.Point(lp(203).X * fx, lp(203).Y * fy)
        Me.Label64.Location = New System.Drawing.Point(lp(204).X * fx, lp(204).Y * fy)
        ' Label66 follows Label64 directly at the next index, 205. Index 205 belongs to Label66,
        ' and Label65 is assigned near the end of the method at index 325.
        Me.Label66.Location = New System.Drawing.Point(lp(205).X * fx, lp(205).Y * fy)
        Me.Label67.Location = New System.Drawing.Point(lp(206).X * fx, lp(206).Y * fy)
        Me.Label68.Location = New System.Drawing.Point(lp(207).X * fx, lp(207).Y * fy)
        Me.Label69.Location = New System.Drawing.Point(lp(208).X * fx, lp(208).Y * fy)
        Me.Label7.Location = New System.Drawing.Point(lp(209).X * fx, lp(209).Y * fy)
        Me.Label70.Location = New System.Drawing.Point(lp(210).X * fx, lp(210).Y * fy)
        Me.Label71.Location = New System.Drawing.Point(lp(211).X * fx, lp(211).Y * fy)
        Me.Label72.Location = New System.Drawing.Point(lp(212).X * fx, lp(212).Y * fy)
        Me.Label73.Location = New System.Drawing.Point(lp(213).X * fx, lp(213).Y * fy)
        Me.Label74.Location = New System.Drawing.Point(lp(214).X * fx, lp(214).Y * fy)
        Me.Label75.Location = New System.Drawing.Point(lp(215).X * fx, lp(215).Y * fy)
        Me.Label76.Location = New System.Drawing.Point(lp(216).X * fx, lp(216).Y * fy)
        Me.Label77.Location = New System.Drawing.Point(lp(217).X * fx, lp(217).Y * fy)
        Me.Label78.Location = New System.Drawing.Point(lp(218).X * fx, lp(218).Y * fy)
        Me.Label79.Location = New System.Drawing.Point(lp(219).X * fx, lp(219).Y * fy)
        Me.Label8.Location = New System.Drawing.Point(lp(220).X * fx, lp(220).Y * fy)
        Me.Label80.Location = New System.Drawing.Point(lp(221).X * fx, lp(221).Y * fy)
        Me.Label81.Location = New System.Drawing.Point(lp(222).X * fx, lp(222).Y * fy)
        Me.Label82.Location = New System.Drawing.Point(lp(223).X * fx, lp(223).Y * fy)
        Me.Label83.Location = New System.Drawing.Point(lp(224).X * fx, lp(224).Y * fy)
        Me.Label84.Location = New System.Drawing.Point(lp(225).X * fx, lp(225).Y * fy)
        Me.Label85.Location = New System.Drawing.Point(lp(226).X * fx, lp(226).Y * fy)
        Me.Label86.Location = New System.Drawing.Point(lp(227).X * fx, lp(227).Y * fy)
        Me.Label9.Location = New System.Drawing.Point(lp(228).X * fx, lp(228).Y * fy)
        Me.Label91.Location = New System.Drawing.Point(lp(229).X * fx, lp(229).Y * fy)
        Me.Label92.Location = New System.Drawing.Point(lp(230).X * fx, lp(230).Y * fy)
        Me.Label93.Location = New System.Drawing.Point(lp(231).X * fx, lp(231).Y * fy)
        Me.ListBox1.Location = New System.Drawing.Point(lp(232).X * fx, lp(232).Y * fy)
        Me.ListBox2.Location = New System.Drawing.Point(lp(233).X * fx, lp(233).Y * fy)
        Me.MS1.Location = New System.Drawing.Point(lp(234).X * fx, lp(234).Y * fy)
        Me.Panel1.Location = New System.Drawing.Point(lp(235).X * fx, lp(235).Y * fy)
        Me.Panel2.Location = New System.Drawing.Point(lp(236).X * fx, lp(236).Y * fy)
        Me.Panel3.Location = New System.Drawing.Point(lp(237).X * fx, lp(237).Y * fy)
        Me.Panel4.Location = New System.Drawing.Point(lp(238).X * fx, lp(238).Y * fy)
        Me.Panel5.Location = New System.Drawing.Point(lp(239).X * fx, lp(239).Y * fy)
        Me.Panel6.Location = New System.Drawing.Point(lp(240).X * fx, lp(240).Y * fy)
        Me.PB1.Location = New System.Drawing.Point(lp(241).X * fx, lp(241).Y * fy)
        Me.TextBox1.Location = New System.Drawing.Point(lp(242).X * fx, lp(242).Y * fy)
        ' TL1 to TL92 follow the same text ordering, so the two-digit names come right after their
        ' one-digit prefix.
        Me.TL1.Location = New System.Drawing.Point(lp(243).X * fx, lp(243).Y * fy)
        Me.TL11.Location = New System.Drawing.Point(lp(244).X * fx, lp(244).Y * fy)
        Me.TL12.Location = New System.Drawing.Point(lp(245).X * fx, lp(245).Y * fy)
        Me.TL2.Location = New System.Drawing.Point(lp(246).X * fx, lp(246).Y * fy)
        Me.TL21.Location = New System.Drawing.Point(lp(247).X * fx, lp(247).Y * fy)
        Me.TL22.Location = New System.Drawing.Point(lp(248).X * fx, lp(248).Y * fy)
        Me.TL3.Location = New System.Drawing.Point(lp(249).X * fx, lp(249).Y * fy)
        Me.TL31.Location = New System.Drawing.Point(lp(250).X * fx, lp(250).Y * fy)
        Me.TL32.Location = New System.Drawing.Point(lp(251).X * fx, lp(251).Y * fy)
        Me.TL4.Location = New System.Drawing.Point(lp(252).X * fx, lp(252).Y * fy)
        Me.TL41.Location = New System.Drawing.Point(lp(253).X * fx, lp(253).Y * fy)
        Me.TL42.Location = New System.Drawing.Point(lp(254).X * fx, lp(254).Y * fy)
        Me.TL5.Location = New System.Drawing.Point(lp(255).X * fx, lp(255).Y * fy)
        Me.TL51.Location = New System.Drawing.Point(lp(256).X * fx, lp(256).Y * fy)
        Me.TL52.Location = New System.Drawing.Point(lp(257).X * fx, lp(257).Y * fy)
        Me.TL6.Location = New System.Drawing.Point(lp(258).X * fx, lp(258).Y * fy)
        Me.TL62.Location = New System.Drawing.Point(lp(259).X * fx, lp(259).Y * fy)
        Me.TL7.Location = New System.Drawing.Point(lp(260).X * fx, lp(260).Y * fy)
        Me.TL72.Location = New System.Drawing.Point(lp(261).X * fx, lp(261).Y * fy)
        Me.TL8.Location = New System.Drawing.Point(lp(262).X * fx, lp(262).Y * fy)
        Me.TL82.Location = New System.Drawing.Point(lp(263).X * fx, lp(263).Y * fy)
        Me.TL9.Location = New System.Drawing.Point(lp(264).X * fx, lp(264).Y * fy)
        Me.TL91.Location = New System.Drawing.Point(lp(265).X * fx, lp(265).Y * fy)
        Me.TL92.Location = New System.Drawing.Point(lp(266).X * fx, lp(266).Y * fy)
        ' TrackBar1 to TrackBar48 again use text order. TrackBar10 through TrackBar19 come right
        ' after TrackBar1, and TrackBar9 closes the run at index 314.
        Me.TrackBar1.Location = New System.Drawing.Point(lp(267).X * fx, lp(267).Y * fy)
        Me.TrackBar10.Location = New System.Drawing.Point(lp(268).X * fx, lp(268).Y * fy)
        Me.TrackBar11.Location = New System.Drawing.Point(lp(269).X * fx, lp(269).Y * fy)
        Me.TrackBar12.Location = New System.Drawing.Point(lp(270).X * fx, lp(270).Y * fy)
        Me.TrackBar13.Location = New System.Drawing.Point(lp(271).X * fx, lp(271).Y * fy)
        Me.TrackBar14.Location = New System.Drawing.Point(lp(272).X * fx, lp(272).Y * fy)
        Me.TrackBar15.Location = New System.Drawing.Point(lp(273).X * fx, lp(273).Y * fy)
        Me.TrackBar16.Location = New System.Drawing.Point(lp(274).X * fx, lp(274).Y * fy)
        Me.TrackBar17.Location = New System.Drawing.Point(lp(275).X * fx, lp(275).Y * fy)
        Me.TrackBar18.Location = New System.Drawing.Point(lp(276).X * fx, lp(276).Y * fy)
        Me.TrackBar19.Location = New System.Drawing.Point(lp(277).X * fx, lp(277).Y * fy)
        Me.TrackBar2.Location = New System.Drawing.Point(lp(278).X * fx, lp(278).Y * fy)
        Me.TrackBar20.Location = New System.Drawing.Point(lp(279).X * fx, lp(279).Y * fy)
        Me.TrackBar21.Location = New System.Drawing.Point(lp(280).X * fx, lp(280).Y * fy)
        Me.TrackBar22.Location = New System.Drawing.Point(lp(281).X * fx, lp(281).Y * fy)
        Me.TrackBar23.Location = New System.Drawing.Point(lp(282).X * fx, lp(282).Y * fy)
        Me.TrackBar24.Location = New System.Drawing.Point(lp(283).X * fx, lp(283).Y * fy)
        Me.TrackBar25.Location = New System.Drawing.Point(lp(284).X * fx, lp(284).Y * fy)
        Me.TrackBar26.Location = New System.Drawing.Point(lp(285).X * fx, lp(285).Y * fy)
        Me.TrackBar27.Location = New System.Drawing.Point(lp(286).X * fx, lp(286).Y * fy)
        Me.TrackBar28.Location = New System.Drawing.Point(lp(287).X * fx, lp(287).Y * fy)
        Me.TrackBar29.Location = New System.Drawing.Point(lp(288).X * fx, lp(288).Y * fy)
        Me.TrackBar3.Location = New System.Drawing.Point(lp(289).X * fx, lp(289).Y * fy)
        Me.TrackBar30.Location = New System.Drawing.Point(lp(290).X * fx, lp(290).Y * fy)
        Me.TrackBar31.Location = New System.Drawing.Point(lp(291).X * fx, lp(291).Y * fy)
        Me.TrackBar32.Location = New System.Drawing.Point(lp(292).X * fx, lp(292).Y * fy)
        Me.TrackBar33.Location = New System.Drawing.Point(lp(293).X * fx, lp(293).Y * fy)
        Me.TrackBar34.Location = New System.Drawing.Point(lp(294).X * fx, lp(294).Y * fy)
        Me.TrackBar35.Location = New System.Drawing.Point(lp(295).X * fx, lp(295).Y * fy)
        Me.TrackBar36.Location = New System.Drawing.Point(lp(296).X * fx, lp(296).Y * fy)
        Me.TrackBar37.Location = New System.Drawing.Point(lp(297).X * fx, lp(297).Y * fy)
        Me.TrackBar38.Location = New System.Drawing.Point(lp(298).X * fx, lp(298).Y * fy)
        Me.TrackBar39.Location = New System.Drawing.Point(lp(299).X * fx, lp(299).Y * fy)
        Me.TrackBar4.Location = New System.Drawing.Point(lp(300).X * fx, lp(300).Y * fy)
        Me.TrackBar40.Location = New System.Drawing.Point(lp(301).X * fx, lp(301).Y * fy)
        Me.TrackBar41.Location = New System.Drawing.Point(lp(302).X * fx, lp(302).Y * fy)
        Me.TrackBar42.Location = New System.Drawing.Point(lp(303).X * fx, lp(303).Y * fy)
        Me.TrackBar43.Location = New System.Drawing.Point(lp(304).X * fx, lp(304).Y * fy)
        Me.TrackBar44.Location = New System.Drawing.Point(lp(305).X * fx, lp(305).Y * fy)
        Me.TrackBar45.Location = New System.Drawing.Point(lp(306).X * fx, lp(306).Y * fy)
        Me.TrackBar46.Location = New System.Drawing.Point(lp(307).X * fx, lp(307).Y * fy)
        Me.TrackBar47.Location = New System.Drawing.Point(lp(308).X * fx, lp(308).Y * fy)
        Me.TrackBar48.Location = New System.Drawing.Point(lp(309).X * fx, lp(309).Y * fy)
        Me.TrackBar5.Location = New System.Drawing.Point(lp(310).X * fx, lp(310).Y * fy)
        Me.TrackBar6.Location = New System.Drawing.Point(lp(311).X * fx, lp(311).Y * fy)
        Me.TrackBar7.Location = New System.Drawing.Point(lp(312).X * fx, lp(312).Y * fy)
        Me.TrackBar8.Location = New System.Drawing.Point(lp(313).X * fx, lp(313).Y * fy)
        Me.TrackBar9.Location = New System.Drawing.Point(lp(314).X * fx, lp(314).Y * fy)
        ' From this line on, the alphabetical run ends and the entries continue in a separate list
        ' of their own. ListBox3, DGV, Button12, the later labels and the later group boxes all
        ' take indices after 314 rather than slots next to their namesakes above. The highest
        ' index read is 340, so lp must hold at least 341 entries. With a shorter store, indexing
        ' fails partway through, and every control assigned before that line has already moved
        ' while the rest stay where they were.
        Me.ListBox3.Location = New System.Drawing.Point(lp(315).X * fx, lp(315).Y * fy)
        Me.ListBox4.Location = New System.Drawing.Point(lp(316).X * fx, lp(316).Y * fy)
        Me.DGV.Location = New System.Drawing.Point(lp(317).X * fx, lp(317).Y * fy)
        Me.Button12.Location = New System.Drawing.Point(lp(318).X * fx, lp(318).Y * fy)
        Me.Button17.Location = New System.Drawing.Point(lp(319).X * fx, lp(319).Y * fy)
        Me.Button18.Location = New System.Drawing.Point(lp(320).X * fx, lp(320).Y * fy)
        Me.Button19.Location = New System.Drawing.Point(lp(321).X * fx, lp(321).Y * fy)
        Me.Button20.Location = New System.Drawing.Point(lp(322).X * fx, lp(322).Y * fy)
        Me.Button21.Location = New System.Drawing.Point(lp(323).X * fx, lp(323).Y * fy)
        Me.Button22.Location = New System.Drawing.Point(lp(324).X * fx, lp(324).Y * fy)
        ' Label65 and Label87 to Label90 and Label94 to Label97 are placed here, outside the
        ' earlier Label run that ends with Label93 at index 231.
        Me.Label65.Location = New System.Drawing.Point(lp(325).X * fx, lp(325).Y * fy)
        Me.Label87.Location = New System.Drawing.Point(lp(326).X * fx, lp(326).Y * fy)
        Me.Label88.Location = New System.Drawing.Point(lp(327).X * fx, lp(327).Y * fy)
        Me.Label89.Location = New System.Drawing.Point(lp(328).X * fx, lp(328).Y * fy)
        Me.Label90.Location = New System.Drawing.Point(lp(329).X * fx, lp(329).Y * fy)
        Me.Label94.Location = New System.Drawing.Point(lp(330).X * fx, lp(330).Y * fy)
        Me.Label95.Location = New System.Drawing.Point(lp(331).X * fx, lp(331).Y * fy)
        Me.Label96.Location = New System.Drawing.Point(lp(332).X * fx, lp(332).Y * fy)
        Me.Label97.Location = New System.Drawing.Point(lp(333).X * fx, lp(333).Y * fy)
        ' GroupBox15 is placed here at index 334, not among GroupBox14 and GroupBox16 above.
        ' GroupBox22 to GroupBox27 follow at 335 to 340, and GroupBox27 is the last entry read
        ' from lp.
        Me.GroupBox15.Location = New System.Drawing.Point(lp(334).X * fx, lp(334).Y * fy)
        Me.GroupBox22.Location = New System.Drawing.Point(lp(335).X * fx, lp(335).Y * fy)
        Me.GroupBox23.Location = New System.Drawing.Point(lp(336).X * fx, lp(336).Y * fy)
        Me.GroupBox24.Location = New System.Drawing.Point(lp(337).X * fx, lp(337).Y * fy)
        Me.GroupBox25.Location = New System.Drawing.Point(lp(338).X * fx, lp(338).Y * fy)
        Me.GroupBox26.Location = New System.Drawing.Point(lp(339).X * fx, lp(339).Y * fy)
        Me.GroupBox27.Location = New System.Drawing.Point(lp(340).X * fx, lp(340).Y * fy)

    End Sub


#End Region

End Class
