' Shows or hides LabelAt each time maeHeikinBar reports a value change, depending on whether the
' first 250 entries of yY1, scaled against maxY1, all round to zero. The handler forces a full
' repaint of the form first, then runs two separate tests over the same scaled and rounded values:
' all equal to zero makes the label visible, and any above zero hides it. yY1 and maxY1 are
' form-level state that this handler only reads, so they must already hold data, with yY1 covering
' indices 0 to 249, before the value changes. When no scaled entry is positive but some are
' negative, neither test matches and the label keeps its previous visibility.
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ignores sender and e and works only from the current contents of yY1 and maxY1, so it gives
    ''' the same result whenever those two are unchanged. Each entry is mapped onto a 0 to 250 scale
    ''' with value * 250 / maxY1. For entries between 0 and maxY1 the result lands in that range:
    ''' with maxY1 = 1000, an entry of 1000 gives 250 and an entry of 400 gives 100. The mapped
    ''' value is then rounded to an Integer with CInt before it is compared.
    ''' </summary>
    Private Sub maeHeikinBar_ValueChanged(sender As Object, e As EventArgs)
        ' Refresh invalidates the form and its child controls and repaints them at once, before
        ' the visibility checks run. Any drawing done in this pass therefore sees the label in its
        ' old state. Setting LabelAt.Visible further down causes a separate redraw of the label.
        Me.Refresh()
        ' VB's And does not short-circuit, so all 250 terms are evaluated on every call, even
        ' after one has already failed. yY1 must therefore have at least 250 elements, or indexing
        ' throws. CInt uses banker's rounding, so an entry counts as zero here unless its scaled
        ' value exceeds 0.5. With maxY1 = 1000, an entry of 2 scales to 0.5 and rounds to 0, while
        ' an entry of 3 scales to 0.75 and rounds to 1. If maxY1 is zero, the division gives an
        ' infinite or undefined quotient that CInt cannot convert, so an exception is raised
        ' before either branch runs.
        If CInt(yY1(0) * 250 / maxY1) = 0 And CInt(yY1(1) * 250 / maxY1) = 0 And CInt(yY1(2) * 250 / maxY1) = 0 And CInt(yY1(3) * 250 / maxY1) = 0 And CInt(yY1(4) * 250 / maxY1) = 0 And CInt(yY1(5) * 250 / maxY1) = 0 And CInt(yY1(6) * 250 / maxY1) = 0 And CInt(yY1(7) * 250 / maxY1) = 0 _
            And CInt(yY1(8) * 250 / maxY1) = 0 And CInt(yY1(9) * 250 / maxY1) = 0 And CInt(yY1(10) * 250 / maxY1) = 0 And CInt(yY1(11) * 250 / maxY1) = 0 And CInt(yY1(12) * 250 / maxY1) = 0 And CInt(yY1(13) * 250 / maxY1) = 0 And CInt(yY1(14) * 250 / maxY1) = 0 _
            And CInt(yY1(15) * 250 / maxY1) = 0 And CInt(yY1(16) * 250 / maxY1) = 0 And CInt(yY1(17) * 250 / maxY1) = 0 And CInt(yY1(18) * 250 / maxY1) = 0 And CInt(yY1(19) * 250 / maxY1) = 0 And CInt(yY1(20) * 250 / maxY1) = 0 And CInt(yY1(21) * 250 / maxY1) = 0 _
            And CInt(yY1(22) * 250 / maxY1) = 0 And CInt(yY1(23) * 250 / maxY1) = 0 And CInt(yY1(24) * 250 / maxY1) = 0 And CInt(yY1(25) * 250 / maxY1) = 0 And CInt(yY1(26) * 250 / maxY1) = 0 And CInt(yY1(27) * 250 / maxY1) = 0 And CInt(yY1(28) * 250 / maxY1) = 0 _
            And CInt(yY1(29) * 250 / maxY1) = 0 And CInt(yY1(30) * 250 / maxY1) = 0 And CInt(yY1(31) * 250 / maxY1) = 0 And CInt(yY1(32) * 250 / maxY1) = 0 And CInt(yY1(33) * 250 / maxY1) = 0 And CInt(yY1(34) * 250 / maxY1) = 0 And CInt(yY1(35) * 250 / maxY1) = 0 _
            And CInt(yY1(36) * 250 / maxY1) = 0 And CInt(yY1(37) * 250 / maxY1) = 0 And CInt(yY1(38) * 250 / maxY1) = 0 And CInt(yY1(39) * 250 / maxY1) = 0 And CInt(yY1(40) * 250 / maxY1) = 0 And CInt(yY1(41) * 250 / maxY1) = 0 And CInt(yY1(42) * 250 / maxY1) = 0 _
            And CInt(yY1(43) * 250 / maxY1) = 0 And CInt(yY1(44) * 250 / maxY1) = 0 And CInt(yY1(45) * 250 / maxY1) = 0 And CInt(yY1(46) * 250 / maxY1) = 0 And CInt(yY1(47) * 250 / maxY1) = 0 And CInt(yY1(48) * 250 / maxY1) = 0 And CInt(yY1(49) * 250 / maxY1) = 0 _
            And CInt(yY1(50) * 250 / maxY1) = 0 And CInt(yY1(51) * 250 / maxY1) = 0 And CInt(yY1(52) * 250 / maxY1) = 0 And CInt(yY1(53) * 250 / maxY1) = 0 And CInt(yY1(54) * 250 / maxY1) = 0 And CInt(yY1(55) * 250 / maxY1) = 0 And CInt(yY1(56) * 250 / maxY1) = 0 _
            And CInt(yY1(57) * 250 / maxY1) = 0 And CInt(yY1(58) * 250 / maxY1) = 0 And CInt(yY1(59) * 250 / maxY1) = 0 And CInt(yY1(60) * 250 / maxY1) = 0 And CInt(yY1(61) * 250 / maxY1) = 0 And CInt(yY1(62) * 250 / maxY1) = 0 And CInt(yY1(63) * 250 / maxY1) = 0 _
            And CInt(yY1(64) * 250 / maxY1) = 0 And CInt(yY1(65) * 250 / maxY1) = 0 And CInt(yY1(66) * 250 / maxY1) = 0 And CInt(yY1(67) * 250 / maxY1) = 0 And CInt(yY1(68) * 250 / maxY1) = 0 And CInt(yY1(69) * 250 / maxY1) = 0 And CInt(yY1(70) * 250 / maxY1) = 0 _
            And CInt(yY1(71) * 250 / maxY1) = 0 And CInt(yY1(72) * 250 / maxY1) = 0 And CInt(yY1(73) * 250 / maxY1) = 0 And CInt(yY1(74) * 250 / maxY1) = 0 And CInt(yY1(75) * 250 / maxY1) = 0 And CInt(yY1(76) * 250 / maxY1) = 0 And CInt(yY1(77) * 250 / maxY1) = 0 _
            And CInt(yY1(78) * 250 / maxY1) = 0 And CInt(yY1(79) * 250 / maxY1) = 0 And CInt(yY1(80) * 250 / maxY1) = 0 And CInt(yY1(81) * 250 / maxY1) = 0 And CInt(yY1(82) * 250 / maxY1) = 0 And CInt(yY1(83) * 250 / maxY1) = 0 And CInt(yY1(84) * 250 / maxY1) = 0 _
            And CInt(yY1(85) * 250 / maxY1) = 0 And CInt(yY1(86) * 250 / maxY1) = 0 And CInt(yY1(87) * 250 / maxY1) = 0 And CInt(yY1(88) * 250 / maxY1) = 0 And CInt(yY1(89) * 250 / maxY1) = 0 And CInt(yY1(90) * 250 / maxY1) = 0 And CInt(yY1(91) * 250 / maxY1) = 0 _
            And CInt(yY1(92) * 250 / maxY1) = 0 And CInt(yY1(93) * 250 / maxY1) = 0 And CInt(yY1(94) * 250 / maxY1) = 0 And CInt(yY1(95) * 250 / maxY1) = 0 And CInt(yY1(96) * 250 / maxY1) = 0 And CInt(yY1(97) * 250 / maxY1) = 0 And CInt(yY1(98) * 250 / maxY1) = 0 _
            And CInt(yY1(99) * 250 / maxY1) = 0 And CInt(yY1(100) * 250 / maxY1) = 0 And CInt(yY1(101) * 250 / maxY1) = 0 And CInt(yY1(102) * 250 / maxY1) = 0 And CInt(yY1(103) * 250 / maxY1) = 0 And CInt(yY1(104) * 250 / maxY1) = 0 And CInt(yY1(105) * 250 / maxY1) = 0 _
            And CInt(yY1(106) * 250 / maxY1) = 0 And CInt(yY1(107) * 250 / maxY1) = 0 And CInt(yY1(108) * 250 / maxY1) = 0 And CInt(yY1(109) * 250 / maxY1) = 0 And CInt(yY1(110) * 250 / maxY1) = 0 And CInt(yY1(111) * 250 / maxY1) = 0 And CInt(yY1(112) * 250 / maxY1) = 0 _
            And CInt(yY1(113) * 250 / maxY1) = 0 And CInt(yY1(114) * 250 / maxY1) = 0 And CInt(yY1(115) * 250 / maxY1) = 0 And CInt(yY1(116) * 250 / maxY1) = 0 And CInt(yY1(117) * 250 / maxY1) = 0 And CInt(yY1(118) * 250 / maxY1) = 0 And CInt(yY1(119) * 250 / maxY1) = 0 _
            And CInt(yY1(120) * 250 / maxY1) = 0 And CInt(yY1(121) * 250 / maxY1) = 0 And CInt(yY1(122) * 250 / maxY1) = 0 And CInt(yY1(123) * 250 / maxY1) = 0 And CInt(yY1(124) * 250 / maxY1) = 0 And CInt(yY1(125) * 250 / maxY1) = 0 And CInt(yY1(126) * 250 / maxY1) = 0 _
            And CInt(yY1(127) * 250 / maxY1) = 0 And CInt(yY1(128) * 250 / maxY1) = 0 And CInt(yY1(129) * 250 / maxY1) = 0 And CInt(yY1(130) * 250 / maxY1) = 0 And CInt(yY1(131) * 250 / maxY1) = 0 And CInt(yY1(132) * 250 / maxY1) = 0 And CInt(yY1(133) * 250 / maxY1) = 0 _
            And CInt(yY1(134) * 250 / maxY1) = 0 And CInt(yY1(135) * 250 / maxY1) = 0 And CInt(yY1(136) * 250 / maxY1) = 0 And CInt(yY1(137) * 250 / maxY1) = 0 And CInt(yY1(138) * 250 / maxY1) = 0 And CInt(yY1(139) * 250 / maxY1) = 0 And CInt(yY1(140) * 250 / maxY1) = 0 _
            And CInt(yY1(141) * 250 / maxY1) = 0 And CInt(yY1(142) * 250 / maxY1) = 0 And CInt(yY1(143) * 250 / maxY1) = 0 And CInt(yY1(144) * 250 / maxY1) = 0 And CInt(yY1(145) * 250 / maxY1) = 0 And CInt(yY1(146) * 250 / maxY1) = 0 And CInt(yY1(147) * 250 / maxY1) = 0 _
            And CInt(yY1(148) * 250 / maxY1) = 0 And CInt(yY1(149) * 250 / maxY1) = 0 And CInt(yY1(150) * 250 / maxY1) = 0 And CInt(yY1(151) * 250 / maxY1) = 0 And CInt(yY1(152) * 250 / maxY1) = 0 And CInt(yY1(153) * 250 / maxY1) = 0 And CInt(yY1(154) * 250 / maxY1) = 0 _
            And CInt(yY1(155) * 250 / maxY1) = 0 And CInt(yY1(156) * 250 / maxY1) = 0 And CInt(yY1(157) * 250 / maxY1) = 0 And CInt(yY1(158) * 250 / maxY1) = 0 And CInt(yY1(159) * 250 / maxY1) = 0 And CInt(yY1(160) * 250 / maxY1) = 0 And CInt(yY1(161) * 250 / maxY1) = 0 _
            And CInt(yY1(162) * 250 / maxY1) = 0 And CInt(yY1(163) * 250 / maxY1) = 0 And CInt(yY1(164) * 250 / maxY1) = 0 And CInt(yY1(165) * 250 / maxY1) = 0 And CInt(yY1(166) * 250 / maxY1) = 0 And CInt(yY1(167) * 250 / maxY1) = 0 And CInt(yY1(168) * 250 / maxY1) = 0 _
            And CInt(yY1(169) * 250 / maxY1) = 0 And CInt(yY1(170) * 250 / maxY1) = 0 And CInt(yY1(171) * 250 / maxY1) = 0 And CInt(yY1(172) * 250 / maxY1) = 0 And CInt(yY1(173) * 250 / maxY1) = 0 And CInt(yY1(174) * 250 / maxY1) = 0 And CInt(yY1(175) * 250 / maxY1) = 0 _
            And CInt(yY1(176) * 250 / maxY1) = 0 And CInt(yY1(177) * 250 / maxY1) = 0 And CInt(yY1(178) * 250 / maxY1) = 0 And CInt(yY1(179) * 250 / maxY1) = 0 And CInt(yY1(180) * 250 / maxY1) = 0 And CInt(yY1(181) * 250 / maxY1) = 0 And CInt(yY1(182) * 250 / maxY1) = 0 _
            And CInt(yY1(183) * 250 / maxY1) = 0 And CInt(yY1(184) * 250 / maxY1) = 0 And CInt(yY1(185) * 250 / maxY1) = 0 And CInt(yY1(186) * 250 / maxY1) = 0 And CInt(yY1(187) * 250 / maxY1) = 0 And CInt(yY1(188) * 250 / maxY1) = 0 And CInt(yY1(189) * 250 / maxY1) = 0 _
            And CInt(yY1(190) * 250 / maxY1) = 0 And CInt(yY1(191) * 250 / maxY1) = 0 And CInt(yY1(192) * 250 / maxY1) = 0 And CInt(yY1(193) * 250 / maxY1) = 0 And CInt(yY1(194) * 250 / maxY1) = 0 And CInt(yY1(195) * 250 / maxY1) = 0 And CInt(yY1(196) * 250 / maxY1) = 0 _
            And CInt(yY1(197) * 250 / maxY1) = 0 And CInt(yY1(198) * 250 / maxY1) = 0 And CInt(yY1(199) * 250 / maxY1) = 0 And CInt(yY1(200) * 250 / maxY1) = 0 And CInt(yY1(201) * 250 / maxY1) = 0 And CInt(yY1(202) * 250 / maxY1) = 0 And CInt(yY1(203) * 250 / maxY1) = 0 _
            And CInt(yY1(204) * 250 / maxY1) = 0 And CInt(yY1(205) * 250 / maxY1) = 0 And CInt(yY1(206) * 250 / maxY1) = 0 And CInt(yY1(207) * 250 / maxY1) = 0 And CInt(yY1(208) * 250 / maxY1) = 0 And CInt(yY1(209) * 250 / maxY1) = 0 And CInt(yY1(210) * 250 / maxY1) = 0 _
            And CInt(yY1(211) * 250 / maxY1) = 0 And CInt(yY1(212) * 250 / maxY1) = 0 And CInt(yY1(213) * 250 / maxY1) = 0 And CInt(yY1(214) * 250 / maxY1) = 0 And CInt(yY1(215) * 250 / maxY1) = 0 And CInt(yY1(216) * 250 / maxY1) = 0 And CInt(yY1(217) * 250 / maxY1) = 0 _
            And CInt(yY1(218) * 250 / maxY1) = 0 And CInt(yY1(219) * 250 / maxY1) = 0 And CInt(yY1(220) * 250 / maxY1) = 0 And CInt(yY1(221) * 250 / maxY1) = 0 And CInt(yY1(222) * 250 / maxY1) = 0 And CInt(yY1(223) * 250 / maxY1) = 0 And CInt(yY1(224) * 250 / maxY1) = 0 _
            And CInt(yY1(225) * 250 / maxY1) = 0 And CInt(yY1(226) * 250 / maxY1) = 0 And CInt(yY1(227) * 250 / maxY1) = 0 And CInt(yY1(228) * 250 / maxY1) = 0 And CInt(yY1(229) * 250 / maxY1) = 0 And CInt(yY1(230) * 250 / maxY1) = 0 And CInt(yY1(231) * 250 / maxY1) = 0 _
            And CInt(yY1(232) * 250 / maxY1) = 0 And CInt(yY1(233) * 250 / maxY1) = 0 And CInt(yY1(234) * 250 / maxY1) = 0 And CInt(yY1(235) * 250 / maxY1) = 0 And CInt(yY1(236) * 250 / maxY1) = 0 And CInt(yY1(237) * 250 / maxY1) = 0 And CInt(yY1(238) * 250 / maxY1) = 0 _
            And CInt(yY1(239) * 250 / maxY1) = 0 And CInt(yY1(240) * 250 / maxY1) = 0 And CInt(yY1(241) * 250 / maxY1) = 0 And CInt(yY1(242) * 250 / maxY1) = 0 And CInt(yY1(243) * 250 / maxY1) = 0 And CInt(yY1(244) * 250 / maxY1) = 0 And CInt(yY1(245) * 250 / maxY1) = 0 _
            And CInt(yY1(246) * 250 / maxY1) = 0 And CInt(yY1(247) * 250 / maxY1) = 0 And CInt(yY1(248) * 250 / maxY1) = 0 And CInt(yY1(249) * 250 / maxY1) = 0 Then

            ' Reached only when every rounded value is exactly zero. The label is not reset
            ' anywhere else in this handler, so it stays visible until a later call finds at least
            ' one entry that rounds above zero.
            LabelAt.Visible = True
        End If


        ' This test is checked independently of the first one, with no Else linking them, and it
        ' repeats the same scaling and rounding for each index. Or also evaluates all 250 terms on
        ' every call. The two tests are exact opposites only when no rounded value is negative.
        ' For example, with maxY1 = 100, one entry of -4 and the rest 0, that entry scales to -10:
        ' the all-zero test fails and no term here is above zero, so LabelAt keeps whatever
        ' visibility it had before.
        If CInt(yY1(0) * 250 / maxY1) > 0 Or CInt(yY1(1) * 250 / maxY1) > 0 Or CInt(yY1(2) * 250 / maxY1) > 0 Or CInt(yY1(3) * 250 / maxY1) > 0 Or CInt(yY1(4) * 250 / maxY1) > 0 Or CInt(yY1(5) * 250 / maxY1) > 0 Or CInt(yY1(6) * 250 / maxY1) > 0 Or CInt(yY1(7) * 250 / maxY1) > 0 _
            Or CInt(yY1(8) * 250 / maxY1) > 0 Or CInt(yY1(9) * 250 / maxY1) > 0 Or CInt(yY1(10) * 250 / maxY1) > 0 Or CInt(yY1(11) * 250 / maxY1) > 0 Or CInt(yY1(12) * 250 / maxY1) > 0 Or CInt(yY1(13) * 250 / maxY1) > 0 Or CInt(yY1(14) * 250 / maxY1) > 0 _
            Or CInt(yY1(15) * 250 / maxY1) > 0 Or CInt(yY1(16) * 250 / maxY1) > 0 Or CInt(yY1(17) * 250 / maxY1) > 0 Or CInt(yY1(18) * 250 / maxY1) > 0 Or CInt(yY1(19) * 250 / maxY1) > 0 Or CInt(yY1(20) * 250 / maxY1) > 0 Or CInt(yY1(21) * 250 / maxY1) > 0 _
            Or CInt(yY1(22) * 250 / maxY1) > 0 Or CInt(yY1(23) * 250 / maxY1) > 0 Or CInt(yY1(24) * 250 / maxY1) > 0 Or CInt(yY1(25) * 250 / maxY1) > 0 Or CInt(yY1(26) * 250 / maxY1) > 0 Or CInt(yY1(27) * 250 / maxY1) > 0 Or CInt(yY1(28) * 250 / maxY1) > 0 _
            Or CInt(yY1(29) * 250 / maxY1) > 0 Or CInt(yY1(30) * 250 / maxY1) > 0 Or CInt(yY1(31) * 250 / maxY1) > 0 Or CInt(yY1(32) * 250 / maxY1) > 0 Or CInt(yY1(33) * 250 / maxY1) > 0 Or CInt(yY1(34) * 250 / maxY1) > 0 Or CInt(yY1(35) * 250 / maxY1) > 0 _
            Or CInt(yY1(36) * 250 / maxY1) > 0 Or CInt(yY1(37) * 250 / maxY1) > 0 Or CInt(yY1(38) * 250 / maxY1) > 0 Or CInt(yY1(39) * 250 / maxY1) > 0 Or CInt(yY1(40) * 250 / maxY1) > 0 Or CInt(yY1(41) * 250 / maxY1) > 0 Or CInt(yY1(42) * 250 / maxY1) > 0 _
            Or CInt(yY1(43) * 250 / maxY1) > 0 Or CInt(yY1(44) * 250 / maxY1) > 0 Or CInt(yY1(45) * 250 / maxY1) > 0 Or CInt(yY1(46) * 250 / maxY1) > 0 Or CInt(yY1(47) * 250 / maxY1) > 0 Or CInt(yY1(48) * 250 / maxY1) > 0 Or CInt(yY1(49) * 250 / maxY1) > 0 _
            Or CInt(yY1(50) * 250 / maxY1) > 0 Or CInt(yY1(51) * 250 / maxY1) > 0 Or CInt(yY1(52) * 250 / maxY1) > 0 Or CInt(yY1(53) * 250 / maxY1) > 0 Or CInt(yY1(54) * 250 / maxY1) > 0 Or CInt(yY1(55) * 250 / maxY1) > 0 Or CInt(yY1(56) * 250 / maxY1) > 0 _
            Or CInt(yY1(57) * 250 / maxY1) > 0 Or CInt(yY1(58) * 250 / maxY1) > 0 Or CInt(yY1(59) * 250 / maxY1) > 0 Or CInt(yY1(60) * 250 / maxY1) > 0 Or CInt(yY1(61) * 250 / maxY1) > 0 Or CInt(yY1(62) * 250 / maxY1) > 0 Or CInt(yY1(63) * 250 / maxY1) > 0 _
            Or CInt(yY1(64) * 250 / maxY1) > 0 Or CInt(yY1(65) * 250 / maxY1) > 0 Or CInt(yY1(66) * 250 / maxY1) > 0 Or CInt(yY1(67) * 250 / maxY1) > 0 Or CInt(yY1(68) * 250 / maxY1) > 0 Or CInt(yY1(69) * 250 / maxY1) > 0 Or CInt(yY1(70) * 250 / maxY1) > 0 _
            Or CInt(yY1(71) * 250 / maxY1) > 0 Or CInt(yY1(72) * 250 / maxY1) > 0 Or CInt(yY1(73) * 250 / maxY1) > 0 Or CInt(yY1(74) * 250 / maxY1) > 0 Or CInt(yY1(75) * 250 / maxY1) > 0 Or CInt(yY1(76) * 250 / maxY1) > 0 Or CInt(yY1(77) * 250 / maxY1) > 0 _
            Or CInt(yY1(78) * 250 / maxY1) > 0 Or CInt(yY1(79) * 250 / maxY1) > 0 Or CInt(yY1(80) * 250 / maxY1) > 0 Or CInt(yY1(81) * 250 / maxY1) > 0 Or CInt(yY1(82) * 250 / maxY1) > 0 Or CInt(yY1(83) * 250 / maxY1) > 0 Or CInt(yY1(84) * 250 / maxY1) > 0 _
            Or CInt(yY1(85) * 250 / maxY1) > 0 Or CInt(yY1(86) * 250 / maxY1) > 0 Or CInt(yY1(87) * 250 / maxY1) > 0 Or CInt(yY1(88) * 250 / maxY1) > 0 Or CInt(yY1(89) * 250 / maxY1) > 0 Or CInt(yY1(90) * 250 / maxY1) > 0 Or CInt(yY1(91) * 250 / maxY1) > 0 _
            Or CInt(yY1(92) * 250 / maxY1) > 0 Or CInt(yY1(93) * 250 / maxY1) > 0 Or CInt(yY1(94) * 250 / maxY1) > 0 Or CInt(yY1(95) * 250 / maxY1) > 0 Or CInt(yY1(96) * 250 / maxY1) > 0 Or CInt(yY1(97) * 250 / maxY1) > 0 Or CInt(yY1(98) * 250 / maxY1) > 0 _
            Or CInt(yY1(99) * 250 / maxY1) > 0 Or CInt(yY1(100) * 250 / maxY1) > 0 Or CInt(yY1(101) * 250 / maxY1) > 0 Or CInt(yY1(102) * 250 / maxY1) > 0 Or CInt(yY1(103) * 250 / maxY1) > 0 Or CInt(yY1(104) * 250 / maxY1) > 0 Or CInt(yY1(105) * 250 / maxY1) > 0 _
            Or CInt(yY1(106) * 250 / maxY1) > 0 Or CInt(yY1(107) * 250 / maxY1) > 0 Or CInt(yY1(108) * 250 / maxY1) > 0 Or CInt(yY1(109) * 250 / maxY1) > 0 Or CInt(yY1(110) * 250 / maxY1) > 0 Or CInt(yY1(111) * 250 / maxY1) > 0 Or CInt(yY1(112) * 250 / maxY1) > 0 _
            Or CInt(yY1(113) * 250 / maxY1) > 0 Or CInt(yY1(114) * 250 / maxY1) > 0 Or CInt(yY1(115) * 250 / maxY1) > 0 Or CInt(yY1(116) * 250 / maxY1) > 0 Or CInt(yY1(117) * 250 / maxY1) > 0 Or CInt(yY1(118) * 250 / maxY1) > 0 Or CInt(yY1(119) * 250 / maxY1) > 0 _
            Or CInt(yY1(120) * 250 / maxY1) > 0 Or CInt(yY1(121) * 250 / maxY1) > 0 Or CInt(yY1(122) * 250 / maxY1) > 0 Or CInt(yY1(123) * 250 / maxY1) > 0 Or CInt(yY1(124) * 250 / maxY1) > 0 Or CInt(yY1(125) * 250 / maxY1) > 0 Or CInt(yY1(126) * 250 / maxY1) > 0 _
            Or CInt(yY1(127) * 250 / maxY1) > 0 Or CInt(yY1(128) * 250 / maxY1) > 0 Or CInt(yY1(129) * 250 / maxY1) > 0 Or CInt(yY1(130) * 250 / maxY1) > 0 Or CInt(yY1(131) * 250 / maxY1) > 0 Or CInt(yY1(132) * 250 / maxY1) > 0 Or CInt(yY1(133) * 250 / maxY1) > 0 _
            Or CInt(yY1(134) * 250 / maxY1) > 0 Or CInt(yY1(135) * 250 / maxY1) > 0 Or CInt(yY1(136) * 250 / maxY1) > 0 Or CInt(yY1(137) * 250 / maxY1) > 0 Or CInt(yY1(138) * 250 / maxY1) > 0 Or CInt(yY1(139) * 250 / maxY1) > 0 Or CInt(yY1(140) * 250 / maxY1) > 0 _
            Or CInt(yY1(141) * 250 / maxY1) > 0 Or CInt(yY1(142) * 250 / maxY1) > 0 Or CInt(yY1(143) * 250 / maxY1) > 0 Or CInt(yY1(144) * 250 / maxY1) > 0 Or CInt(yY1(145) * 250 / maxY1) > 0 Or CInt(yY1(146) * 250 / maxY1) > 0 Or CInt(yY1(147) * 250 / maxY1) > 0 _
            Or CInt(yY1(148) * 250 / maxY1) > 0 Or CInt(yY1(149) * 250 / maxY1) > 0 Or CInt(yY1(150) * 250 / maxY1) > 0 Or CInt(yY1(151) * 250 / maxY1) > 0 Or CInt(yY1(152) * 250 / maxY1) > 0 Or CInt(yY1(153) * 250 / maxY1) > 0 Or CInt(yY1(154) * 250 / maxY1) > 0 _
            Or CInt(yY1(155) * 250 / maxY1) > 0 Or CInt(yY1(156) * 250 / maxY1) > 0 Or CInt(yY1(157) * 250 / maxY1) > 0 Or CInt(yY1(158) * 250 / maxY1) > 0 Or CInt(yY1(159) * 250 / maxY1) > 0 Or CInt(yY1(160) * 250 / maxY1) > 0 Or CInt(yY1(161) * 250 / maxY1) > 0 _
            Or CInt(yY1(162) * 250 / maxY1) > 0 Or CInt(yY1(163) * 250 / maxY1) > 0 Or CInt(yY1(164) * 250 / maxY1) > 0 Or CInt(yY1(165) * 250 / maxY1) > 0 Or CInt(yY1(166) * 250 / maxY1) > 0 Or CInt(yY1(167) * 250 / maxY1) > 0 Or CInt(yY1(168) * 250 / maxY1) > 0 _
            Or CInt(yY1(169) * 250 / maxY1) > 0 Or CInt(yY1(170) * 250 / maxY1) > 0 Or CInt(yY1(171) * 250 / maxY1) > 0 Or CInt(yY1(172) * 250 / maxY1) > 0 Or CInt(yY1(173) * 250 / maxY1) > 0 Or CInt(yY1(174) * 250 / maxY1) > 0 Or CInt(yY1(175) * 250 / maxY1) > 0 _
            Or CInt(yY1(176) * 250 / maxY1) > 0 Or CInt(yY1(177) * 250 / maxY1) > 0 Or CInt(yY1(178) * 250 / maxY1) > 0 Or CInt(yY1(179) * 250 / maxY1) > 0 Or CInt(yY1(180) * 250 / maxY1) > 0 Or CInt(yY1(181) * 250 / maxY1) > 0 Or CInt(yY1(182) * 250 / maxY1) > 0 _
            Or CInt(yY1(183) * 250 / maxY1) > 0 Or CInt(yY1(184) * 250 / maxY1) > 0 Or CInt(yY1(185) * 250 / maxY1) > 0 Or CInt(yY1(186) * 250 / maxY1) > 0 Or CInt(yY1(187) * 250 / maxY1) > 0 Or CInt(yY1(188) * 250 / maxY1) > 0 Or CInt(yY1(189) * 250 / maxY1) > 0 _
            Or CInt(yY1(190) * 250 / maxY1) > 0 Or CInt(yY1(191) * 250 / maxY1) > 0 Or CInt(yY1(192) * 250 / maxY1) > 0 Or CInt(yY1(193) * 250 / maxY1) > 0 Or CInt(yY1(194) * 250 / maxY1) > 0 Or CInt(yY1(195) * 250 / maxY1) > 0 Or CInt(yY1(196) * 250 / maxY1) > 0 _
            Or CInt(yY1(197) * 250 / maxY1) > 0 Or CInt(yY1(198) * 250 / maxY1) > 0 Or CInt(yY1(199) * 250 / maxY1) > 0 Or CInt(yY1(200) * 250 / maxY1) > 0 Or CInt(yY1(201) * 250 / maxY1) > 0 Or CInt(yY1(202) * 250 / maxY1) > 0 Or CInt(yY1(203) * 250 / maxY1) > 0 _
            Or CInt(yY1(204) * 250 / maxY1) > 0 Or CInt(yY1(205) * 250 / maxY1) > 0 Or CInt(yY1(206) * 250 / maxY1) > 0 Or CInt(yY1(207) * 250 / maxY1) > 0 Or CInt(yY1(208) * 250 / maxY1) > 0 Or CInt(yY1(209) * 250 / maxY1) > 0 Or CInt(yY1(210) * 250 / maxY1) > 0 _
            Or CInt(yY1(211) * 250 / maxY1) > 0 Or CInt(yY1(212) * 250 / maxY1) > 0 Or CInt(yY1(213) * 250 / maxY1) > 0 Or CInt(yY1(214) * 250 / maxY1) > 0 Or CInt(yY1(215) * 250 / maxY1) > 0 Or CInt(yY1(216) * 250 / maxY1) > 0 Or CInt(yY1(217) * 250 / maxY1) > 0 _
            Or CInt(yY1(218) * 250 / maxY1) > 0 Or CInt(yY1(219) * 250 / maxY1) > 0 Or CInt(yY1(220) * 250 / maxY1) > 0 Or CInt(yY1(221) * 250 / maxY1) > 0 Or CInt(yY1(222) * 250 / maxY1) > 0 Or CInt(yY1(223) * 250 / maxY1) > 0 Or CInt(yY1(224) * 250 / maxY1) > 0 _
            Or CInt(yY1(225) * 250 / maxY1) > 0 Or CInt(yY1(226) * 250 / maxY1) > 0 Or CInt(yY1(227) * 250 / maxY1) > 0 Or CInt(yY1(228) * 250 / maxY1) > 0 Or CInt(yY1(229) * 250 / maxY1) > 0 Or CInt(yY1(230) * 250 / maxY1) > 0 Or CInt(yY1(231) * 250 / maxY1) > 0 _
            Or CInt(yY1(232) * 250 / maxY1) > 0 Or CInt(yY1(233) * 250 / maxY1) > 0 Or CInt(yY1(234) * 250 / maxY1) > 0 Or CInt(yY1(235) * 250 / maxY1) > 0 Or CInt(yY1(236) * 250 / maxY1) > 0 Or CInt(yY1(237) * 250 / maxY1) > 0 Or CInt(yY1(238) * 250 / maxY1) > 0 _
            Or CInt(yY1(239) * 250 / maxY1) > 0 Or CInt(yY1(240) * 250 / maxY1) > 0 Or CInt(yY1(241) * 250 / maxY1) > 0 Or CInt(yY1(242) * 250 / maxY1) > 0 Or CInt(yY1(243) * 250 / maxY1) > 0 Or CInt(yY1(244) * 250 / maxY1) > 0 Or CInt(yY1(245) * 250 / maxY1) > 0 _
            Or CInt(yY1(246) * 250 / maxY1) > 0 Or CInt(yY1(247) * 250 / maxY1) > 0 Or CInt(yY1(248) * 250 / maxY1) > 0 Or CInt(yY1(249) * 250 / maxY1) > 0 Then
            ' Reached as soon as any single entry rounds to 1 or more. With maxY1 = 1000, one
            ' entry of 3 among otherwise zero entries is enough to hide the label.
            LabelAt.Visible = False
        End If

    End Sub

End Class
