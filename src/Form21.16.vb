Imports System.Math
Imports System.Console
Imports System.Drawing.Drawing2D

Partial Public Class Form21     '蜈ｬ髢狗ｴ
    Inherits System.Windows.Forms.Form

    'КNo.2
    Private Sub keisanBar1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles keisanBar1.ValueChanged
        ' Refresh invalidates and redraws the form and its child controls at once, before the
        ' notice's visibility is decided below.
        Refresh()
        ' CInt rounds half to even, so any element from -0.5 to 0.5 counts as zero (0.5 gives 0,
        ' 1.5 gives 2). VB's And does not short-circuit, so all 250 elements are converted every
        ' time. A NaN or a value outside the Int32 range throws OverflowException here.
        If CInt(yY1(0)) = 0 And CInt(yY1(1)) = 0 And CInt(yY1(2)) = 0 And CInt(yY1(3)) = 0 And CInt(yY1(4)) = 0 And CInt(yY1(5)) = 0 And CInt(yY1(6)) = 0 And CInt(yY1(7)) = 0 And CInt(yY1(8)) = 0 And CInt(yY1(9)) = 0 And CInt(yY1(10)) = 0 And CInt(yY1(11)) = 0 And CInt(yY1(12)) = 0 And CInt(yY1(13)) = 0 And CInt(yY1(14)) = 0 And CInt(yY1(15)) = 0 And CInt(yY1(16)) = 0 And CInt(yY1(17)) = 0 And CInt(yY1(18)) = 0 And CInt(yY1(19)) = 0 And CInt(yY1(20)) = 0 And CInt(yY1(21)) = 0 And CInt(yY1(22)) = 0 And CInt(yY1(23)) = 0 And CInt(yY1(24)) = 0 And CInt(yY1(25)) = 0 And CInt(yY1(26)) = 0 And CInt(yY1(27)) = 0 And CInt(yY1(28)) = 0 And CInt(yY1(29)) = 0 And CInt(yY1(30)) = 0 And CInt(yY1(31)) = 0 And CInt(yY1(32)) = 0 And CInt(yY1(33)) = 0 And CInt(yY1(34)) = 0 And CInt(yY1(35)) = 0 And CInt(yY1(36)) = 0 And CInt(yY1(37)) = 0 And CInt(yY1(38)) = 0 And CInt(yY1(39)) = 0 And CInt(yY1(40)) = 0 And CInt(yY1(41)) = 0 And CInt(yY1(42)) = 0 And CInt(yY1(43)) = 0 And CInt(yY1(44)) = 0 And CInt(yY1(45)) = 0 And CInt(yY1(46)) = 0 And CInt(yY1(47)) = 0 And CInt(yY1(48)) = 0 And CInt(yY1(49)) = 0 And CInt(yY1(50)) = 0 And CInt(yY1(51)) = 0 And CInt(yY1(52)) = 0 And CInt(yY1(53)) = 0 And CInt(yY1(54)) = 0 And CInt(yY1(55)) = 0 And CInt(yY1(56)) = 0 And CInt(yY1(57)) = 0 And CInt(yY1(58)) = 0 And CInt(yY1(59)) = 0 And CInt(yY1(60)) = 0 And CInt(yY1(61)) = 0 And CInt(yY1(62)) = 0 And CInt(yY1(63)) = 0 And CInt(yY1(64)) = 0 And CInt(yY1(65)) = 0 And CInt(yY1(66)) = 0 And CInt(yY1(67)) = 0 And CInt(yY1(68)) = 0 And CInt(yY1(69)) = 0 And CInt(yY1(70)) = 0 And CInt(yY1(71)) = 0 And CInt(yY1(72)) = 0 And CInt(yY1(73)) = 0 And CInt(yY1(74)) = 0 And CInt(yY1(75)) = 0 And CInt(yY1(76)) = 0 And CInt(yY1(77)) = 0 And CInt(yY1(78)) = 0 And CInt(yY1(79)) = 0 And CInt(yY1(80)) = 0 And CInt(yY1(81)) = 0 And CInt(yY1(82)) = 0 And CInt(yY1(83)) = 0 And CInt(yY1(84)) = 0 And CInt(yY1(85)) = 0 And CInt(yY1(86)) = 0 And CInt(yY1(87)) = 0 And CInt(yY1(88)) = 0 And CInt(yY1(89)) = 0 And CInt(yY1(90)) = 0 And CInt(yY1(91)) = 0 And CInt(yY1(92)) = 0 And CInt(yY1(93)) = 0 And CInt(yY1(94)) = 0 And CInt(yY1(95)) = 0 And CInt(yY1(96)) = 0 And CInt(yY1(97)) = 0 And CInt(yY1(98)) = 0 And CInt(yY1(99)) = 0 And CInt(yY1(100)) = 0 And CInt(yY1(101)) = 0 And CInt(yY1(102)) = 0 And CInt(yY1(103)) = 0 And CInt(yY1(104)) = 0 And CInt(yY1(105)) = 0 And CInt(yY1(106)) = 0 And CInt(yY1(107)) = 0 And CInt(yY1(108)) = 0 And CInt(yY1(109)) = 0 And CInt(yY1(110)) = 0 And CInt(yY1(111)) = 0 And CInt(yY1(112)) = 0 And CInt(yY1(113)) = 0 And CInt(yY1(114)) = 0 And CInt(yY1(115)) = 0 And CInt(yY1(116)) = 0 And CInt(yY1(117)) = 0 And CInt(yY1(118)) = 0 And CInt(yY1(119)) = 0 And CInt(yY1(120)) = 0 And CInt(yY1(121)) = 0 And CInt(yY1(122)) = 0 And CInt(yY1(123)) = 0 And CInt(yY1(124)) = 0 And CInt(yY1(125)) = 0 And CInt(yY1(126)) = 0 And CInt(yY1(127)) = 0 And CInt(yY1(128)) = 0 And CInt(yY1(129)) = 0 And CInt(yY1(130)) = 0 And CInt(yY1(131)) = 0 And CInt(yY1(132)) = 0 And CInt(yY1(133)) = 0 And CInt(yY1(134)) = 0 And CInt(yY1(135)) = 0 And CInt(yY1(136)) = 0 And CInt(yY1(137)) = 0 And CInt(yY1(138)) = 0 And CInt(yY1(139)) = 0 And CInt(yY1(140)) = 0 And CInt(yY1(141)) = 0 And CInt(yY1(142)) = 0 And CInt(yY1(143)) = 0 And CInt(yY1(144)) = 0 And CInt(yY1(145)) = 0 And CInt(yY1(146)) = 0 And CInt(yY1(147)) = 0 And CInt(yY1(148)) = 0 And CInt(yY1(149)) = 0 And CInt(yY1(150)) = 0 And CInt(yY1(151)) = 0 And CInt(yY1(152)) = 0 And CInt(yY1(153)) = 0 And CInt(yY1(154)) = 0 And CInt(yY1(155)) = 0 And CInt(yY1(156)) = 0 And CInt(yY1(157)) = 0 And CInt(yY1(158)) = 0 And CInt(yY1(159)) = 0 And CInt(yY1(160)) = 0 And CInt(yY1(161)) = 0 And CInt(yY1(162)) = 0 And CInt(yY1(163)) = 0 And CInt(yY1(164)) = 0 And CInt(yY1(165)) = 0 And CInt(yY1(166)) = 0 And CInt(yY1(167)) = 0 And CInt(yY1(168)) = 0 And CInt(yY1(169)) = 0 And CInt(yY1(170)) = 0 And CInt(yY1(171)) = 0 And CInt(yY1(172)) = 0 And CInt(yY1(173)) = 0 And CInt(yY1(174)) = 0 And CInt(yY1(175)) = 0 And CInt(yY1(176)) = 0 And CInt(yY1(177)) = 0 And CInt(yY1(178)) = 0 And CInt(yY1(179)) = 0 And CInt(yY1(180)) = 0 And CInt(yY1(181)) = 0 And CInt(yY1(182)) = 0 And CInt(yY1(183)) = 0 And CInt(yY1(184)) = 0 And CInt(yY1(185)) = 0 And CInt(yY1(186)) = 0 And CInt(yY1(187)) = 0 And CInt(yY1(188)) = 0 And CInt(yY1(189)) = 0 And CInt(yY1(190)) = 0 And CInt(yY1(191)) = 0 And CInt(yY1(192)) = 0 And CInt(yY1(193)) = 0 And CInt(yY1(194)) = 0 And CInt(yY1(195)) = 0 And CInt(yY1(196)) = 0 And CInt(yY1(197)) = 0 And CInt(yY1(198)) = 0 And CInt(yY1(199)) = 0 And CInt(yY1(200)) = 0 And CInt(yY1(201)) = 0 And CInt(yY1(202)) = 0 And CInt(yY1(203)) = 0 And CInt(yY1(204)) = 0 And CInt(yY1(205)) = 0 And CInt(yY1(206)) = 0 And CInt(yY1(207)) = 0 And CInt(yY1(208)) = 0 And CInt(yY1(209)) = 0 And CInt(yY1(210)) = 0 And CInt(yY1(211)) = 0 And CInt(yY1(212)) = 0 And CInt(yY1(213)) = 0 And CInt(yY1(214)) = 0 And CInt(yY1(215)) = 0 And CInt(yY1(216)) = 0 And CInt(yY1(217)) = 0 And CInt(yY1(218)) = 0 And CInt(yY1(219)) = 0 And CInt(yY1(220)) = 0 And CInt(yY1(221)) = 0 And CInt(yY1(222)) = 0 And CInt(yY1(223)) = 0 And CInt(yY1(224)) = 0 And CInt(yY1(225)) = 0 And CInt(yY1(226)) = 0 And CInt(yY1(227)) = 0 And CInt(yY1(228)) = 0 And CInt(yY1(229)) = 0 And CInt(yY1(230)) = 0 And CInt(yY1(231)) = 0 And CInt(yY1(232)) = 0 And CInt(yY1(233)) = 0 And CInt(yY1(234)) = 0 And CInt(yY1(235)) = 0 And CInt(yY1(236)) = 0 And CInt(yY1(237)) = 0 And CInt(yY1(238)) = 0 And CInt(yY1(239)) = 0 And CInt(yY1(240)) = 0 And CInt(yY1(241)) = 0 And CInt(yY1(242)) = 0 And CInt(yY1(243)) = 0 And CInt(yY1(244)) = 0 And CInt(yY1(245)) = 0 And CInt(yY1(246)) = 0 And CInt(yY1(247)) = 0 And CInt(yY1(248)) = 0 And CInt(yY1(249)) = 0 Then
            LabelAt.Visible = True
        End If
        ' Or is not short-circuit either. The notice is hidden only when some element rounds above
        ' zero. If every element rounds to zero or below and at least one is negative (say -3),
        ' neither branch runs and LabelAt keeps its previous visibility.
        If CInt(yY1(0)) > 0 Or CInt(yY1(1)) > 0 Or CInt(yY1(2)) > 0 Or CInt(yY1(3)) > 0 Or CInt(yY1(4)) > 0 Or CInt(yY1(5)) > 0 Or CInt(yY1(6)) > 0 Or CInt(yY1(7)) > 0 Or CInt(yY1(8)) > 0 Or CInt(yY1(9)) > 0 Or CInt(yY1(10)) > 0 Or CInt(yY1(11)) > 0 Or CInt(yY1(12)) > 0 Or CInt(yY1(13)) > 0 Or CInt(yY1(14)) > 0 Or CInt(yY1(15)) > 0 Or CInt(yY1(16)) > 0 Or CInt(yY1(17)) > 0 Or CInt(yY1(18)) > 0 Or CInt(yY1(19)) > 0 Or CInt(yY1(20)) > 0 Or CInt(yY1(21)) > 0 Or CInt(yY1(22)) > 0 Or CInt(yY1(23)) > 0 Or CInt(yY1(24)) > 0 Or CInt(yY1(25)) > 0 Or CInt(yY1(26)) > 0 Or CInt(yY1(27)) > 0 Or CInt(yY1(28)) > 0 Or CInt(yY1(29)) > 0 Or CInt(yY1(30)) > 0 Or CInt(yY1(31)) > 0 Or CInt(yY1(32)) > 0 Or CInt(yY1(33)) > 0 Or CInt(yY1(34)) > 0 Or CInt(yY1(35)) > 0 Or CInt(yY1(36)) > 0 Or CInt(yY1(37)) > 0 Or CInt(yY1(38)) > 0 Or CInt(yY1(39)) > 0 Or CInt(yY1(40)) > 0 Or CInt(yY1(41)) > 0 Or CInt(yY1(42)) > 0 Or CInt(yY1(43)) > 0 Or CInt(yY1(44)) > 0 Or CInt(yY1(45)) > 0 Or CInt(yY1(46)) > 0 Or CInt(yY1(47)) > 0 Or CInt(yY1(48)) > 0 Or CInt(yY1(49)) > 0 Or CInt(yY1(50)) > 0 Or CInt(yY1(51)) > 0 Or CInt(yY1(52)) > 0 Or CInt(yY1(53)) > 0 Or CInt(yY1(54)) > 0 Or CInt(yY1(55)) > 0 Or CInt(yY1(56)) > 0 Or CInt(yY1(57)) > 0 Or CInt(yY1(58)) > 0 Or CInt(yY1(59)) > 0 Or CInt(yY1(60)) > 0 Or CInt(yY1(61)) > 0 Or CInt(yY1(62)) > 0 Or CInt(yY1(63)) > 0 Or CInt(yY1(64)) > 0 Or CInt(yY1(65)) > 0 Or CInt(yY1(66)) > 0 Or CInt(yY1(67)) > 0 Or CInt(yY1(68)) > 0 Or CInt(yY1(69)) > 0 Or CInt(yY1(70)) > 0 Or CInt(yY1(71)) > 0 Or CInt(yY1(72)) > 0 Or CInt(yY1(73)) > 0 Or CInt(yY1(74)) > 0 Or CInt(yY1(75)) > 0 Or CInt(yY1(76)) > 0 Or CInt(yY1(77)) > 0 Or CInt(yY1(78)) > 0 Or CInt(yY1(79)) > 0 Or CInt(yY1(80)) > 0 Or CInt(yY1(81)) > 0 Or CInt(yY1(82)) > 0 Or CInt(yY1(83)) > 0 Or CInt(yY1(84)) > 0 Or CInt(yY1(85)) > 0 Or CInt(yY1(86)) > 0 Or CInt(yY1(87)) > 0 Or CInt(yY1(88)) > 0 Or CInt(yY1(89)) > 0 Or CInt(yY1(90)) > 0 Or CInt(yY1(91)) > 0 Or CInt(yY1(92)) > 0 Or CInt(yY1(93)) > 0 Or CInt(yY1(94)) > 0 Or CInt(yY1(95)) > 0 Or CInt(yY1(96)) > 0 Or CInt(yY1(97)) > 0 Or CInt(yY1(98)) > 0 Or CInt(yY1(99)) > 0 Or CInt(yY1(100)) > 0 Or CInt(yY1(101)) > 0 Or CInt(yY1(102)) > 0 Or CInt(yY1(103)) > 0 Or CInt(yY1(104)) > 0 Or CInt(yY1(105)) > 0 Or CInt(yY1(106)) > 0 Or CInt(yY1(107)) > 0 Or CInt(yY1(108)) > 0 Or CInt(yY1(109)) > 0 Or CInt(yY1(110)) > 0 Or CInt(yY1(111)) > 0 Or CInt(yY1(112)) > 0 Or CInt(yY1(113)) > 0 Or CInt(yY1(114)) > 0 Or CInt(yY1(115)) > 0 Or CInt(yY1(116)) > 0 Or CInt(yY1(117)) > 0 Or CInt(yY1(118)) > 0 Or CInt(yY1(119)) > 0 Or CInt(yY1(120)) > 0 Or CInt(yY1(121)) > 0 Or CInt(yY1(122)) > 0 Or CInt(yY1(123)) > 0 Or CInt(yY1(124)) > 0 Or CInt(yY1(125)) > 0 Or CInt(yY1(126)) > 0 Or CInt(yY1(127)) > 0 Or CInt(yY1(128)) > 0 Or CInt(yY1(129)) > 0 Or CInt(yY1(130)) > 0 Or CInt(yY1(131)) > 0 Or CInt(yY1(132)) > 0 Or CInt(yY1(133)) > 0 Or CInt(yY1(134)) > 0 Or CInt(yY1(135)) > 0 Or CInt(yY1(136)) > 0 Or CInt(yY1(137)) > 0 Or CInt(yY1(138)) > 0 Or CInt(yY1(139)) > 0 Or CInt(yY1(140)) > 0 Or CInt(yY1(141)) > 0 Or CInt(yY1(142)) > 0 Or CInt(yY1(143)) > 0 Or CInt(yY1(144)) > 0 Or CInt(yY1(145)) > 0 Or CInt(yY1(146)) > 0 Or CInt(yY1(147)) > 0 Or CInt(yY1(148)) > 0 Or CInt(yY1(149)) > 0 Or CInt(yY1(150)) > 0 Or CInt(yY1(151)) > 0 Or CInt(yY1(152)) > 0 Or CInt(yY1(153)) > 0 Or CInt(yY1(154)) > 0 Or CInt(yY1(155)) > 0 Or CInt(yY1(156)) > 0 Or CInt(yY1(157)) > 0 Or CInt(yY1(158)) > 0 Or CInt(yY1(159)) > 0 Or CInt(yY1(160)) > 0 Or CInt(yY1(161)) > 0 Or CInt(yY1(162)) > 0 Or CInt(yY1(163)) > 0 Or CInt(yY1(164)) > 0 Or CInt(yY1(165)) > 0 Or CInt(yY1(166)) > 0 Or CInt(yY1(167)) > 0 Or CInt(yY1(168)) > 0 Or CInt(yY1(169)) > 0 Or CInt(yY1(170)) > 0 Or CInt(yY1(171)) > 0 Or CInt(yY1(172)) > 0 Or CInt(yY1(173)) > 0 Or CInt(yY1(174)) > 0 Or CInt(yY1(175)) > 0 Or CInt(yY1(176)) > 0 Or CInt(yY1(177)) > 0 Or CInt(yY1(178)) > 0 Or CInt(yY1(179)) > 0 Or CInt(yY1(180)) > 0 Or CInt(yY1(181)) > 0 Or CInt(yY1(182)) > 0 Or CInt(yY1(183)) > 0 Or CInt(yY1(184)) > 0 Or CInt(yY1(185)) > 0 Or CInt(yY1(186)) > 0 Or CInt(yY1(187)) > 0 Or CInt(yY1(188)) > 0 Or CInt(yY1(189)) > 0 Or CInt(yY1(190)) > 0 Or CInt(yY1(191)) > 0 Or CInt(yY1(192)) > 0 Or CInt(yY1(193)) > 0 Or CInt(yY1(194)) > 0 Or CInt(yY1(195)) > 0 Or CInt(yY1(196)) > 0 Or CInt(yY1(197)) > 0 Or CInt(yY1(198)) > 0 Or CInt(yY1(199)) > 0 Or CInt(yY1(200)) > 0 Or CInt(yY1(201)) > 0 Or CInt(yY1(202)) > 0 Or CInt(yY1(203)) > 0 Or CInt(yY1(204)) > 0 Or CInt(yY1(205)) > 0 Or CInt(yY1(206)) > 0 Or CInt(yY1(207)) > 0 Or CInt(yY1(208)) > 0 Or CInt(yY1(209)) > 0 Or CInt(yY1(210)) > 0 Or CInt(yY1(211)) > 0 Or CInt(yY1(212)) > 0 Or CInt(yY1(213)) > 0 Or CInt(yY1(214)) > 0 Or CInt(yY1(215)) > 0 Or CInt(yY1(216)) > 0 Or CInt(yY1(217)) > 0 Or CInt(yY1(218)) > 0 Or CInt(yY1(219)) > 0 Or CInt(yY1(220)) > 0 Or CInt(yY1(221)) > 0 Or CInt(yY1(222)) > 0 Or CInt(yY1(223)) > 0 Or CInt(yY1(224)) > 0 Or CInt(yY1(225)) > 0 Or CInt(yY1(226)) > 0 Or CInt(yY1(227)) > 0 Or CInt(yY1(228)) > 0 Or CInt(yY1(229)) > 0 Or CInt(yY1(230)) > 0 Or CInt(yY1(231)) > 0 Or CInt(yY1(232)) > 0 Or CInt(yY1(233)) > 0 Or CInt(yY1(234)) > 0 Or CInt(yY1(235)) > 0 Or CInt(yY1(236)) > 0 Or CInt(yY1(237)) > 0 Or CInt(yY1(238)) > 0 Or CInt(yY1(239)) > 0 Or CInt(yY1(240)) > 0 Or CInt(yY1(241)) > 0 Or CInt(yY1(242)) > 0 Or CInt(yY1(243)) > 0 Or CInt(yY1(244)) > 0 Or CInt(yY1(245)) > 0 Or CInt(yY1(246)) > 0 Or CInt(yY1(247)) > 0 Or CInt(yY1(248)) > 0 Or CInt(yY1(249)) > 0 Then
            LabelAt.Visible = False
        End If
    End Sub

    '蜈ｨ驛ｨ繝ｪ繧ｻ繝・ヨ
    Private Sub ButtonReSet_Click(sender As Object, e As EventArgs) Handles ButtonReSet.Click

        Refresh()

        ' Checking RadioButton1 in code raises no Click on RadioButton2. That is why the axis
        ' labels are put back to "a" by hand below. Radio buttons in the same container uncheck
        ' each other automatically.
        RadioButton1.Checked = True
        ' A value outside the scroll bar's Minimum to Maximum range throws
        ' ArgumentOutOfRangeException.
        HScrollBar1.Value = 0
        ' Integer literals are turned into label text ("0", "1000", "-100") by implicit
        ' conversion, which needs Option Strict Off. The labels are written directly because
        ' assigning a Value equal to the current one raises no ValueChanged. In that case this
        ' text is the only update the label gets.
        Labelkansokuheikin.Text = (0)
        Labelkansokuheikin2.Text = (0)
        Labelheihouwa.Text = (1000)
        LabelkyoBunsan.Text = (10)
        LabelX.Text = (0)
        LabelHanniL1.Text = (-100)
        LabelHanniU1.Text = (100)
        keisanLabel.Text = (1000)
        LabelKagen.Text = (-100)
        LabelJogen.Text = (100)
        LabelABX1.Text = "a"
        LabelABX2.Text = "a"
        ' Each TrackBar value must lie within that bar's Minimum and Maximum, otherwise an
        ' ArgumentOutOfRangeException stops the reset partway. Everything assigned before the
        ' failing line would stay changed.
        TrackBarJogen.Value = (250)
        TrackBarKagen.Value = (0)
        ' NumericUpDown rejects a value outside its Minimum and Maximum with
        ' ArgumentOutOfRangeException, so 3 must lie within that range.
        NumericUpDown1.Value = (3)
        kansokuheikinBar.Value = (0)
        kansokuheikinBar2.Value = (0)
        ' If the bar was not already at 1000, this raises keisanBar1_ValueChanged. That reads yY1,
        ' so a reset carries the same 250-element precondition.
        keisanBar1.Value = (1000)
        heihouwaBar.Value = (1000)
        KyoBunsanBar.Value = (10)
        XBar.Value = (0)

    End Sub

    Private Sub Label56_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' This handles Click rather than CheckedChanged. It runs on each user click, even when
    ''' RadioButton2 is already checked, and setting Checked from code does not trigger it.
    ''' </summary>
    Private Sub RadioButton2_Click(sender As Object, e As EventArgs) Handles RadioButton2.Click

        Refresh()


        LabelABX1.Text = "b"
        LabelABX2.Text = "b"

    End Sub

End Class
