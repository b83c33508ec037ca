Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Math


Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every Paint recomputes and redraws everything. It reads all controls, then, in the branch
    ''' for the checked radio button, fills 251 samples of the curve, sums its area between the two
    ''' trackbars, draws it and updates the labels. The radio-button tests are separate Ifs, so each
    ''' checked button runs its own branch in turn.
    ''' </summary>
    Private Sub 周辺事後平均推測_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint

        sampleSu = NumericUpDown1.Value
        kansokuheikin = kansokuheikinBar2.Value

        ' KyoBunsanBar squared is Integer multiplication and overflows above 46340; only the
        ' division turns the value into a Double. Example: 10 + 3 × 3 / 5 = 11.8.
        Labelheihouwa2.Text = Math.Round(keisanBar1.Value + (KyoBunsanBar.Value * KyoBunsanBar.Value) / heihouwaBar.Value, 1)
        LabelkyoBunsan.Text = KyoBunsanBar.Value.ToString
        keisanLabel.Text = keisanBar1.Value.ToString
        LabelX.Text = XBar.Value.ToString

        n = NumericUpDown1.Value
        nn = NumericUpDown1.Value
        Labelkansokuheikin.Text = kansokuheikinBar.Value.ToString
        Labelheihouwa.Text = heihouwaBar.Value.ToString
        Labelkansokuheikin2.Text = kansokuheikinBar2.Value.ToString

        Dim g1 As Graphics = CreateGraphics()
        Dim gPen1 As New Pen(Color.Pink, 1)

        Dim g2 As Graphics = CreateGraphics()
        Dim gPen2 As New Pen(Color.LightBlue, 1)
        Dim g3 As Graphics = CreateGraphics()
        Dim gPen3 As New Pen(Color.Blue, 1)

        ' The same scroll value means a centre of HS in mode 1, HS / 10 in mode 2 and HS / 100 in
        ' mode 3. Switching modes without moving the bar therefore moves the visible centre. HS is
        ' read here, before the selected branch resets the bar's range, and this whole pass uses
        ' the value read at this point.
        HS = HScrollBar1.Value
        ' These axis labels are in mode 1 units. Modes 2 and 3 overwrite them with HS / 10 and HS
        ' / 100 versions, so these values remain on screen only in mode 1 or when no mode is
        ' checked.
        Labelmid.Text = HS.ToString
        Labelright.Text = (HS + 100).ToString
        Labelleft.Text = (HS - 100).ToString
        ' The bound labels use the same mapping as the curve's x grid, with trackbar value k
        ' standing for sample k. TrackBarJogen = 150 with HS = 50 shows 150 × 0.8 − 100 + 50 = 70.
        ' Each mode branch below rewrites these in its own scale.
        LabelJogen.Text = (TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value).ToString
        LabelKagen.Text = (TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value).ToString


        maxY1 = 1
        maxY2 = 1
        If RadioButton1.Checked = True Then
            ' The ranges for the three modes differ by factors of ten (309, 3090, 30900 and −100,
            ' −1000, −10000), matching the /10 and /100 axis scaling of modes 2 and 3. The
            ' reachable centres, −100 to 309, are the same in every mode.
            HScrollBar1.Maximum = 309
            HScrollBar1.Minimum = -100

            presamSu = 0
            heikin = kansokuheikinBar2.Value 'OK
            ' sampleSu must be above 2. jiyuDo has to be positive for the density, and sampleSu =
            ' 2 makes the divisor of ramuda1 zero.
            jiyuDo = sampleSu - 2
            LabelatoJiyu1.Text = jiyuDo.ToString
            ' Example: keisanBar1 = 40 and a sample size of 10 give 40 / (10 × 8) = 0.5.
            ramuda1 = keisanBar1.Value / (sampleSu * (sampleSu - 2))
            Labelmid.Text = HS.ToString
            Labelright.Text = (HS + 100).ToString
            Labelleft.Text = (HS - 100).ToString
            LabelJogen.Text = (TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value).ToString
            LabelKagen.Text = (TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value).ToString



            LabelKakushin.Text = kansokuheikinBar2.Value.ToString

            ' t(jiyuDo) is scaled by the square root of ramuda1. With ramuda1 = 0.5 the factor is
            ' about 0.707.
            LabelKakushin2.Text = (t(jiyuDo) * (ramuda1 ^ 0.5)).ToString

            For I = 0 To 250
                YY1(I) = gmGM(jiyuDo) / (jiyuDo * PI * ramuda1) ^ 0.5 * (1 + (0.8 * I + HS - 100 - heikin) * (0.8 * I + HS - 100 - heikin) / (jiyuDo * ramuda1)) ^ (-1 * (jiyuDo + 1) / 2)
                ' maxY1 does not depend on I. It is the curve's value at x = heikin, so dividing
                ' by it makes the peak 250 px tall whatever jiyuDo and ramuda1 are.
                maxY1 = gmGM(jiyuDo) / (jiyuDo * PI * ramuda1) ^ 0.5
                ' Samples are 2 px apart, so the curve spans x = 450 to 950 on the form. In this
                ' mode 1 px is 0.4 units.
                X1(I) = 2 * I + 450
                ' Heights map to y = 300 − CInt(250 · YY1 / maxY1): 300 for zero density and 50
                ' for the peak. Half the peak gives 125 px and y = 175. The peak reaches y = 50
                ' exactly only when heikin falls on a grid point.
                Y1(I) = CInt(YY1(I) / maxY1 * 250) + 50
                Y1(I) = 350 - Y1(I)

            Next I

            jigoMenseki = 0
            jigoMenseki2 = 0
            ' This is the trapezoid rule over the samples between the two trackbars, with each
            ' trackbar value used directly as a sample index. menseki + 1 reaches
            ' TrackBarJogen.Value, and only samples 0 to 250 are filled in this pass. If Kagen is
            ' at or above Jogen, the loop does not run and the readout is 0. Example: neighbouring
            ' values 0.02 and 0.03 add 0.8 × 0.025 = 0.02.
            For menseki = TrackBarKagen.Value To TrackBarJogen.Value - 1
                jigoMenseki = jigoMenseki + 0.8 * (YY1(menseki) * 0.5 + YY1(menseki + 1) * 0.5)
            Next
            ' Sums above 1 are shown as 1, so the readout never exceeds a probability of 1.
            ' Smaller sums are shown as computed, rounded to four places.
            If jigoMenseki > 1 Then
                jigoMenseki = 1
            End If
            postValue.Text = Math.Round(jigoMenseki, 4).ToString


            Dim g As Graphics = CreateGraphics()
            ' Each mode draws in its own colour (red here, blue in mode 2, gray in mode 3), which
            ' tells apart curves left from earlier passes.
            Dim gPen As New Pen(Color.Red, 1)
            For I = 0 To 250
                ' X2 and Y2 are filled elsewhere. Each point is drawn as a zero-length line in
                ' this mode's pen colour before the curve, so the curve lies on top of them.
                g.DrawLine(gPen, X2(I), Y2(I), X2(I), Y2(I))
            Next
            ' Each step joins two neighbouring samples, so the loop stops at 249 to keep ii + 1
            ' within the 251 filled points.
            For ii = 0 To 249
                g.DrawLine(gPen, X1(ii), Y1(ii), X1(ii + 1), Y1(ii + 1))
            Next
            gPen.Dispose()
            g.Dispose()

            ' These repeat the values written at the start of the branch. The two LabelHanni
            ' labels receive the same bound values.
            LabelJogen.Text = (TrackBarJogen.Value * 0.8 + (-100 + HScrollBar1.Value)).ToString
            LabelKagen.Text = (TrackBarKagen.Value * 0.8 + (-100 + HScrollBar1.Value)).ToString
            LabelHanniU1.Text = (TrackBarJogen.Value * 0.8 + (-100 + HScrollBar1.Value)).ToString
            LabelHanniL1.Text = (TrackBarKagen.Value * 0.8 + (-100 + HScrollBar1.Value)).ToString


            ' The curve is flagged as out of view when every scaled height for samples 0 to 249
            ' rounds to zero. CInt rounds halves to even, so a value at 0.2% of the peak (0.002 ×
            ' 250 = 0.5 px) still counts as zero. CInt throws OverflowException on a NaN quotient
            ' or one outside the Integer range, so such parameters stop the handler here.
            If CInt(YY1(0) * 250 / maxY1) = 0 And CInt(YY1(1) * 250 / maxY1) = 0 And CInt(YY1(2) * 250 / maxY1) = 0 And CInt(YY1(3) * 250 / maxY1) = 0 And CInt(YY1(4) * 250 / maxY1) = 0 And CInt(YY1(5) * 250 / maxY1) = 0 And CInt(YY1(6) * 250 / maxY1) = 0 And CInt(YY1(7) * 250 / maxY1) = 0 And CInt(YY1(8) * 250 / maxY1) = 0 And CInt(YY1(9) * 250 / maxY1) = 0 And CInt(YY1(10) * 250 / maxY1) = 0 And CInt(YY1(11) * 250 / maxY1) = 0 And CInt(YY1(12) * 250 / maxY1) = 0 And CInt(YY1(13) * 250 / maxY1) = 0 And CInt(YY1(14) * 250 / maxY1) = 0 And CInt(YY1(15) * 250 / maxY1) = 0 And CInt(YY1(16) * 250 / maxY1) = 0 And CInt(YY1(17) * 250 / maxY1) = 0 And CInt(YY1(18) * 250 / maxY1) = 0 And CInt(YY1(19) * 250 / maxY1) = 0 And CInt(YY1(20) * 250 / maxY1) = 0 And CInt(YY1(21) * 250 / maxY1) = 0 And CInt(YY1(22) * 250 / maxY1) = 0 And CInt(YY1(23) * 250 / maxY1) = 0 And CInt(YY1(24) * 250 / maxY1) = 0 And CInt(YY1(25) * 250 / maxY1) = 0 And CInt(YY1(26) * 250 / maxY1) = 0 And CInt(YY1(27) * 250 / maxY1) = 0 And CInt(YY1(28) * 250 / maxY1) = 0 And CInt(YY1(29) * 250 / maxY1) = 0 And CInt(YY1(30) * 250 / maxY1) = 0 And CInt(YY1(31) * 250 / maxY1) = 0 And CInt(YY1(32) * 250 / maxY1) = 0 And CInt(YY1(33) * 250 / maxY1) = 0 And CInt(YY1(34) * 250 / maxY1) = 0 And CInt(YY1(35) * 250 / maxY1) = 0 And CInt(YY1(36) * 250 / maxY1) = 0 And CInt(YY1(37) * 250 / maxY1) = 0 And CInt(YY1(38) * 250 / maxY1) = 0 And CInt(YY1(39) * 250 / maxY1) = 0 And CInt(YY1(40) * 250 / maxY1) = 0 And CInt(YY1(41) * 250 / maxY1) = 0 And CInt(YY1(42) * 250 / maxY1) = 0 And CInt(YY1(43) * 250 / maxY1) = 0 And CInt(YY1(44) * 250 / maxY1) = 0 And CInt(YY1(45) * 250 / maxY1) = 0 And CInt(YY1(46) * 250 / maxY1) = 0 And CInt(YY1(47) * 250 / maxY1) = 0 And CInt(YY1(48) * 250 / maxY1) = 0 And CInt(YY1(49) * 250 / maxY1) = 0 And CInt(YY1(50) * 250 / maxY1) = 0 And CInt(YY1(51) * 250 / maxY1) = 0 And CInt(YY1(52) * 250 / maxY1) = 0 And CInt(YY1(53) * 250 / maxY1) = 0 And CInt(YY1(54) * 250 / maxY1) = 0 And CInt(YY1(55) * 250 / maxY1) = 0 And CInt(YY1(56) * 250 / maxY1) = 0 And CInt(YY1(57) * 250 / maxY1) = 0 And CInt(YY1(58) * 250 / maxY1) = 0 And CInt(YY1(59) * 250 / maxY1) = 0 And CInt(YY1(60) * 250 / maxY1) = 0 And CInt(YY1(61) * 250 / maxY1) = 0 And CInt(YY1(62) * 250 / maxY1) = 0 And CInt(YY1(63) * 250 / maxY1) = 0 And CInt(YY1(64) * 250 / maxY1) = 0 And CInt(YY1(65) * 250 / maxY1) = 0 And CInt(YY1(66) * 250 / maxY1) = 0 And CInt(YY1(67) * 250 / maxY1) = 0 And CInt(YY1(68) * 250 / maxY1) = 0 And CInt(YY1(69) * 250 / maxY1) = 0 And CInt(YY1(70) * 250 / maxY1) = 0 And CInt(YY1(71) * 250 / maxY1) = 0 And CInt(YY1(72) * 250 / maxY1) = 0 And CInt(YY1(73) * 250 / maxY1) = 0 And CInt(YY1(74) * 250 / maxY1) = 0 And CInt(YY1(75) * 250 / maxY1) = 0 And CInt(YY1(76) * 250 / maxY1) = 0 And CInt(YY1(77) * 250 / maxY1) = 0 And CInt(YY1(78) * 250 / maxY1) = 0 And CInt(YY1(79) * 250 / maxY1) = 0 And CInt(YY1(80) * 250 / maxY1) = 0 And CInt(YY1(81) * 250 / maxY1) = 0 And CInt(YY1(82) * 250 / maxY1) = 0 And CInt(YY1(83) * 250 / maxY1) = 0 And CInt(YY1(84) * 250 / maxY1) = 0 And CInt(YY1(85) * 250 / maxY1) = 0 And CInt(YY1(86) * 250 / maxY1) = 0 And CInt(YY1(87) * 250 / maxY1) = 0 And CInt(YY1(88) * 250 / maxY1) = 0 And CInt(YY1(89) * 250 / maxY1) = 0 And CInt(YY1(90) * 250 / maxY1) = 0 And CInt(YY1(91) * 250 / maxY1) = 0 And CInt(YY1(92) * 250 / maxY1) = 0 And CInt(YY1(93) * 250 / maxY1) = 0 And CInt(YY1(94) * 250 / maxY1) = 0 And CInt(YY1(95) * 250 / maxY1) = 0 And CInt(YY1(96) * 250 / maxY1) = 0 And CInt(YY1(97) * 250 / maxY1) = 0 And CInt(YY1(98) * 250 / maxY1) = 0 And CInt(YY1(99) * 250 / maxY1) = 0 And CInt(YY1(100) * 250 / maxY1) = 0 And CInt(YY1(101) * 250 / maxY1) = 0 And CInt(YY1(102) * 250 / maxY1) = 0 And CInt(YY1(103) * 250 / maxY1) = 0 And CInt(YY1(104) * 250 / maxY1) = 0 And CInt(YY1(105) * 250 / maxY1) = 0 And CInt(YY1(106) * 250 / maxY1) = 0 And CInt(YY1(107) * 250 / maxY1) = 0 And CInt(YY1(108) * 250 / maxY1) = 0 And CInt(YY1(109) * 250 / maxY1) = 0 And CInt(YY1(110) * 250 / maxY1) = 0 And CInt(YY1(111) * 250 / maxY1) = 0 And CInt(YY1(112) * 250 / maxY1) = 0 And CInt(YY1(113) * 250 / maxY1) = 0 And CInt(YY1(114) * 250 / maxY1) = 0 And CInt(YY1(115) * 250 / maxY1) = 0 And CInt(YY1(116) * 250 / maxY1) = 0 And CInt(YY1(117) * 250 / maxY1) = 0 And CInt(YY1(118) * 250 / maxY1) = 0 And CInt(YY1(119) * 250 / maxY1) = 0 And CInt(YY1(120) * 250 / maxY1) = 0 And CInt(YY1(121) * 250 / maxY1) = 0 And CInt(YY1(122) * 250 / maxY1) = 0 And CInt(YY1(123) * 250 / maxY1) = 0 And CInt(YY1(124) * 250 / maxY1) = 0 And CInt(YY1(125) * 250 / maxY1) = 0 And CInt(YY1(126) * 250 / maxY1) = 0 And CInt(YY1(127) * 250 / maxY1) = 0 And CInt(YY1(128) * 250 / maxY1) = 0 And CInt(YY1(129) * 250 / maxY1) = 0 And CInt(YY1(130) * 250 / maxY1) = 0 And CInt(YY1(131) * 250 / maxY1) = 0 And CInt(YY1(132) * 250 / maxY1) = 0 And CInt(YY1(133) * 250 / maxY1) = 0 And CInt(YY1(134) * 250 / maxY1) = 0 And CInt(YY1(135) * 250 / maxY1) = 0 And CInt(YY1(136) * 250 / maxY1) = 0 And CInt(YY1(137) * 250 / maxY1) = 0 And CInt(YY1(138) * 250 / maxY1) = 0 And CInt(YY1(139) * 250 / maxY1) = 0 And CInt(YY1(140) * 250 / maxY1) = 0 And CInt(YY1(141) * 250 / maxY1) = 0 And CInt(YY1(142) * 250 / maxY1) = 0 And CInt(YY1(143) * 250 / maxY1) = 0 And CInt(YY1(144) * 250 / maxY1) = 0 And CInt(YY1(145) * 250 / maxY1) = 0 And CInt(YY1(146) * 250 / maxY1) = 0 And CInt(YY1(147) * 250 / maxY1) = 0 And CInt(YY1(148) * 250 / maxY1) = 0 And CInt(YY1(149) * 250 / maxY1) = 0 And CInt(YY1(150) * 250 / maxY1) = 0 And CInt(YY1(151) * 250 / maxY1) = 0 And CInt(YY1(152) * 250 / maxY1) = 0 And CInt(YY1(153) * 250 / maxY1) = 0 And CInt(YY1(154) * 250 / maxY1) = 0 And CInt(YY1(155) * 250 / maxY1) = 0 And CInt(YY1(156) * 250 / maxY1) = 0 And CInt(YY1(157) * 250 / maxY1) = 0 And CInt(YY1(158) * 250 / maxY1) = 0 And CInt(YY1(159) * 250 / maxY1) = 0 And CInt(YY1(160) * 250 / maxY1) = 0 And CInt(YY1(161) * 250 / maxY1) = 0 And CInt(YY1(162) * 250 / maxY1) = 0 And CInt(YY1(163) * 250 / maxY1) = 0 And CInt(YY1(164) * 250 / maxY1) = 0 And CInt(YY1(165) * 250 / maxY1) = 0 And CInt(YY1(166) * 250 / maxY1) = 0 And CInt(YY1(167) * 250 / maxY1) = 0 And CInt(YY1(168) * 250 / maxY1) = 0 And CInt(YY1(169) * 250 / maxY1) = 0 And CInt(YY1(170) * 250 / maxY1) = 0 And CInt(YY1(171) * 250 / maxY1) = 0 And CInt(YY1(172) * 250 / maxY1) = 0 And CInt(YY1(173) * 250 / maxY1) = 0 And CInt(YY1(174) * 250 / maxY1) = 0 And CInt(YY1(175) * 250 / maxY1) = 0 And CInt(YY1(176) * 250 / maxY1) = 0 And CInt(YY1(177) * 250 / maxY1) = 0 And CInt(YY1(178) * 250 / maxY1) = 0 And CInt(YY1(179) * 250 / maxY1) = 0 And CInt(YY1(180) * 250 / maxY1) = 0 And CInt(YY1(181) * 250 / maxY1) = 0 And CInt(YY1(182) * 250 / maxY1) = 0 And CInt(YY1(183) * 250 / maxY1) = 0 And CInt(YY1(184) * 250 / maxY1) = 0 And CInt(YY1(185) * 250 / maxY1) = 0 And CInt(YY1(186) * 250 / maxY1) = 0 And CInt(YY1(187) * 250 / maxY1) = 0 And CInt(YY1(188) * 250 / maxY1) = 0 And CInt(YY1(189) * 250 / maxY1) = 0 And CInt(YY1(190) * 250 / maxY1) = 0 And CInt(YY1(191) * 250 / maxY1) = 0 And CInt(YY1(192) * 250 / maxY1) = 0 And CInt(YY1(193) * 250 / maxY1) = 0 And CInt(YY1(194) * 250 / maxY1) = 0 And CInt(YY1(195) * 250 / maxY1) = 0 And CInt(YY1(196) * 250 / maxY1) = 0 And CInt(YY1(197) * 250 / maxY1) = 0 And CInt(YY1(198) * 250 / maxY1) = 0 And CInt(YY1(199) * 250 / maxY1) = 0 And CInt(YY1(200) * 250 / maxY1) = 0 And CInt(YY1(201) * 250 / maxY1) = 0 And CInt(YY1(202) * 250 / maxY1) = 0 And CInt(YY1(203) * 250 / maxY1) = 0 And CInt(YY1(204) * 250 / maxY1) = 0 And CInt(YY1(205) * 250 / maxY1) = 0 And CInt(YY1(206) * 250 / maxY1) = 0 And CInt(YY1(207) * 250 / maxY1) = 0 And CInt(YY1(208) * 250 / maxY1) = 0 And CInt(YY1(209) * 250 / maxY1) = 0 And CInt(YY1(210) * 250 / maxY1) = 0 And CInt(YY1(211) * 250 / maxY1) = 0 And CInt(YY1(212) * 250 / maxY1) = 0 And CInt(YY1(213) * 250 / maxY1) = 0 And CInt(YY1(214) * 250 / maxY1) = 0 And CInt(YY1(215) * 250 / maxY1) = 0 And CInt(YY1(216) * 250 / maxY1) = 0 And CInt(YY1(217) * 250 / maxY1) = 0 And CInt(YY1(218) * 250 / maxY1) = 0 And CInt(YY1(219) * 250 / maxY1) = 0 And CInt(YY1(220) * 250 / maxY1) = 0 And CInt(YY1(221) * 250 / maxY1) = 0 And CInt(YY1(222) * 250 / maxY1) = 0 And CInt(YY1(223) * 250 / maxY1) = 0 And CInt(YY1(224) * 250 / maxY1) = 0 And CInt(YY1(225) * 250 / maxY1) = 0 And CInt(YY1(226) * 250 / maxY1) = 0 And CInt(YY1(227) * 250 / maxY1) = 0 And CInt(YY1(228) * 250 / maxY1) = 0 And CInt(YY1(229) * 250 / maxY1) = 0 And CInt(YY1(230) * 250 / maxY1) = 0 And CInt(YY1(231) * 250 / maxY1) = 0 And CInt(YY1(232) * 250 / maxY1) = 0 And CInt(YY1(233) * 250 / maxY1) = 0 And CInt(YY1(234) * 250 / maxY1) = 0 And CInt(YY1(235) * 250 / maxY1) = 0 And CInt(YY1(236) * 250 / maxY1) = 0 And CInt(YY1(237) * 250 / maxY1) = 0 And CInt(YY1(238) * 250 / maxY1) = 0 And CInt(YY1(239) * 250 / maxY1) = 0 And CInt(YY1(240) * 250 / maxY1) = 0 And CInt(YY1(241) * 250 / maxY1) = 0 And CInt(YY1(242) * 250 / maxY1) = 0 And CInt(YY1(243) * 250 / maxY1) = 0 And CInt(YY1(244) * 250 / maxY1) = 0 And CInt(YY1(245) * 250 / maxY1) = 0 And CInt(YY1(246) * 250 / maxY1) = 0 And CInt(YY1(247) * 250 / maxY1) = 0 And CInt(YY1(248) * 250 / maxY1) = 0 And CInt(YY1(249) * 250 / maxY1) = 0 Then
                LabelAt.Visible = True 'ok
            End If

            ' This test runs after the one above and also covers sample 250. If only the last
            ' sample has height, the label is first shown and then hidden again, so its final
            ' state follows this test.
            If CInt(YY1(0) * 250 / maxY1) > 0 Or CInt(YY1(1) * 250 / maxY1) > 0 Or CInt(YY1(2) * 250 / maxY1) > 0 Or CInt(YY1(3) * 250 / maxY1) > 0 Or CInt(YY1(4) * 250 / maxY1) > 0 Or CInt(YY1(5) * 250 / maxY1) > 0 Or CInt(YY1(6) * 250 / maxY1) > 0 Or CInt(YY1(7) * 250 / maxY1) > 0 Or CInt(YY1(8) * 250 / maxY1) > 0 Or CInt(YY1(9) * 250 / maxY1) > 0 Or CInt(YY1(10) * 250 / maxY1) > 0 Or CInt(YY1(11) * 250 / maxY1) > 0 Or CInt(YY1(12) * 250 / maxY1) > 0 Or CInt(YY1(13) * 250 / maxY1) > 0 Or CInt(YY1(14) * 250 / maxY1) > 0 Or CInt(YY1(15) * 250 / maxY1) > 0 Or CInt(YY1(16) * 250 / maxY1) > 0 Or CInt(YY1(17) * 250 / maxY1) > 0 Or CInt(YY1(18) * 250 / maxY1) > 0 Or CInt(YY1(19) * 250 / maxY1) > 0 Or CInt(YY1(20) * 250 / maxY1) > 0 Or CInt(YY1(21) * 250 / maxY1) > 0 Or CInt(YY1(22) * 250 / maxY1) > 0 Or CInt(YY1(23) * 250 / maxY1) > 0 Or CInt(YY1(24) * 250 / maxY1) > 0 Or CInt(YY1(25) * 250 / maxY1) > 0 Or CInt(YY1(26) * 250 / maxY1) > 0 Or CInt(YY1(27) * 250 / maxY1) > 0 Or CInt(YY1(28) * 250 / maxY1) > 0 Or CInt(YY1(29) * 250 / maxY1) > 0 Or CInt(YY1(30) * 250 / maxY1) > 0 Or CInt(YY1(31) * 250 / maxY1) > 0 Or CInt(YY1(32) * 250 / maxY1) > 0 Or CInt(YY1(33) * 250 / maxY1) > 0 Or CInt(YY1(34) * 250 / maxY1) > 0 Or CInt(YY1(35) * 250 / maxY1) > 0 Or CInt(YY1(36) * 250 / maxY1) > 0 Or CInt(YY1(37) * 250 / maxY1) > 0 Or CInt(YY1(38) * 250 / maxY1) > 0 Or CInt(YY1(39) * 250 / maxY1) > 0 Or CInt(YY1(40) * 250 / maxY1) > 0 Or CInt(YY1(41) * 250 / maxY1) > 0 Or CInt(YY1(42) * 250 / maxY1) > 0 Or CInt(YY1(43) * 250 / maxY1) > 0 Or CInt(YY1(44) * 250 / maxY1) > 0 Or CInt(YY1(45) * 250 / maxY1) > 0 Or CInt(YY1(46) * 250 / maxY1) > 0 Or CInt(YY1(47) * 250 / maxY1) > 0 Or CInt(YY1(48) * 250 / maxY1) > 0 Or CInt(YY1(49) * 250 / maxY1) > 0 Or CInt(YY1(50) * 250 / maxY1) > 0 Or CInt(YY1(51) * 250 / maxY1) > 0 Or CInt(YY1(52) * 250 / maxY1) > 0 Or CInt(YY1(53) * 250 / maxY1) > 0 Or CInt(YY1(54) * 250 / maxY1) > 0 Or CInt(YY1(55) * 250 / maxY1) > 0 Or CInt(YY1(56) * 250 / maxY1) > 0 Or CInt(YY1(57) * 250 / maxY1) > 0 Or CInt(YY1(58) * 250 / maxY1) > 0 Or CInt(YY1(59) * 250 / maxY1) > 0 Or CInt(YY1(60) * 250 / maxY1) > 0 Or CInt(YY1(61) * 250 / maxY1) > 0 Or CInt(YY1(62) * 250 / maxY1) > 0 Or CInt(YY1(63) * 250 / maxY1) > 0 Or CInt(YY1(64) * 250 / maxY1) > 0 Or CInt(YY1(65) * 250 / maxY1) > 0 Or CInt(YY1(66) * 250 / maxY1) > 0 Or CInt(YY1(67) * 250 / maxY1) > 0 Or CInt(YY1(68) * 250 / maxY1) > 0 Or CInt(YY1(69) * 250 / maxY1) > 0 Or CInt(YY1(70) * 250 / maxY1) > 0 Or CInt(YY1(71) * 250 / maxY1) > 0 Or CInt(YY1(72) * 250 / maxY1) > 0 Or CInt(YY1(73) * 250 / maxY1) > 0 Or CInt(YY1(74) * 250 / maxY1) > 0 Or CInt(YY1(75) * 250 / maxY1) > 0 Or CInt(YY1(76) * 250 / maxY1) > 0 Or CInt(YY1(77) * 250 / maxY1) > 0 Or CInt(YY1(78) * 250 / maxY1) > 0 Or CInt(YY1(79) * 250 / maxY1) > 0 Or CInt(YY1(80) * 250 / maxY1) > 0 Or CInt(YY1(81) * 250 / maxY1) > 0 Or CInt(YY1(82) * 250 / maxY1) > 0 Or CInt(YY1(83) * 250 / maxY1) > 0 Or CInt(YY1(84) * 250 / maxY1) > 0 Or CInt(YY1(85) * 250 / maxY1) > 0 Or CInt(YY1(86) * 250 / maxY1) > 0 Or CInt(YY1(87) * 250 / maxY1) > 0 Or CInt(YY1(88) * 250 / maxY1) > 0 Or CInt(YY1(89) * 250 / maxY1) > 0 Or CInt(YY1(90) * 250 / maxY1) > 0 Or CInt(YY1(91) * 250 / maxY1) > 0 Or CInt(YY1(92) * 250 / maxY1) > 0 Or CInt(YY1(93) * 250 / maxY1) > 0 Or CInt(YY1(94) * 250 / maxY1) > 0 Or CInt(YY1(95) * 250 / maxY1) > 0 Or CInt(YY1(96) * 250 / maxY1) > 0 Or CInt(YY1(97) * 250 / maxY1) > 0 Or CInt(YY1(98) * 250 / maxY1) > 0 Or CInt(YY1(99) * 250 / maxY1) > 0 Or CInt(YY1(100) * 250 / maxY1) > 0 Or CInt(YY1(101) * 250 / maxY1) > 0 Or CInt(YY1(102) * 250 / maxY1) > 0 Or CInt(YY1(103) * 250 / maxY1) > 0 Or CInt(YY1(104) * 250 / maxY1) > 0 Or CInt(YY1(105) * 250 / maxY1) > 0 Or CInt(YY1(106) * 250 / maxY1) > 0 Or CInt(YY1(107) * 250 / maxY1) > 0 Or CInt(YY1(108) * 250 / maxY1) > 0 Or CInt(YY1(109) * 250 / maxY1) > 0 Or CInt(YY1(110) * 250 / maxY1) > 0 Or CInt(YY1(111) * 250 / maxY1) > 0 Or CInt(YY1(112) * 250 / maxY1) > 0 Or CInt(YY1(113) * 250 / maxY1) > 0 Or CInt(YY1(114) * 250 / maxY1) > 0 Or CInt(YY1(115) * 250 / maxY1) > 0 Or CInt(YY1(116) * 250 / maxY1) > 0 Or CInt(YY1(117) * 250 / maxY1) > 0 Or CInt(YY1(118) * 250 / maxY1) > 0 Or CInt(YY1(119) * 250 / maxY1) > 0 Or CInt(YY1(120) * 250 / maxY1) > 0 Or CInt(YY1(121) * 250 / maxY1) > 0 Or CInt(YY1(122) * 250 / maxY1) > 0 Or CInt(YY1(123) * 250 / maxY1) > 0 Or CInt(YY1(124) * 250 / maxY1) > 0 Or CInt(YY1(125) * 250 / maxY1) > 0 Or CInt(YY1(126) * 250 / maxY1) > 0 Or CInt(YY1(127) * 250 / maxY1) > 0 Or CInt(YY1(128) * 250 / maxY1) > 0 Or CInt(YY1(129) * 250 / maxY1) > 0 Or CInt(YY1(130) * 250 / maxY1) > 0 Or CInt(YY1(131) * 250 / maxY1) > 0 Or CInt(YY1(132) * 250 / maxY1) > 0 Or CInt(YY1(133) * 250 / maxY1) > 0 Or CInt(YY1(134) * 250 / maxY1) > 0 Or CInt(YY1(135) * 250 / maxY1) > 0 Or CInt(YY1(136) * 250 / maxY1) > 0 Or CInt(YY1(137) * 250 / maxY1) > 0 Or CInt(YY1(138) * 250 / maxY1) > 0 Or CInt(YY1(139) * 250 / maxY1) > 0 Or CInt(YY1(140) * 250 / maxY1) > 0 Or CInt(YY1(141) * 250 / maxY1) > 0 Or CInt(YY1(142) * 250 / maxY1) > 0 Or CInt(YY1(143) * 250 / maxY1) > 0 Or CInt(YY1(144) * 250 / maxY1) > 0 Or CInt(YY1(145) * 250 / maxY1) > 0 Or CInt(YY1(146) * 250 / maxY1) > 0 Or CInt(YY1(147) * 250 / maxY1) > 0 Or CInt(YY1(148) * 250 / maxY1) > 0 Or CInt(YY1(149) * 250 / maxY1) > 0 Or CInt(YY1(150) * 250 / maxY1) > 0 Or CInt(YY1(151) * 250 / maxY1) > 0 Or CInt(YY1(152) * 250 / maxY1) > 0 Or CInt(YY1(153) * 250 / maxY1) > 0 Or CInt(YY1(154) * 250 / maxY1) > 0 Or CInt(YY1(155) * 250 / maxY1) > 0 Or CInt(YY1(156) * 250 / maxY1) > 0 Or CInt(YY1(157) * 250 / maxY1) > 0 Or CInt(YY1(158) * 250 / maxY1) > 0 Or CInt(YY1(159) * 250 / maxY1) > 0 Or CInt(YY1(160) * 250 / maxY1) > 0 Or CInt(YY1(161) * 250 / maxY1) > 0 Or CInt(YY1(162) * 250 / maxY1) > 0 Or CInt(YY1(163) * 250 / maxY1) > 0 Or CInt(YY1(164) * 250 / maxY1) > 0 Or CInt(YY1(165) * 250 / maxY1) > 0 Or CInt(YY1(166) * 250 / maxY1) > 0 Or CInt(YY1(167) * 250 / maxY1) > 0 Or CInt(YY1(168) * 250 / maxY1) > 0 Or CInt(YY1(169) * 250 / maxY1) > 0 Or CInt(YY1(170) * 250 / maxY1) > 0 Or CInt(YY1(171) * 250 / maxY1) > 0 Or CInt(YY1(172) * 250 / maxY1) > 0 Or CInt(YY1(173) * 250 / maxY1) > 0 Or CInt(YY1(174) * 250 / maxY1) > 0 Or CInt(YY1(175) * 250 / maxY1) > 0 Or CInt(YY1(176) * 250 / maxY1) > 0 Or CInt(YY1(177) * 250 / maxY1) > 0 Or CInt(YY1(178) * 250 / maxY1) > 0 Or CInt(YY1(179) * 250 / maxY1) > 0 Or CInt(YY1(180) * 250 / maxY1) > 0 Or CInt(YY1(181) * 250 / maxY1) > 0 Or CInt(YY1(182) * 250 / maxY1) > 0 Or CInt(YY1(183) * 250 / maxY1) > 0 Or CInt(YY1(184) * 250 / maxY1) > 0 Or CInt(YY1(185) * 250 / maxY1) > 0 Or CInt(YY1(186) * 250 / maxY1) > 0 Or CInt(YY1(187) * 250 / maxY1) > 0 Or CInt(YY1(188) * 250 / maxY1) > 0 Or CInt(YY1(189) * 250 / maxY1) > 0 Or CInt(YY1(190) * 250 / maxY1) > 0 Or CInt(YY1(191) * 250 / maxY1) > 0 Or CInt(YY1(192) * 250 / maxY1) > 0 Or CInt(YY1(193) * 250 / maxY1) > 0 Or CInt(YY1(194) * 250 / maxY1) > 0 Or CInt(YY1(195) * 250 / maxY1) > 0 Or CInt(YY1(196) * 250 / maxY1) > 0 Or CInt(YY1(197) * 250 / maxY1) > 0 Or CInt(YY1(198) * 250 / maxY1) > 0 Or CInt(YY1(199) * 250 / maxY1) > 0 Or CInt(YY1(200) * 250 / maxY1) > 0 Or CInt(YY1(201) * 250 / maxY1) > 0 Or CInt(YY1(202) * 250 / maxY1) > 0 Or CInt(YY1(203) * 250 / maxY1) > 0 Or CInt(YY1(204) * 250 / maxY1) > 0 Or CInt(YY1(205) * 250 / maxY1) > 0 Or CInt(YY1(206) * 250 / maxY1) > 0 Or CInt(YY1(207) * 250 / maxY1) > 0 Or CInt(YY1(208) * 250 / maxY1) > 0 Or CInt(YY1(209) * 250 / maxY1) > 0 Or CInt(YY1(210) * 250 / maxY1) > 0 Or CInt(YY1(211) * 250 / maxY1) > 0 Or CInt(YY1(212) * 250 / maxY1) > 0 Or CInt(YY1(213) * 250 / maxY1) > 0 Or CInt(YY1(214) * 250 / maxY1) > 0 Or CInt(YY1(215) * 250 / maxY1) > 0 Or CInt(YY1(216) * 250 / maxY1) > 0 Or CInt(YY1(217) * 250 / maxY1) > 0 Or CInt(YY1(218) * 250 / maxY1) > 0 Or CInt(YY1(219) * 250 / maxY1) > 0 Or CInt(YY1(220) * 250 / maxY1) > 0 Or CInt(YY1(221) * 250 / maxY1) > 0 Or CInt(YY1(222) * 250 / maxY1) > 0 Or CInt(YY1(223) * 250 / maxY1) > 0 Or CInt(YY1(224) * 250 / maxY1) > 0 Or CInt(YY1(225) * 250 / maxY1) > 0 Or CInt(YY1(226) * 250 / maxY1) > 0 Or CInt(YY1(227) * 250 / maxY1) > 0 Or CInt(YY1(228) * 250 / maxY1) > 0 Or CInt(YY1(229) * 250 / maxY1) > 0 Or CInt(YY1(230) * 250 / maxY1) > 0 Or CInt(YY1(231) * 250 / maxY1) > 0 Or CInt(YY1(232) * 250 / maxY1) > 0 Or CInt(YY1(233) * 250 / maxY1) > 0 Or CInt(YY1(234) * 250 / maxY1) > 0 Or CInt(YY1(235) * 250 / maxY1) > 0 Or CInt(YY1(236) * 250 / maxY1) > 0 Or CInt(YY1(237) * 250 / maxY1) > 0 Or CInt(YY1(238) * 250 / maxY1) > 0 Or CInt(YY1(239) * 250 / maxY1) > 0 Or CInt(YY1(240) * 250 / maxY1) > 0 Or CInt(YY1(241) * 250 / maxY1) > 0 Or CInt(YY1(242) * 250 / maxY1) > 0 Or CInt(YY1(243) * 250 / maxY1) > 0 Or CInt(YY1(244) * 250 / maxY1) > 0 Or CInt(YY1(245) * 250 / maxY1) > 0 Or CInt(YY1(246) * 250 / maxY1) > 0 Or CInt(YY1(247) * 250 / maxY1) > 0 Or CInt(YY1(248) * 250 / maxY1) > 0 Or CInt(YY1(249) * 250 / maxY1) > 0 Or CInt(YY1(250) * 250 / maxY1) > 0 Then
                LabelAt.Visible = False  'ok
            End If

        End If
        ' Mode 2 centres the curve on KyoBunsanBar / heihouwaBar instead of a slider mean, on an x
        ' axis ten times finer than mode 1.
        If RadioButton2.Checked = True Then
            HScrollBar1.Maximum = 3090
            HScrollBar1.Minimum = -1000

            presamSu = 0
            ' VB's / operator on two Integer values performs floating division, so 20 / 100 gives
            ' 0.2 rather than 0. A zero heihouwaBar yields an infinite or NaN Double rather than
            ' an exception.
            heikin = KyoBunsanBar.Value / heihouwaBar.Value 'OK

            jiyuDo = sampleSu - 2
            LabelatoJiyu1.Text = jiyuDo.ToString
            ' Example: keisanBar1 = 40, a sample size of 10 (jiyuDo 8) and heihouwaBar = 100 give
            ' 40 / 800 = 0.05.
            ramuda1 = keisanBar1.Value / (jiyuDo * (heihouwaBar.Value))
            ' In this mode the axis value is HS / 10 with a half-width of 10: HS = 50 shows −5, 5
            ' and 15.
            Labelmid.Text = (HS / 10).ToString
            Labelright.Text = ((HS + 100) / 10).ToString
            Labelleft.Text = ((HS - 100) / 10).ToString
            ' These unscaled bound values are overwritten after drawing by the /10 versions below.
            ' Only those stay on screen, so removing the later lines would leave mode 1 units
            ' showing.
            LabelJogen.Text = (TrackBarJogen.Value * 0.8 - 100 + HScrollBar1.Value).ToString
            LabelKagen.Text = (TrackBarKagen.Value * 0.8 - 100 + HScrollBar1.Value).ToString

            LabelKakushin.Text = heikin.ToString
            LabelKakushin2.Text = (t(jiyuDo) * (ramuda1 ^ 0.5)).ToString

            For I = 0 To 250
                YY1(I) = gmGM(jiyuDo) / (jiyuDo * PI * ramuda1) ^ 0.5 * (1 + (0.08 * I + (HS - 100) / 10 - heikin) * (0.08 * I + (HS - 100) / 10 - heikin) / (jiyuDo * ramuda1)) ^ (-1 * (jiyuDo + 1) / 2)
                maxY1 = gmGM(jiyuDo) / (jiyuDo * PI * ramuda1) ^ 0.5
                X1(I) = 2 * I + 450
                Y1(I) = CInt(YY1(I) / maxY1 * 250) + 50
                Y1(I) = 350 - Y1(I)

            Next I

            jigoMenseki = 0
            For menseki = TrackBarKagen.Value To TrackBarJogen.Value - 1 Step 1
                ' The step width 0.08 matches this mode's grid spacing. It must change together
                ' with the grid for the sum to remain an area.
                jigoMenseki = jigoMenseki + 0.08 * (YY1(menseki) * 0.5 + YY1(menseki + 1) * 0.5)
            Next
            If jigoMenseki > 1 Then
                jigoMenseki = 1
            End If
            postValue.Text = Math.Round(jigoMenseki, 4).ToString

            Dim g As Graphics = CreateGraphics()
            Dim gPen As New Pen(Color.Blue, 1)
            For I = 0 To 250
                g.DrawLine(gPen, X2(I), Y2(I), X2(I), Y2(I))
            Next
            For ii = 0 To 249
                g.DrawLine(gPen, X1(ii), Y1(ii), X1(ii + 1), Y1(ii + 1))
            Next
            gPen.Dispose()
            g.Dispose()

            ' The bounds are scaled to this mode's axis. TrackBarJogen = 150 with HS = 50 shows
            ' 150 × 0.08 − 5 = 7, the x of sample 150 on this grid.
            LabelJogen.Text = (TrackBarJogen.Value * 0.08 + (-100 + HScrollBar1.Value) / 10).ToString
            LabelKagen.Text = (TrackBarKagen.Value * 0.08 + (-100 + HScrollBar1.Value) / 10).ToString
            LabelHanniU1.Text = (TrackBarJogen.Value * 0.08 + (-100 + HScrollBar1.Value) / 10).ToString
            LabelHanniL1.Text = (TrackBarKagen.Value * 0.08 + (-100 + HScrollBar1.Value) / 10).ToString

            ' This is the same zero-height test as in mode 1, on heights scaled by 250 / maxY1
            ' over samples 0 to 249. CInt rounding makes heights of 0.5 px or less count as zero.
            If CInt(YY1(0) * 250 / maxY1) = 0 And CInt(YY1(1) * 250 / maxY1) = 0 And CInt(YY1(2) * 250 / maxY1) = 0 And CInt(YY1(3) * 250 / maxY1) = 0 And CInt(YY1(4) * 250 / maxY1) = 0 And CInt(YY1(5) * 250 / maxY1) = 0 And CInt(YY1(6) * 250 / maxY1) = 0 And CInt(YY1(7) * 250 / maxY1) = 0 And CInt(YY1(8) * 250 / maxY1) = 0 And CInt(YY1(9) * 250 / maxY1) = 0 And CInt(YY1(10) * 250 / maxY1) = 0 And CInt(YY1(11) * 250 / maxY1) = 0 And CInt(YY1(12) * 250 / maxY1) = 0 And CInt(YY1(13) * 250 / maxY1) = 0 And CInt(YY1(14) * 250 / maxY1) = 0 And CInt(YY1(15) * 250 / maxY1) = 0 And CInt(YY1(16) * 250 / maxY1) = 0 And CInt(YY1(17) * 250 / maxY1) = 0 And CInt(YY1(18) * 250 / maxY1) = 0 And CInt(YY1(19) * 250 / maxY1) = 0 And CInt(YY1(20) * 250 / maxY1) = 0 And CInt(YY1(21) * 250 / maxY1) = 0 And CInt(YY1(22) * 250 / maxY1) = 0 And CInt(YY1(23) * 250 / maxY1) = 0 And CInt(YY1(24) * 250 / maxY1) = 0 And CInt(YY1(25) * 250 / maxY1) = 0 And CInt(YY1(26) * 250 / maxY1) = 0 And CInt(YY1(27) * 250 / maxY1) = 0 And CInt(YY1(28) * 250 / maxY1) = 0 And CInt(YY1(29) * 250 / maxY1) = 0 And CInt(YY1(30) * 250 / maxY1) = 0 And CInt(YY1(31) * 250 / maxY1) = 0 And CInt(YY1(32) * 250 / maxY1) = 0 And CInt(YY1(33) * 250 / maxY1) = 0 And CInt(YY1(34) * 250 / maxY1) = 0 And CInt(YY1(35) * 250 / maxY1) = 0 And CInt(YY1(36) * 250 / maxY1) = 0 And CInt(YY1(37) * 250 / maxY1) = 0 And CInt(YY1(38) * 250 / maxY1) = 0 And CInt(YY1(39) * 250 / maxY1) = 0 And CInt(YY1(40) * 250 / maxY1) = 0 And CInt(YY1(41) * 250 / maxY1) = 0 And CInt(YY1(42) * 250 / maxY1) = 0 And CInt(YY1(43) * 250 / maxY1) = 0 And CInt(YY1(44) * 250 / maxY1) = 0 And CInt(YY1(45) * 250 / maxY1) = 0 And CInt(YY1(46) * 250 / maxY1) = 0 And CInt(YY1(47) * 250 / maxY1) = 0 And CInt(YY1(48) * 250 / maxY1) = 0 And CInt(YY1(49) * 250 / maxY1) = 0 And CInt(YY1(50) * 250 / maxY1) = 0 And CInt(YY1(51) * 250 / maxY1) = 0 And CInt(YY1(52) * 250 / maxY1) = 0 And CInt(YY1(53) * 250 / maxY1) = 0 And CInt(YY1(54) * 250 / maxY1) = 0 And CInt(YY1(55) * 250 / maxY1) = 0 And CInt(YY1(56) * 250 / maxY1) = 0 And CInt(YY1(57) * 250 / maxY1) = 0 And CInt(YY1(58) * 250 / maxY1) = 0 And CInt(YY1(59) * 250 / maxY1) = 0 And CInt(YY1(60) * 250 / maxY1) = 0 And CInt(YY1(61) * 250 / maxY1) = 0 And CInt(YY1(62) * 250 / maxY1) = 0 And CInt(YY1(63) * 250 / maxY1) = 0 And CInt(YY1(64) * 250 / maxY1) = 0 And CInt(YY1(65) * 250 / maxY1) = 0 And CInt(YY1(66) * 250 / maxY1) = 0 And CInt(YY1(67) * 250 / maxY1) = 0 And CInt(YY1(68) * 250 / maxY1) = 0 And CInt(YY1(69) * 250 / maxY1) = 0 And CInt(YY1(70) * 250 / maxY1) = 0 And CInt(YY1(71) * 250 / maxY1) = 0 And CInt(YY1(72) * 250 / maxY1) = 0 And CInt(YY1(73) * 250 / maxY1) = 0 And CInt(YY1(74) * 250 / maxY1) = 0 And CInt(YY1(75) * 250 / maxY1) = 0 And CInt(YY1(76) * 250 / maxY1) = 0 And CInt(YY1(77) * 250 / maxY1) = 0 And CInt(YY1(78) * 250 / maxY1) = 0 And CInt(YY1(79) * 250 / maxY1) = 0 And CInt(YY1(80) * 250 / maxY1) = 0 And CInt(YY1(81) * 250 / maxY1) = 0 And CInt(YY1(82) * 250 / maxY1) = 0 And CInt(YY1(83) * 250 / maxY1) = 0 And CInt(YY1(84) * 250 / maxY1) = 0 And CInt(YY1(85) * 250 / maxY1) = 0 And CInt(YY1(86) * 250 / maxY1) = 0 And CInt(YY1(87) * 250 / maxY1) = 0 And CInt(YY1(88) * 250 / maxY1) = 0 And CInt(YY1(89) * 250 / maxY1) = 0 And CInt(YY1(90) * 250 / maxY1) = 0 And CInt(YY1(91) * 250 / maxY1) = 0 And CInt(YY1(92) * 250 / maxY1) = 0 And CInt(YY1(93) * 250 / maxY1) = 0 And CInt(YY1(94) * 250 / maxY1) = 0 And CInt(YY1(95) * 250 / maxY1) = 0 And CInt(YY1(96) * 250 / maxY1) = 0 And CInt(YY1(97) * 250 / maxY1) = 0 And CInt(YY1(98) * 250 / maxY1) = 0 And CInt(YY1(99) * 250 / maxY1) = 0 And CInt(YY1(100) * 250 / maxY1) = 0 And CInt(YY1(101) * 250 / maxY1) = 0 And CInt(YY1(102) * 250 / maxY1) = 0 And CInt(YY1(103) * 250 / maxY1) = 0 And CInt(YY1(104) * 250 / maxY1) = 0 And CInt(YY1(105) * 250 / maxY1) = 0 And CInt(YY1(106) * 250 / maxY1) = 0 And CInt(YY1(107) * 250 / maxY1) = 0 And CInt(YY1(108) * 250 / maxY1) = 0 And CInt(YY1(109) * 250 / maxY1) = 0 And CInt(YY1(110) * 250 / maxY1) = 0 And CInt(YY1(111) * 250 / maxY1) = 0 And CInt(YY1(112) * 250 / maxY1) = 0 And CInt(YY1(113) * 250 / maxY1) = 0 And CInt(YY1(114) * 250 / maxY1) = 0 And CInt(YY1(115) * 250 / maxY1) = 0 And CInt(YY1(116) * 250 / maxY1) = 0 And CInt(YY1(117) * 250 / maxY1) = 0 And CInt(YY1(118) * 250 / maxY1) = 0 And CInt(YY1(119) * 250 / maxY1) = 0 And CInt(YY1(120) * 250 / maxY1) = 0 And CInt(YY1(121) * 250 / maxY1) = 0 And CInt(YY1(122) * 250 / maxY1) = 0 And CInt(YY1(123) * 250 / maxY1) = 0 And CInt(YY1(124) * 250 / maxY1) = 0 And CInt(YY1(125) * 250 / maxY1) = 0 And CInt(YY1(126) * 250 / maxY1) = 0 And CInt(YY1(127) * 250 / maxY1) = 0 And CInt(YY1(128) * 250 / maxY1) = 0 And CInt(YY1(129) * 250 / maxY1) = 0 And CInt(YY1(130) * 250 / maxY1) = 0 And CInt(YY1(131) * 250 / maxY1) = 0 And CInt(YY1(132) * 250 / maxY1) = 0 And CInt(YY1(133) * 250 / maxY1) = 0 And CInt(YY1(134) * 250 / maxY1) = 0 And CInt(YY1(135) * 250 / maxY1) = 0 And CInt(YY1(136) * 250 / maxY1) = 0 And CInt(YY1(137) * 250 / maxY1) = 0 And CInt(YY1(138) * 250 / maxY1) = 0 And CInt(YY1(139) * 250 / maxY1) = 0 And CInt(YY1(140) * 250 / maxY1) = 0 And CInt(YY1(141) * 250 / maxY1) = 0 And CInt(YY1(142) * 250 / maxY1) = 0 And CInt(YY1(143) * 250 / maxY1) = 0 And CInt(YY1(144) * 250 / maxY1) = 0 And CInt(YY1(145) * 250 / maxY1) = 0 And CInt(YY1(146) * 250 / maxY1) = 0 And CInt(YY1(147) * 250 / maxY1) = 0 And CInt(YY1(148) * 250 / maxY1) = 0 And CInt(YY1(149) * 250 / maxY1) = 0 And CInt(YY1(150) * 250 / maxY1) = 0 And CInt(YY1(151) * 250 / maxY1) = 0 And CInt(YY1(152) * 250 / maxY1) = 0 And CInt(YY1(153) * 250 / maxY1) = 0 And CInt(YY1(154) * 250 / maxY1) = 0 And CInt(YY1(155) * 250 / maxY1) = 0 And CInt(YY1(156) * 250 / maxY1) = 0 And CInt(YY1(157) * 250 / maxY1) = 0 And CInt(YY1(158) * 250 / maxY1) = 0 And CInt(YY1(159) * 250 / maxY1) = 0 And CInt(YY1(160) * 250 / maxY1) = 0 And CInt(YY1(161) * 250 / maxY1) = 0 And CInt(YY1(162) * 250 / maxY1) = 0 And CInt(YY1(163) * 250 / maxY1) = 0 And CInt(YY1(164) * 250 / maxY1) = 0 And CInt(YY1(165) * 250 / maxY1) = 0 And CInt(YY1(166) * 250 / maxY1) = 0 And CInt(YY1(167) * 250 / maxY1) = 0 And CInt(YY1(168) * 250 / maxY1) = 0 And CInt(YY1(169) * 250 / maxY1) = 0 And CInt(YY1(170) * 250 / maxY1) = 0 And CInt(YY1(171) * 250 / maxY1) = 0 And CInt(YY1(172) * 250 / maxY1) = 0 And CInt(YY1(173) * 250 / maxY1) = 0 And CInt(YY1(174) * 250 / maxY1) = 0 And CInt(YY1(175) * 250 / maxY1) = 0 And CInt(YY1(176) * 250 / maxY1) = 0 And CInt(YY1(177) * 250 / maxY1) = 0 And CInt(YY1(178) * 250 / maxY1) = 0 And CInt(YY1(179) * 250 / maxY1) = 0 And CInt(YY1(180) * 250 / maxY1) = 0 And CInt(YY1(181) * 250 / maxY1) = 0 And CInt(YY1(182) * 250 / maxY1) = 0 And CInt(YY1(183) * 250 / maxY1) = 0 And CInt(YY1(184) * 250 / maxY1) = 0 And CInt(YY1(185) * 250 / maxY1) = 0 And CInt(YY1(186) * 250 / maxY1) = 0 And CInt(YY1(187) * 250 / maxY1) = 0 And CInt(YY1(188) * 250 / maxY1) = 0 And CInt(YY1(189) * 250 / maxY1) = 0 And CInt(YY1(190) * 250 / maxY1) = 0 And CInt(YY1(191) * 250 / maxY1) = 0 And CInt(YY1(192) * 250 / maxY1) = 0 And CInt(YY1(193) * 250 / maxY1) = 0 And CInt(YY1(194) * 250 / maxY1) = 0 And CInt(YY1(195) * 250 / maxY1) = 0 And CInt(YY1(196) * 250 / maxY1) = 0 And CInt(YY1(197) * 250 / maxY1) = 0 And CInt(YY1(198) * 250 / maxY1) = 0 And CInt(YY1(199) * 250 / maxY1) = 0 And CInt(YY1(200) * 250 / maxY1) = 0 And CInt(YY1(201) * 250 / maxY1) = 0 And CInt(YY1(202) * 250 / maxY1) = 0 And CInt(YY1(203) * 250 / maxY1) = 0 And CInt(YY1(204) * 250 / maxY1) = 0 And CInt(YY1(205) * 250 / maxY1) = 0 And CInt(YY1(206) * 250 / maxY1) = 0 And CInt(YY1(207) * 250 / maxY1) = 0 And CInt(YY1(208) * 250 / maxY1) = 0 And CInt(YY1(209) * 250 / maxY1) = 0 And CInt(YY1(210) * 250 / maxY1) = 0 And CInt(YY1(211) * 250 / maxY1) = 0 And CInt(YY1(212) * 250 / maxY1) = 0 And CInt(YY1(213) * 250 / maxY1) = 0 And CInt(YY1(214) * 250 / maxY1) = 0 And CInt(YY1(215) * 250 / maxY1) = 0 And CInt(YY1(216) * 250 / maxY1) = 0 And CInt(YY1(217) * 250 / maxY1) = 0 And CInt(YY1(218) * 250 / maxY1) = 0 And CInt(YY1(219) * 250 / maxY1) = 0 And CInt(YY1(220) * 250 / maxY1) = 0 And CInt(YY1(221) * 250 / maxY1) = 0 And CInt(YY1(222) * 250 / maxY1) = 0 And CInt(YY1(223) * 250 / maxY1) = 0 And CInt(YY1(224) * 250 / maxY1) = 0 And CInt(YY1(225) * 250 / maxY1) = 0 And CInt(YY1(226) * 250 / maxY1) = 0 And CInt(YY1(227) * 250 / maxY1) = 0 And CInt(YY1(228) * 250 / maxY1) = 0 And CInt(YY1(229) * 250 / maxY1) = 0 And CInt(YY1(230) * 250 / maxY1) = 0 And CInt(YY1(231) * 250 / maxY1) = 0 And CInt(YY1(232) * 250 / maxY1) = 0 And CInt(YY1(233) * 250 / maxY1) = 0 And CInt(YY1(234) * 250 / maxY1) = 0 And CInt(YY1(235) * 250 / maxY1) = 0 And CInt(YY1(236) * 250 / maxY1) = 0 And CInt(YY1(237) * 250 / maxY1) = 0 And CInt(YY1(238) * 250 / maxY1) = 0 And CInt(YY1(239) * 250 / maxY1) = 0 And CInt(YY1(240) * 250 / maxY1) = 0 And CInt(YY1(241) * 250 / maxY1) = 0 And CInt(YY1(242) * 250 / maxY1) = 0 And CInt(YY1(243) * 250 / maxY1) = 0 And CInt(YY1(244) * 250 / maxY1) = 0 And CInt(YY1(245) * 250 / maxY1) = 0 And CInt(YY1(246) * 250 / maxY1) = 0 And CInt(YY1(247) * 250 / maxY1) = 0 And CInt(YY1(248) * 250 / maxY1) = 0 And CInt(YY1(249) * 250 / maxY1) = 0 Then
                LabelAt.Visible = True  'ok
            End If
            ' This runs after the test above and includes sample 250, so it decides the final
            ' visibility whenever any of the 251 samples has a rounded height.
            If CInt(YY1(0) * 250 / maxY1) > 0 Or CInt(YY1(1) * 250 / maxY1) > 0 Or CInt(YY1(2) * 250 / maxY1) > 0 Or CInt(YY1(3) * 250 / maxY1) > 0 Or CInt(YY1(4) * 250 / maxY1) > 0 Or CInt(YY1(5) * 250 / maxY1) > 0 Or CInt(YY1(6) * 250 / maxY1) > 0 Or CInt(YY1(7) * 250 / maxY1) > 0 Or CInt(YY1(8) * 250 / maxY1) > 0 Or CInt(YY1(9) * 250 / maxY1) > 0 Or CInt(YY1(10) * 250 / maxY1) > 0 Or CInt(YY1(11) * 250 / maxY1) > 0 Or CInt(YY1(12) * 250 / maxY1) > 0 Or CInt(YY1(13) * 250 / maxY1) > 0 Or CInt(YY1(14) * 250 / maxY1) > 0 Or CInt(YY1(15) * 250 / maxY1) > 0 Or CInt(YY1(16) * 250 / maxY1) > 0 Or CInt(YY1(17) * 250 / maxY1) > 0 Or CInt(YY1(18) * 250 / maxY1) > 0 Or CInt(YY1(19) * 250 / maxY1) > 0 Or CInt(YY1(20) * 250 / maxY1) > 0 Or CInt(YY1(21) * 250 / maxY1) > 0 Or CInt(YY1(22) * 250 / maxY1) > 0 Or CInt(YY1(23) * 250 / maxY1) > 0 Or CInt(YY1(24) * 250 / maxY1) > 0 Or CInt(YY1(25) * 250 / maxY1) > 0 Or CInt(YY1(26) * 250 / maxY1) > 0 Or CInt(YY1(27) * 250 / maxY1) > 0 Or CInt(YY1(28) * 250 / maxY1) > 0 Or CInt(YY1(29) * 250 / maxY1) > 0 Or CInt(YY1(30) * 250 / maxY1) > 0 Or CInt(YY1(31) * 250 / maxY1) > 0 Or CInt(YY1(32) * 250 / maxY1) > 0 Or CInt(YY1(33) * 250 / maxY1) > 0 Or CInt(YY1(34) * 250 / maxY1) > 0 Or CInt(YY1(35) * 250 / maxY1) > 0 Or CInt(YY1(36) * 250 / maxY1) > 0 Or CInt(YY1(37) * 250 / maxY1) > 0 Or CInt(YY1(38) * 250 / maxY1) > 0 Or CInt(YY1(39) * 250 / maxY1) > 0 Or CInt(YY1(40) * 250 / maxY1) > 0 Or CInt(YY1(41) * 250 / maxY1) > 0 Or CInt(YY1(42) * 250 / maxY1) > 0 Or CInt(YY1(43) * 250 / maxY1) > 0 Or CInt(YY1(44) * 250 / maxY1) > 0 Or CInt(YY1(45) * 250 / maxY1) > 0 Or CInt(YY1(46) * 250 / maxY1) > 0 Or CInt(YY1(47) * 250 / maxY1) > 0 Or CInt(YY1(48) * 250 / maxY1) > 0 Or CInt(YY1(49) * 250 / maxY1) > 0 Or CInt(YY1(50) * 250 / maxY1) > 0 Or CInt(YY1(51) * 250 / maxY1) > 0 Or CInt(YY1(52) * 250 / maxY1) > 0 Or CInt(YY1(53) * 250 / maxY1) > 0 Or CInt(YY1(54) * 250 / maxY1) > 0 Or CInt(YY1(55) * 250 / maxY1) > 0 Or CInt(YY1(56) * 250 / maxY1) > 0 Or CInt(YY1(57) * 250 / maxY1) > 0 Or CInt(YY1(58) * 250 / maxY1) > 0 Or CInt(YY1(59) * 250 / maxY1) > 0 Or CInt(YY1(60) * 250 / maxY1) > 0 Or CInt(YY1(61) * 250 / maxY1) > 0 Or CInt(YY1(62) * 250 / maxY1) > 0 Or CInt(YY1(63) * 250 / maxY1) > 0 Or CInt(YY1(64) * 250 / maxY1) > 0 Or CInt(YY1(65) * 250 / maxY1) > 0 Or CInt(YY1(66) * 250 / maxY1) > 0 Or CInt(YY1(67) * 250 / maxY1) > 0 Or CInt(YY1(68) * 250 / maxY1) > 0 Or CInt(YY1(69) * 250 / maxY1) > 0 Or CInt(YY1(70) * 250 / maxY1) > 0 Or CInt(YY1(71) * 250 / maxY1) > 0 Or CInt(YY1(72) * 250 / maxY1) > 0 Or CInt(YY1(73) * 250 / maxY1) > 0 Or CInt(YY1(74) * 250 / maxY1) > 0 Or CInt(YY1(75) * 250 / maxY1) > 0 Or CInt(YY1(76) * 250 / maxY1) > 0 Or CInt(YY1(77) * 250 / maxY1) > 0 Or CInt(YY1(78) * 250 / maxY1) > 0 Or CInt(YY1(79) * 250 / maxY1) > 0 Or CInt(YY1(80) * 250 / maxY1) > 0 Or CInt(YY1(81) * 250 / maxY1) > 0 Or CInt(YY1(82) * 250 / maxY1) > 0 Or CInt(YY1(83) * 250 / maxY1) > 0 Or CInt(YY1(84) * 250 / maxY1) > 0 Or CInt(YY1(85) * 250 / maxY1) > 0 Or CInt(YY1(86) * 250 / maxY1) > 0 Or CInt(YY1(87) * 250 / maxY1) > 0 Or CInt(YY1(88) * 250 / maxY1) > 0 Or CInt(YY1(89) * 250 / maxY1) > 0 Or CInt(YY1(90) * 250 / maxY1) > 0 Or CInt(YY1(91) * 250 / maxY1) > 0 Or CInt(YY1(92) * 250 / maxY1) > 0 Or CInt(YY1(93) * 250 / maxY1) > 0 Or CInt(YY1(94) * 250 / maxY1) > 0 Or CInt(YY1(95) * 250 / maxY1) > 0 Or CInt(YY1(96) * 250 / maxY1) > 0 Or CInt(YY1(97) * 250 / maxY1) > 0 Or CInt(YY1(98) * 250 / maxY1) > 0 Or CInt(YY1(99) * 250 / maxY1) > 0 Or CInt(YY1(100) * 250 / maxY1) > 0 Or CInt(YY1(101) * 250 / maxY1) > 0 Or CInt(YY1(102) * 250 / maxY1) > 0 Or CInt(YY1(103) * 250 / maxY1) > 0 Or CInt(YY1(104) * 250 / maxY1) > 0 Or CInt(YY1(105) * 250 / maxY1) > 0 Or CInt(YY1(106) * 250 / maxY1) > 0 Or CInt(YY1(107) * 250 / maxY1) > 0 Or CInt(YY1(108) * 250 / maxY1) > 0 Or CInt(YY1(109) * 250 / maxY1) > 0 Or CInt(YY1(110) * 250 / maxY1) > 0 Or CInt(YY1(111) * 250 / maxY1) > 0 Or CInt(YY1(112) * 250 / maxY1) > 0 Or CInt(YY1(113) * 250 / maxY1) > 0 Or CInt(YY1(114) * 250 / maxY1) > 0 Or CInt(YY1(115) * 250 / maxY1) > 0 Or CInt(YY1(116) * 250 / maxY1) > 0 Or CInt(YY1(117) * 250 / maxY1) > 0 Or CInt(YY1(118) * 250 / maxY1) > 0 Or CInt(YY1(119) * 250 / maxY1) > 0 Or CInt(YY1(120) * 250 / maxY1) > 0 Or CInt(YY1(121) * 250 / maxY1) > 0 Or CInt(YY1(122) * 250 / maxY1) > 0 Or CInt(YY1(123) * 250 / maxY1) > 0 Or CInt(YY1(124) * 250 / maxY1) > 0 Or CInt(YY1(125) * 250 / maxY1) > 0 Or CInt(YY1(126) * 250 / maxY1) > 0 Or CInt(YY1(127) * 250 / maxY1) > 0 Or CInt(YY1(128) * 250 / maxY1) > 0 Or CInt(YY1(129) * 250 / maxY1) > 0 Or CInt(YY1(130) * 250 / maxY1) > 0 Or CInt(YY1(131) * 250 / maxY1) > 0 Or CInt(YY1(132) * 250 / maxY1) > 0 Or CInt(YY1(133) * 250 / maxY1) > 0 Or CInt(YY1(134) * 250 / maxY1) > 0 Or CInt(YY1(135) * 250 / maxY1) > 0 Or CInt(YY1(136) * 250 / maxY1) > 0 Or CInt(YY1(137) * 250 / maxY1) > 0 Or CInt(YY1(138) * 250 / maxY1) > 0 Or CInt(YY1(139) * 250 / maxY1) > 0 Or CInt(YY1(140) * 250 / maxY1) > 0 Or CInt(YY1(141) * 250 / maxY1) > 0 Or CInt(YY1(142) * 250 / maxY1) > 0 Or CInt(YY1(143) * 250 / maxY1) > 0 Or CInt(YY1(144) * 250 / maxY1) > 0 Or CInt(YY1(145) * 250 / maxY1) > 0 Or CInt(YY1(146) * 250 / maxY1) > 0 Or CInt(YY1(147) * 250 / maxY1) > 0 Or CInt(YY1(148) * 250 / maxY1) > 0 Or CInt(YY1(149) * 250 / maxY1) > 0 Or CInt(YY1(150) * 250 / maxY1) > 0 Or CInt(YY1(151) * 250 / maxY1) > 0 Or CInt(YY1(152) * 250 / maxY1) > 0 Or CInt(YY1(153) * 250 / maxY1) > 0 Or CInt(YY1(154) * 250 / maxY1) > 0 Or CInt(YY1(155) * 250 / maxY1) > 0 Or CInt(YY1(156) * 250 / maxY1) > 0 Or CInt(YY1(157) * 250 / maxY1) > 0 Or CInt(YY1(158) * 250 / maxY1) > 0 Or CInt(YY1(159) * 250 / maxY1) > 0 Or CInt(YY1(160) * 250 / maxY1) > 0 Or CInt(YY1(161) * 250 / maxY1) > 0 Or CInt(YY1(162) * 250 / maxY1) > 0 Or CInt(YY1(163) * 250 / maxY1) > 0 Or CInt(YY1(164) * 250 / maxY1) > 0 Or CInt(YY1(165) * 250 / maxY1) > 0 Or CInt(YY1(166) * 250 / maxY1) > 0 Or CInt(YY1(167) * 250 / maxY1) > 0 Or CInt(YY1(168) * 250 / maxY1) > 0 Or CInt(YY1(169) * 250 / maxY1) > 0 Or CInt(YY1(170) * 250 / maxY1) > 0 Or CInt(YY1(171) * 250 / maxY1) > 0 Or CInt(YY1(172) * 250 / maxY1) > 0 Or CInt(YY1(173) * 250 / maxY1) > 0 Or CInt(YY1(174) * 250 / maxY1) > 0 Or CInt(YY1(175) * 250 / maxY1) > 0 Or CInt(YY1(176) * 250 / maxY1) > 0 Or CInt(YY1(177) * 250 / maxY1) > 0 Or CInt(YY1(178) * 250 / maxY1) > 0 Or CInt(YY1(179) * 250 / maxY1) > 0 Or CInt(YY1(180) * 250 / maxY1) > 0 Or CInt(YY1(181) * 250 / maxY1) > 0 Or CInt(YY1(182) * 250 / maxY1) > 0 Or CInt(YY1(183) * 250 / maxY1) > 0 Or CInt(YY1(184) * 250 / maxY1) > 0 Or CInt(YY1(185) * 250 / maxY1) > 0 Or CInt(YY1(186) * 250 / maxY1) > 0 Or CInt(YY1(187) * 250 / maxY1) > 0 Or CInt(YY1(188) * 250 / maxY1) > 0 Or CInt(YY1(189) * 250 / maxY1) > 0 Or CInt(YY1(190) * 250 / maxY1) > 0 Or CInt(YY1(191) * 250 / maxY1) > 0 Or CInt(YY1(192) * 250 / maxY1) > 0 Or CInt(YY1(193) * 250 / maxY1) > 0 Or CInt(YY1(194) * 250 / maxY1) > 0 Or CInt(YY1(195) * 250 / maxY1) > 0 Or CInt(YY1(196) * 250 / maxY1) > 0 Or CInt(YY1(197) * 250 / maxY1) > 0 Or CInt(YY1(198) * 250 / maxY1) > 0 Or CInt(YY1(199) * 250 / maxY1) > 0 Or CInt(YY1(200) * 250 / maxY1) > 0 Or CInt(YY1(201) * 250 / maxY1) > 0 Or CInt(YY1(202) * 250 / maxY1) > 0 Or CInt(YY1(203) * 250 / maxY1) > 0 Or CInt(YY1(204) * 250 / maxY1) > 0 Or CInt(YY1(205) * 250 / maxY1) > 0 Or CInt(YY1(206) * 250 / maxY1) > 0 Or CInt(YY1(207) * 250 / maxY1) > 0 Or CInt(YY1(208) * 250 / maxY1) > 0 Or CInt(YY1(209) * 250 / maxY1) > 0 Or CInt(YY1(210) * 250 / maxY1) > 0 Or CInt(YY1(211) * 250 / maxY1) > 0 Or CInt(YY1(212) * 250 / maxY1) > 0 Or CInt(YY1(213) * 250 / maxY1) > 0 Or CInt(YY1(214) * 250 / maxY1) > 0 Or CInt(YY1(215) * 250 / maxY1) > 0 Or CInt(YY1(216) * 250 / maxY1) > 0 Or CInt(YY1(217) * 250 / maxY1) > 0 Or CInt(YY1(218) * 250 / maxY1) > 0 Or CInt(YY1(219) * 250 / maxY1) > 0 Or CInt(YY1(220) * 250 / maxY1) > 0 Or CInt(YY1(221) * 250 / maxY1) > 0 Or CInt(YY1(222) * 250 / maxY1) > 0 Or CInt(YY1(223) * 250 / maxY1) > 0 Or CInt(YY1(224) * 250 / maxY1) > 0 Or CInt(YY1(225) * 250 / maxY1) > 0 Or CInt(YY1(226) * 250 / maxY1) > 0 Or CInt(YY1(227) * 250 / maxY1) > 0 Or CInt(YY1(228) * 250 / maxY1) > 0 Or CInt(YY1(229) * 250 / maxY1) > 0 Or CInt(YY1(230) * 250 / maxY1) > 0 Or CInt(YY1(231) * 250 / maxY1) > 0 Or CInt(YY1(232) * 250 / maxY1) > 0 Or CInt(YY1(233) * 250 / maxY1) > 0 Or CInt(YY1(234) * 250 / maxY1) > 0 Or CInt(YY1(235) * 250 / maxY1) > 0 Or CInt(YY1(236) * 250 / maxY1) > 0 Or CInt(YY1(237) * 250 / maxY1) > 0 Or CInt(YY1(238) * 250 / maxY1) > 0 Or CInt(YY1(239) * 250 / maxY1) > 0 Or CInt(YY1(240) * 250 / maxY1) > 0 Or CInt(YY1(241) * 250 / maxY1) > 0 Or CInt(YY1(242) * 250 / maxY1) > 0 Or CInt(YY1(243) * 250 / maxY1) > 0 Or CInt(YY1(244) * 250 / maxY1) > 0 Or CInt(YY1(245) * 250 / maxY1) > 0 Or CInt(YY1(246) * 250 / maxY1) > 0 Or CInt(YY1(247) * 250 / maxY1) > 0 Or CInt(YY1(248) * 250 / maxY1) > 0 Or CInt(YY1(249) * 250 / maxY1) > 0 Or CInt(YY1(250) * 250 / maxY1) > 0 Then
                LabelAt.Visible = False  'ok
            End If

        End If
        ' Mode 3 centres the curve on a value adjusted by XBar, on an x axis a hundred times finer
        ' than mode 1.
        If RadioButton3.Checked = True Then
            HScrollBar1.Maximum = 30900
            HScrollBar1.Minimum = -10000

            presamSu = 0
            ' Example: kansokuheikinBar2 = 50, KyoBunsanBar = 20, heihouwaBar = 100, XBar = 60 and
            ' kansokuheikinBar = 55 give 50 + 0.2 × 5 = 51.
            heikin = kansokuheikinBar2.Value + (KyoBunsanBar.Value / heihouwaBar.Value) * (XBar.Value - kansokuheikinBar.Value)
            ' In this mode the axis value is HS / 100 with a half-width of 1: HS = 500 shows 4, 5
            ' and 6.
            Labelmid.Text = (HS / 100).ToString
            Labelright.Text = ((HS + 100) / 100).ToString
            Labelleft.Text = ((HS - 100) / 100).ToString

            ' jiyuDo is one higher here than in the other modes. A sample size of 2 still makes
            ' jigohasu, and therefore ramuda1, zero.
            jiyuDo = sampleSu - 1
            LabelatoJiyu1.Text = jiyuDo.ToString

            ' NumericUpDown1.Value is Decimal, so the first product is computed in Decimal, and a
            ' value of 0 throws DivideByZeroException at 1 / NumericUpDown1.Value. 1 /
            ' keisanBar1.Value divides two whole numbers with VB's / operator, giving a Double
            ' that is infinite when the bar is 0. 1 / (1 + 1 / n) equals n / (n + 1). Example: n =
            ' 10 and keisanBar1 = 40 give 8 × 10 / 11 / 40 ≈ 0.182.
            Dim jigohasu As Double = ((NumericUpDown1.Value - 2) * (1 / (1 + 1 / NumericUpDown1.Value))) * (1 / keisanBar1.Value)
            ' Continuing the example with n = 10, heihouwaBar = 100 and XBar − kansokuheikinBar =
            ' 5: 9 × (1 + 7.27 / 100 × 25) ≈ 9 × 2.82 ≈ 25.4. So ramuda1 ≈ 0.182 / 25.4 ≈ 0.0072.
            ' The divisor grows with the squared distance of XBar from kansokuheikinBar.
            Dim jigodenominator As Double = (NumericUpDown1.Value - 1) * (1 + ((NumericUpDown1.Value - 2) * (1 / (1 + 1 / NumericUpDown1.Value))) * (1 / heihouwaBar.Value) * (XBar.Value - kansokuheikinBar.Value) * (XBar.Value - kansokuheikinBar.Value))
            ramuda1 = jigohasu / jigodenominator
            ' This is the same expression as heikin above, so the label and the curve centre must
            ' be changed together.
            LabelKakushin.Text = (kansokuheikinBar2.Value + (KyoBunsanBar.Value / heihouwaBar.Value) * (XBar.Value - kansokuheikinBar.Value)).ToString
            LabelKakushin2.Text = (t(jiyuDo) * (ramuda1 ^ 0.5)).ToString

            For I = 0 To 250
                YY1(I) = gmGM(jiyuDo) / (jiyuDo * PI * ramuda1) ^ 0.5 * (1 + (0.008 * I + (HS - 100) / 100 - heikin) * (0.008 * I + (HS - 100) / 100 - heikin) / (jiyuDo * ramuda1)) ^ (-1 * (jiyuDo + 1) / 2)
                maxY1 = gmGM(jiyuDo) / (jiyuDo * PI * ramuda1) ^ 0.5
                X1(I) = 2 * I + 450
                Y1(I) = CInt(YY1(I) / maxY1 * 250) + 50
                Y1(I) = 350 - Y1(I)

            Next I

            jigoMenseki = 0
            For menseki = TrackBarKagen.Value To TrackBarJogen.Value - 1 Step 1
                ' The step width 0.008 matches this mode's grid spacing. An example pair of
                ' neighbouring values 2 and 3 adds 0.008 × 2.5 = 0.02.
                jigoMenseki = jigoMenseki + 0.008 * (YY1(menseki) * 0.5 + YY1(menseki + 1) * 0.5)
            Next
            If jigoMenseki > 1 Then
                jigoMenseki = 1
            End If
            postValue.Text = Math.Round(jigoMenseki, 4).ToString

            Dim g As Graphics = CreateGraphics()
            Dim gPen As New Pen(Color.Gray, 1)
            For I = 0 To 250
                g.DrawLine(gPen, X2(I), Y2(I), X2(I), Y2(I))
            Next
            For ii = 0 To 249
                g.DrawLine(gPen, X1(ii), Y1(ii), X1(ii + 1), Y1(ii + 1))
            Next
            gPen.Dispose()
            g.Dispose()

            ' The bounds are scaled to this mode's axis. TrackBarJogen = 150 with HS = 500 shows
            ' 1.2 + 4 = 5.2, the x of sample 150 on this grid.
            LabelJogen.Text = (TrackBarJogen.Value * 0.008 + (-100 + HScrollBar1.Value) / 100).ToString
            LabelKagen.Text = (TrackBarKagen.Value * 0.008 + (-100 + HScrollBar1.Value) / 100).ToString
            LabelHanniU1.Text = (TrackBarJogen.Value * 0.008 + (-100 + HScrollBar1.Value) / 100).ToString
            LabelHanniL1.Text = (TrackBarKagen.Value * 0.008 + (-100 + HScrollBar1.Value) / 100).ToString
            ' Unlike the other two modes, this test rounds the raw YY1 values, not the heights
            ' scaled by 250 / maxY1. The label therefore appears when every density value for
            ' samples 0 to 249 is 0.5 or less, whatever height the curve is drawn at.
            If CInt(YY1(0)) = 0 And CInt(YY1(1)) = 0 And CInt(YY1(2)) = 0 And CInt(YY1(3)) = 0 And CInt(YY1(4)) = 0 And CInt(YY1(5)) = 0 And CInt(YY1(6)) = 0 And CInt(YY1(7)) = 0 And CInt(YY1(8)) = 0 And CInt(YY1(9)) = 0 And CInt(YY1(10)) = 0 And CInt(YY1(11)) = 0 And CInt(YY1(12)) = 0 And CInt(YY1(13)) = 0 And CInt(YY1(14)) = 0 And CInt(YY1(15)) = 0 And CInt(YY1(16)) = 0 And CInt(YY1(17)) = 0 And CInt(YY1(18)) = 0 And CInt(YY1(19)) = 0 And CInt(YY1(20)) = 0 And CInt(YY1(21)) = 0 And CInt(YY1(22)) = 0 And CInt(YY1(23)) = 0 And CInt(YY1(24)) = 0 And CInt(YY1(25)) = 0 And CInt(YY1(26)) = 0 And CInt(YY1(27)) = 0 And CInt(YY1(28)) = 0 And CInt(YY1(29)) = 0 And CInt(YY1(30)) = 0 And CInt(YY1(31)) = 0 And CInt(YY1(32)) = 0 And CInt(YY1(33)) = 0 And CInt(YY1(34)) = 0 And CInt(YY1(35)) = 0 And CInt(YY1(36)) = 0 And CInt(YY1(37)) = 0 And CInt(YY1(38)) = 0 And CInt(YY1(39)) = 0 And CInt(YY1(40)) = 0 And CInt(YY1(41)) = 0 And CInt(YY1(42)) = 0 And CInt(YY1(43)) = 0 And CInt(YY1(44)) = 0 And CInt(YY1(45)) = 0 And CInt(YY1(46)) = 0 And CInt(YY1(47)) = 0 And CInt(YY1(48)) = 0 And CInt(YY1(49)) = 0 And CInt(YY1(50)) = 0 And CInt(YY1(51)) = 0 And CInt(YY1(52)) = 0 And CInt(YY1(53)) = 0 And CInt(YY1(54)) = 0 And CInt(YY1(55)) = 0 And CInt(YY1(56)) = 0 And CInt(YY1(57)) = 0 And CInt(YY1(58)) = 0 And CInt(YY1(59)) = 0 And CInt(YY1(60)) = 0 And CInt(YY1(61)) = 0 And CInt(YY1(62)) = 0 And CInt(YY1(63)) = 0 And CInt(YY1(64)) = 0 And CInt(YY1(65)) = 0 And CInt(YY1(66)) = 0 And CInt(YY1(67)) = 0 And CInt(YY1(68)) = 0 And CInt(YY1(69)) = 0 And CInt(YY1(70)) = 0 And CInt(YY1(71)) = 0 And CInt(YY1(72)) = 0 And CInt(YY1(73)) = 0 And CInt(YY1(74)) = 0 And CInt(YY1(75)) = 0 And CInt(YY1(76)) = 0 And CInt(YY1(77)) = 0 And CInt(YY1(78)) = 0 And CInt(YY1(79)) = 0 And CInt(YY1(80)) = 0 And CInt(YY1(81)) = 0 And CInt(YY1(82)) = 0 And CInt(YY1(83)) = 0 And CInt(YY1(84)) = 0 And CInt(YY1(85)) = 0 And CInt(YY1(86)) = 0 And CInt(YY1(87)) = 0 And CInt(YY1(88)) = 0 And CInt(YY1(89)) = 0 And CInt(YY1(90)) = 0 And CInt(YY1(91)) = 0 And CInt(YY1(92)) = 0 And CInt(YY1(93)) = 0 And CInt(YY1(94)) = 0 And CInt(YY1(95)) = 0 And CInt(YY1(96)) = 0 And CInt(YY1(97)) = 0 And CInt(YY1(98)) = 0 And CInt(YY1(99)) = 0 And CInt(YY1(100)) = 0 And CInt(YY1(101)) = 0 And CInt(YY1(102)) = 0 And CInt(YY1(103)) = 0 And CInt(YY1(104)) = 0 And CInt(YY1(105)) = 0 And CInt(YY1(106)) = 0 And CInt(YY1(107)) = 0 And CInt(YY1(108)) = 0 And CInt(YY1(109)) = 0 And CInt(YY1(110)) = 0 And CInt(YY1(111)) = 0 And CInt(YY1(112)) = 0 And CInt(YY1(113)) = 0 And CInt(YY1(114)) = 0 And CInt(YY1(115)) = 0 And CInt(YY1(116)) = 0 And CInt(YY1(117)) = 0 And CInt(YY1(118)) = 0 And CInt(YY1(119)) = 0 And CInt(YY1(120)) = 0 And CInt(YY1(121)) = 0 And CInt(YY1(122)) = 0 And CInt(YY1(123)) = 0 And CInt(YY1(124)) = 0 And CInt(YY1(125)) = 0 And CInt(YY1(126)) = 0 And CInt(YY1(127)) = 0 And CInt(YY1(128)) = 0 And CInt(YY1(129)) = 0 And CInt(YY1(130)) = 0 And CInt(YY1(131)) = 0 And CInt(YY1(132)) = 0 And CInt(YY1(133)) = 0 And CInt(YY1(134)) = 0 And CInt(YY1(135)) = 0 And CInt(YY1(136)) = 0 And CInt(YY1(137)) = 0 And CInt(YY1(138)) = 0 And CInt(YY1(139)) = 0 And CInt(YY1(140)) = 0 And CInt(YY1(141)) = 0 And CInt(YY1(142)) = 0 And CInt(YY1(143)) = 0 And CInt(YY1(144)) = 0 And CInt(YY1(145)) = 0 And CInt(YY1(146)) = 0 And CInt(YY1(147)) = 0 And CInt(YY1(148)) = 0 And CInt(YY1(149)) = 0 And CInt(YY1(150)) = 0 And CInt(YY1(151)) = 0 And CInt(YY1(152)) = 0 And CInt(YY1(153)) = 0 And CInt(YY1(154)) = 0 And CInt(YY1(155)) = 0 And CInt(YY1(156)) = 0 And CInt(YY1(157)) = 0 And CInt(YY1(158)) = 0 And CInt(YY1(159)) = 0 And CInt(YY1(160)) = 0 And CInt(YY1(161)) = 0 And CInt(YY1(162)) = 0 And CInt(YY1(163)) = 0 And CInt(YY1(164)) = 0 And CInt(YY1(165)) = 0 And CInt(YY1(166)) = 0 And CInt(YY1(167)) = 0 And CInt(YY1(168)) = 0 And CInt(YY1(169)) = 0 And CInt(YY1(170)) = 0 And CInt(YY1(171)) = 0 And CInt(YY1(172)) = 0 And CInt(YY1(173)) = 0 And CInt(YY1(174)) = 0 And CInt(YY1(175)) = 0 And CInt(YY1(176)) = 0 And CInt(YY1(177)) = 0 And CInt(YY1(178)) = 0 And CInt(YY1(179)) = 0 And CInt(YY1(180)) = 0 And CInt(YY1(181)) = 0 And CInt(YY1(182)) = 0 And CInt(YY1(183)) = 0 And CInt(YY1(184)) = 0 And CInt(YY1(185)) = 0 And CInt(YY1(186)) = 0 And CInt(YY1(187)) = 0 And CInt(YY1(188)) = 0 And CInt(YY1(189)) = 0 And CInt(YY1(190)) = 0 And CInt(YY1(191)) = 0 And CInt(YY1(192)) = 0 And CInt(YY1(193)) = 0 And CInt(YY1(194)) = 0 And CInt(YY1(195)) = 0 And CInt(YY1(196)) = 0 And CInt(YY1(197)) = 0 And CInt(YY1(198)) = 0 And CInt(YY1(199)) = 0 And CInt(YY1(200)) = 0 And CInt(YY1(201)) = 0 And CInt(YY1(202)) = 0 And CInt(YY1(203)) = 0 And CInt(YY1(204)) = 0 And CInt(YY1(205)) = 0 And CInt(YY1(206)) = 0 And CInt(YY1(207)) = 0 And CInt(YY1(208)) = 0 And CInt(YY1(209)) = 0 And CInt(YY1(210)) = 0 And CInt(YY1(211)) = 0 And CInt(YY1(212)) = 0 And CInt(YY1(213)) = 0 And CInt(YY1(214)) = 0 And CInt(YY1(215)) = 0 And CInt(YY1(216)) = 0 And CInt(YY1(217)) = 0 And CInt(YY1(218)) = 0 And CInt(YY1(219)) = 0 And CInt(YY1(220)) = 0 And CInt(YY1(221)) = 0 And CInt(YY1(222)) = 0 And CInt(YY1(223)) = 0 And CInt(YY1(224)) = 0 And CInt(YY1(225)) = 0 And CInt(YY1(226)) = 0 And CInt(YY1(227)) = 0 And CInt(YY1(228)) = 0 And CInt(YY1(229)) = 0 And CInt(YY1(230)) = 0 And CInt(YY1(231)) = 0 And CInt(YY1(232)) = 0 And CInt(YY1(233)) = 0 And CInt(YY1(234)) = 0 And CInt(YY1(235)) = 0 And CInt(YY1(236)) = 0 And CInt(YY1(237)) = 0 And CInt(YY1(238)) = 0 And CInt(YY1(239)) = 0 And CInt(YY1(240)) = 0 And CInt(YY1(241)) = 0 And CInt(YY1(242)) = 0 And CInt(YY1(243)) = 0 And CInt(YY1(244)) = 0 And CInt(YY1(245)) = 0 And CInt(YY1(246)) = 0 And CInt(YY1(247)) = 0 And CInt(YY1(248)) = 0 And CInt(YY1(249)) = 0 Then
                LabelAt.Visible = True  'ok
            End If
            ' This test covers the same samples, 0 to 249, as the one above. Because it runs
            ' second, it sets the final visibility whenever any raw value rounds above zero.
            If CInt(YY1(0)) > 0 Or CInt(YY1(1)) > 0 Or CInt(YY1(2)) > 0 Or CInt(YY1(3)) > 0 Or CInt(YY1(4)) > 0 Or CInt(YY1(5)) > 0 Or CInt(YY1(6)) > 0 Or CInt(YY1(7)) > 0 Or CInt(YY1(8)) > 0 Or CInt(YY1(9)) > 0 Or CInt(YY1(10)) > 0 Or CInt(YY1(11)) > 0 Or CInt(YY1(12)) > 0 Or CInt(YY1(13)) > 0 Or CInt(YY1(14)) > 0 Or CInt(YY1(15)) > 0 Or CInt(YY1(16)) > 0 Or CInt(YY1(17)) > 0 Or CInt(YY1(18)) > 0 Or CInt(YY1(19)) > 0 Or CInt(YY1(20)) > 0 Or CInt(YY1(21)) > 0 Or CInt(YY1(22)) > 0 Or CInt(YY1(23)) > 0 Or CInt(YY1(24)) > 0 Or CInt(YY1(25)) > 0 Or CInt(YY1(26)) > 0 Or CInt(YY1(27)) > 0 Or CInt(YY1(28)) > 0 Or CInt(YY1(29)) > 0 Or CInt(YY1(30)) > 0 Or CInt(YY1(31)) > 0 Or CInt(YY1(32)) > 0 Or CInt(YY1(33)) > 0 Or CInt(YY1(34)) > 0 Or CInt(YY1(35)) > 0 Or CInt(YY1(36)) > 0 Or CInt(YY1(37)) > 0 Or CInt(YY1(38)) > 0 Or CInt(YY1(39)) > 0 Or CInt(YY1(40)) > 0 Or CInt(YY1(41)) > 0 Or CInt(YY1(42)) > 0 Or CInt(YY1(43)) > 0 Or CInt(YY1(44)) > 0 Or CInt(YY1(45)) > 0 Or CInt(YY1(46)) > 0 Or CInt(YY1(47)) > 0 Or CInt(YY1(48)) > 0 Or CInt(YY1(49)) > 0 Or CInt(YY1(50)) > 0 Or CInt(YY1(51)) > 0 Or CInt(YY1(52)) > 0 Or CInt(YY1(53)) > 0 Or CInt(YY1(54)) > 0 Or CInt(YY1(55)) > 0 Or CInt(YY1(56)) > 0 Or CInt(YY1(57)) > 0 Or CInt(YY1(58)) > 0 Or CInt(YY1(59)) > 0 Or CInt(YY1(60)) > 0 Or CInt(YY1(61)) > 0 Or CInt(YY1(62)) > 0 Or CInt(YY1(63)) > 0 Or CInt(YY1(64)) > 0 Or CInt(YY1(65)) > 0 Or CInt(YY1(66)) > 0 Or CInt(YY1(67)) > 0 Or CInt(YY1(68)) > 0 Or CInt(YY1(69)) > 0 Or CInt(YY1(70)) > 0 Or CInt(YY1(71)) > 0 Or CInt(YY1(72)) > 0 Or CInt(YY1(73)) > 0 Or CInt(YY1(74)) > 0 Or CInt(YY1(75)) > 0 Or CInt(YY1(76)) > 0 Or CInt(YY1(77)) > 0 Or CInt(YY1(78)) > 0 Or CInt(YY1(79)) > 0 Or CInt(YY1(80)) > 0 Or CInt(YY1(81)) > 0 Or CInt(YY1(82)) > 0 Or CInt(YY1(83)) > 0 Or CInt(YY1(84)) > 0 Or CInt(YY1(85)) > 0 Or CInt(YY1(86)) > 0 Or CInt(YY1(87)) > 0 Or CInt(YY1(88)) > 0 Or CInt(YY1(89)) > 0 Or CInt(YY1(90)) > 0 Or CInt(YY1(91)) > 0 Or CInt(YY1(92)) > 0 Or CInt(YY1(93)) > 0 Or CInt(YY1(94)) > 0 Or CInt(YY1(95)) > 0 Or CInt(YY1(96)) > 0 Or CInt(YY1(97)) > 0 Or CInt(YY1(98)) > 0 Or CInt(YY1(99)) > 0 Or CInt(YY1(100)) > 0 Or CInt(YY1(101)) > 0 Or CInt(YY1(102)) > 0 Or CInt(YY1(103)) > 0 Or CInt(YY1(104)) > 0 Or CInt(YY1(105)) > 0 Or CInt(YY1(106)) > 0 Or CInt(YY1(107)) > 0 Or CInt(YY1(108)) > 0 Or CInt(YY1(109)) > 0 Or CInt(YY1(110)) > 0 Or CInt(YY1(111)) > 0 Or CInt(YY1(112)) > 0 Or CInt(YY1(113)) > 0 Or CInt(YY1(114)) > 0 Or CInt(YY1(115)) > 0 Or CInt(YY1(116)) > 0 Or CInt(YY1(117)) > 0 Or CInt(YY1(118)) > 0 Or CInt(YY1(119)) > 0 Or CInt(YY1(120)) > 0 Or CInt(YY1(121)) > 0 Or CInt(YY1(122)) > 0 Or CInt(YY1(123)) > 0 Or CInt(YY1(124)) > 0 Or CInt(YY1(125)) > 0 Or CInt(YY1(126)) > 0 Or CInt(YY1(127)) > 0 Or CInt(YY1(128)) > 0 Or CInt(YY1(129)) > 0 Or CInt(YY1(130)) > 0 Or CInt(YY1(131)) > 0 Or CInt(YY1(132)) > 0 Or CInt(YY1(133)) > 0 Or CInt(YY1(134)) > 0 Or CInt(YY1(135)) > 0 Or CInt(YY1(136)) > 0 Or CInt(YY1(137)) > 0 Or CInt(YY1(138)) > 0 Or CInt(YY1(139)) > 0 Or CInt(YY1(140)) > 0 Or CInt(YY1(141)) > 0 Or CInt(YY1(142)) > 0 Or CInt(YY1(143)) > 0 Or CInt(YY1(144)) > 0 Or CInt(YY1(145)) > 0 Or CInt(YY1(146)) > 0 Or CInt(YY1(147)) > 0 Or CInt(YY1(148)) > 0 Or CInt(YY1(149)) > 0 Or CInt(YY1(150)) > 0 Or CInt(YY1(151)) > 0 Or CInt(YY1(152)) > 0 Or CInt(YY1(153)) > 0 Or CInt(YY1(154)) > 0 Or CInt(YY1(155)) > 0 Or CInt(YY1(156)) > 0 Or CInt(YY1(157)) > 0 Or CInt(YY1(158)) > 0 Or CInt(YY1(159)) > 0 Or CInt(YY1(160)) > 0 Or CInt(YY1(161)) > 0 Or CInt(YY1(162)) > 0 Or CInt(YY1(163)) > 0 Or CInt(YY1(164)) > 0 Or CInt(YY1(165)) > 0 Or CInt(YY1(166)) > 0 Or CInt(YY1(167)) > 0 Or CInt(YY1(168)) > 0 Or CInt(YY1(169)) > 0 Or CInt(YY1(170)) > 0 Or CInt(YY1(171)) > 0 Or CInt(YY1(172)) > 0 Or CInt(YY1(173)) > 0 Or CInt(YY1(174)) > 0 Or CInt(YY1(175)) > 0 Or CInt(YY1(176)) > 0 Or CInt(YY1(177)) > 0 Or CInt(YY1(178)) > 0 Or CInt(YY1(179)) > 0 Or CInt(YY1(180)) > 0 Or CInt(YY1(181)) > 0 Or CInt(YY1(182)) > 0 Or CInt(YY1(183)) > 0 Or CInt(YY1(184)) > 0 Or CInt(YY1(185)) > 0 Or CInt(YY1(186)) > 0 Or CInt(YY1(187)) > 0 Or CInt(YY1(188)) > 0 Or CInt(YY1(189)) > 0 Or CInt(YY1(190)) > 0 Or CInt(YY1(191)) > 0 Or CInt(YY1(192)) > 0 Or CInt(YY1(193)) > 0 Or CInt(YY1(194)) > 0 Or CInt(YY1(195)) > 0 Or CInt(YY1(196)) > 0 Or CInt(YY1(197)) > 0 Or CInt(YY1(198)) > 0 Or CInt(YY1(199)) > 0 Or CInt(YY1(200)) > 0 Or CInt(YY1(201)) > 0 Or CInt(YY1(202)) > 0 Or CInt(YY1(203)) > 0 Or CInt(YY1(204)) > 0 Or CInt(YY1(205)) > 0 Or CInt(YY1(206)) > 0 Or CInt(YY1(207)) > 0 Or CInt(YY1(208)) > 0 Or CInt(YY1(209)) > 0 Or CInt(YY1(210)) > 0 Or CInt(YY1(211)) > 0 Or CInt(YY1(212)) > 0 Or CInt(YY1(213)) > 0 Or CInt(YY1(214)) > 0 Or CInt(YY1(215)) > 0 Or CInt(YY1(216)) > 0 Or CInt(YY1(217)) > 0 Or CInt(YY1(218)) > 0 Or CInt(YY1(219)) > 0 Or CInt(YY1(220)) > 0 Or CInt(YY1(221)) > 0 Or CInt(YY1(222)) > 0 Or CInt(YY1(223)) > 0 Or CInt(YY1(224)) > 0 Or CInt(YY1(225)) > 0 Or CInt(YY1(226)) > 0 Or CInt(YY1(227)) > 0 Or CInt(YY1(228)) > 0 Or CInt(YY1(229)) > 0 Or CInt(YY1(230)) > 0 Or CInt(YY1(231)) > 0 Or CInt(YY1(232)) > 0 Or CInt(YY1(233)) > 0 Or CInt(YY1(234)) > 0 Or CInt(YY1(235)) > 0 Or CInt(YY1(236)) > 0 Or CInt(YY1(237)) > 0 Or CInt(YY1(238)) > 0 Or CInt(YY1(239)) > 0 Or CInt(YY1(240)) > 0 Or CInt(YY1(241)) > 0 Or CInt(YY1(242)) > 0 Or CInt(YY1(243)) > 0 Or CInt(YY1(244)) > 0 Or CInt(YY1(245)) > 0 Or CInt(YY1(246)) > 0 Or CInt(YY1(247)) > 0 Or CInt(YY1(248)) > 0 Or CInt(YY1(249)) > 0 Then
                LabelAt.Visible = False  'ok
            End If

        End If
        gPen1.Dispose()
        gPen2.Dispose()
        gPen3.Dispose()
        g1.Dispose()
        g2.Dispose()
        g3.Dispose()
    End Sub


End Class
