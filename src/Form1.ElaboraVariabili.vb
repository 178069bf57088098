' Fills numbered slots of the form's shared VarCN array with values computed from the form's text
' boxes, so that other code can read them by index. ElaboraVarModule is one linear pass with no
' return value. Most slots are sums and offsets of text-box values read through Val, or fixed
' constants. Selector text boxes (TextBoxTipo…) choose between alternative formulas. Many slots
' are built from slots filled earlier in the same pass, so the order of statements, not the index
' order, carries the dependencies. Slots that a selector branch skips keep whatever value they
' held before the call.
Option Strict Off
Option Explicit On
Imports System.Math
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
#Region "Variables_elaborate"
	''' <summary>
	''' Val reads only the leading numeric part of each text, so "12abc" gives 12 and empty or
	''' non-numeric text gives 0. A blank box therefore adds nothing to a sum instead of raising an
	''' error.
	''' </summary>
	Sub ElaboraVarModule()

        ' VarCN(602) at the end of the method is derived from this sum, so this line must run
        ' first. Example: boxes 6, 8 and 16 totalling 100 give 140.
        VarCN(500) = Val(TextBox6.Text) + Val(TextBox8.Text) + Val(TextBox16.Text) + 40

        VarCN(501) = 0

        VarCN(502) = 2 + Val(TextBox6.Text) + Val(TextBox8.Text) + Val(TextBox16.Text) + Val(TextBox24.Text) + Val(TextBox32.Text) + Val(TextBox40.Text)

        VarCN(503) = 0

        VarCN(504) = 2 + Val(TextBox6.Text) + Val(TextBox8.Text) + Val(TextBox16.Text) + Val(TextBox27.Text) - Val(TextBox57.Text) + Val(TextBox61.Text) + Val(TextBox57.Text)

        VarCN(505) = 2.24

        VarCN(506) = 2 + Val(TextBox6.Text) + Val(TextBox8.Text) + Val(TextBox16.Text) + Val(TextBox24.Text) + Val(TextBox61.Text)

        VarCN(507) = 2.4

        VarCN(508) = 2 + Val(TextBox6.Text) + Val(TextBox8.Text) + Val(TextBox16.Text)

        VarCN(510) = 2 + Val(TextBox6.Text) + Val(TextBox8.Text) + Val(TextBox16.Text) + Val(TextBox27.Text) + Val(TextBox15.Text)

        VarCN(512) = 750

        VarCN(514) = Val(TextBox27.Text) + Val(TextBox26.Text) / 2 - 70

        VarCN(515) = 2.08

        VarCN(516) = 2 + Val(TextBox6.Text) + Val(TextBox8.Text) + Val(TextBox16.Text) - (Val(TextBox57.Text) - Val(TextBox61.Text))

        VarCN(531) = Val(TextBox5.Text)

        VarCN(532) = 315

        VarCN(533) = 45

        VarCN(534) = 225

        VarCN(551) = Val(TextBox46.Text) + 5

        VarCN(552) = Val(TextBox83.Text)

        VarCN(554) = 0

        VarCN(555) = Val(TextBoxd.Text)

        VarCN(556) = Val(TextBox2.Text)

        VarCN(557) = Val(TextBoxd.Text) - 0.4

        VarCN(558) = Val(TextBox3.Text) - (Val(TextBoxd.Text) - Val(TextBox1.Text)) / 2 - 3

        VarCN(559) = Val(TextBox1.Text)

        ' With Option Strict Off, the text is converted to a number for this comparison. Text that
        ' cannot be converted raises a cast error rather than falling through. Any value other
        ' than 2 or 4 leaves VarCN(560) unchanged from its previous value.
        If TextBoxTipoCoduloAnt.Text = 2 Then

            VarCN(560) = Val(TextBox3.Text) - (Val(TextBoxd.Text) - Val(TextBox1.Text)) / 2


        ElseIf TextBoxTipoCoduloAnt.Text = 4 Then

            VarCN(560) = Val(TextBox3.Text)

            ' This overwrites VarCN(556), set above from TextBox2, so the later uses in VarCN(553)
            ' and VarCN(584) see the branch-adjusted value.
            VarCN(556) = Val(TextBox3.Text) - Val(TextBox2.Text)

        End If


        ' The tangent term is rounded to a whole number before it is doubled. Example: d=40,
        ' VarCN(556)=10, angle 30° gives 10·tan30°=5.77, which rounds to 6. With TextBox83=1 the
        ' result is 40−2·(6+1)=26.
        VarCN(553) = Val(TextBoxd.Text) - 2 * (Math.Round(VarCN(556) * Math.Tan(Val(TextBox5.Text) * PI / 180)) + Val(TextBox83.Text))

        VarCN(561) = Val(TextBoxd.Text) + Val(TextBox83.Text)

        VarCN(562) = Val(TextBox3.Text)

        VarCN(564) = Val(TextBox3.Text) + Val(TextBox4.Text)

        VarCN(566) = Val(TextBox3.Text) + Val(TextBox4.Text) + (Val(TextBoxd.Text) - Val(TextBox1.Text)) / 2

        VarCN(567) = "#0"

        VarCN(568) = Val(TextBox6.Text)

        VarCN(570) = Val(TextBox3.Text) + Val(TextBox4.Text) / 2
        VarCN(572) = Val(TextBox3.Text) + Val(TextBox4.Text) + (Val(TextBoxd.Text) - Val(TextBox1.Text)) / 2 + 5

        VarCN(580) = 0

        VarCN(581) = Val(TextBox48.Text) + Val(TextBox83.Text)

        VarCN(582) = Val(TextBox83.Text)

        VarCN(583) = 0

        ' This reads VarCN(556) after the TipoCoduloAnt branch, and VarCN(585) on the next lines
        ' in turn depends on this value.
        VarCN(584) = VarCN(556) - 3

        VarCN(585) = Val(TextBoxd.Text) + 3 - VarCN(584) * 2

        VarCN(586) = Val(TextBox6.Text)

        VarCN(587) = Val(TextBoxd.Text) + 3

        VarCN(590) = Val(TextBox6.Text) + Val(TextBox8.Text)

        VarCN(592) = 7

        ' This must run before the cone block below, whose Else branch copies VarCN(565). If the
        ' selector is neither 1 nor 2, VarCN(565) and VarCN(591) keep their previous values.
        If TextBoxTipoGuidaAnt.Text = 1 Then

            VarCN(565) = Val(TextBox30.Text)
            VarCN(591) = Val(TextBox30.Text) + 3

        ElseIf TextBoxTipoGuidaAnt.Text = 2 Then

            VarCN(565) = Val(TextBox29.Text)
            VarCN(591) = Val(TextBox29.Text) + 3

        End If

        ' This is assigned before the cone block because the Else branch there copies it into
        ' VarCN(574).
        VarCN(576) = Val(TextBox6.Text) + Val(TextBox8.Text)

        '--------------

        If TextBoxTipoConoImb.Text = 1 Then

            ' The tangent offset is rounded to three decimals by scaling by 1000. Example: d=20,
            ' TextBox14=10, angle 5° gives 2·10·0.08749=1.7498, then 1749.8, rounded to 1750,
            ' giving 1.75. The result is 21.75.
            VarCN(563) = Val(TextBoxd.Text) + Math.Round((2 * Val(TextBox14.Text) * Math.Tan(Val(TextBox9.Text) * PI / 180)) * 1000) / 1000

            VarCN(574) = Val(TextBox6.Text) + Val(TextBox14.Text)

        Else

            VarCN(563) = VarCN(565)

            VarCN(574) = VarCN(576)

        End If

        '-----------------

        VarCN(588) = VarCN(574) + 2

        ' VarCN(588) and VarCN(589) depend on whichever cone branch ran, so they must follow it.
        VarCN(589) = VarCN(563) + 3

        ' Together with the next If, this produces two mutually exclusive 0/1 flags: type 3 sets
        ' only VarCN(611), type 1 sets only VarCN(610), and any other type leaves both at 0.
        If TextBoxTipoDentatura.Text = 3 Then

            VarCN(611) = 1

        Else

            VarCN(611) = 0

        End If

        If TextBoxTipoDentatura.Text = 1 Then

            VarCN(610) = 1

        Else

            VarCN(610) = 0

        End If

        '------------------variabili gondola----------
        VarCN(740) = Val(TextBox26.Text) / Val(TextBox56.Text)
        ' The following block builds slots step by step from TextBox30, 56, 57, 60–64 and 67,
        ' often reusing a slot written a few lines earlier. Moving a line above the slot it reads
        ' would pick up a stale value.
        VarCN(741) = Val(TextBox30.Text) - 1.89
        VarCN(742) = 0.28
        VarCN(743) = VarCN(741) - Val(TextBox60.Text) * 2
        VarCN(744) = Val(TextBox67.Text)
        VarCN(745) = Val(TextBox30.Text) + 1.24
        VarCN(746) = VarCN(742) + VarCN(744)
        VarCN(747) = VarCN(745) - Val(TextBox60.Text) * 2
        VarCN(748) = 0
        VarCN(749) = 0
        VarCN(750) = Val(TextBox56.Text)
        ' Math.Round on a Double rounds halves to even, so 12.5 becomes 12. VarCN(761), 781, 801
        ' and 821 all reuse this result.
        VarCN(751) = Math.Round(Val(TextBox30.Text) + 10)
        VarCN(752) = 0
        VarCN(753) = Val(TextBox30.Text) + 0.05
        VarCN(754) = VarCN(742)
        VarCN(755) = VarCN(753) - Val(TextBox62.Text) * 2
        VarCN(757) = Val(TextBox64.Text)
        VarCN(758) = Val(TextBox57.Text)
        VarCN(759) = 0
        VarCN(760) = Val(TextBox27.Text) / Val(TextBox57.Text) + 1
        VarCN(761) = VarCN(751)
        VarCN(762) = 4
        VarCN(763) = Val(TextBox30.Text) + 0.5
        VarCN(764) = 0
        VarCN(765) = Val(TextBox30.Text) - Val(TextBox59.Text) * 2 + 0.5
        VarCN(766) = Val(TextBox61.Text) + 0.31
        VarCN(767) = Val(TextBox30.Text) - Val(TextBox58.Text) * 2 + 0.5
        VarCN(768) = VarCN(766) + 3.44
        VarCN(769) = Val(TextBox30.Text) - (Val(TextBox60.Text) + Val(TextBox58.Text)) * 2 + 0.5
        VarCN(770) = Val(TextBox67.Text) - 0.2
        VarCN(771) = Val(TextBox30.Text) + Val(TextBox64.Text) + 0.4
        VarCN(772) = Val(TextBox67.Text) + Val(TextBox61.Text) + 0.31
        VarCN(773) = 4
        VarCN(774) = VarCN(772) + 2.65
        VarCN(775) = 0
        VarCN(776) = Val(TextBox56.Text) - 0.2
        VarCN(777) = Val(TextBox63.Text)
        VarCN(778) = Val(TextBox56.Text)
        VarCN(779) = 0
        VarCN(780) = VarCN(740)
        VarCN(781) = VarCN(751)
        VarCN(782) = 4
        VarCN(783) = Val(TextBox30.Text) + Val(TextBox64.Text) + 0.4
        VarCN(784) = 0
        VarCN(785) = Val(TextBox30.Text) + Val(TextBox64.Text) - Val(TextBox62.Text) * 2 + 0.31
        VarCN(786) = VarCN(766)
        VarCN(787) = Val(TextBox30.Text) + Val(TextBox64.Text) + 0.31
        VarCN(788) = VarCN(786) + 2.97
        VarCN(790) = Val(TextBox57.Text) - 0.2
        VarCN(791) = VarCN(773)
        VarCN(793) = 0
        VarCN(795) = VarCN(757)
        VarCN(796) = VarCN(758)
        VarCN(797) = 0
        VarCN(798) = VarCN(760)
        VarCN(801) = VarCN(751) - 1
        VarCN(802) = 4
        VarCN(803) = Val(TextBox30.Text)
        VarCN(804) = 0
        VarCN(805) = VarCN(803) - 5.92
        VarCN(806) = Val(TextBox61.Text)
        VarCN(807) = Val(TextBox30.Text) - Val(TextBox62.Text) * 2
        VarCN(808) = VarCN(806) - 0.173
        VarCN(809) = VarCN(807) + 7.042
        VarCN(810) = VarCN(806) + 2.782
        VarCN(811) = Val(TextBox30.Text) + Val(TextBox64.Text)
        VarCN(812) = Val(TextBox57.Text) - 4.307
        VarCN(814) = Val(TextBox57.Text) - 1.709
        VarCN(816) = VarCN(758)
        VarCN(817) = VarCN(757)
        VarCN(818) = VarCN(758)
        VarCN(819) = 0
        VarCN(820) = VarCN(760)
        VarCN(821) = VarCN(751) - 1
        VarCN(822) = 4
        VarCN(823) = Val(TextBox30.Text)
        VarCN(824) = 0
        VarCN(825) = VarCN(823) - 10.13
        VarCN(826) = Val(TextBox61.Text)
        VarCN(827) = Val(TextBox30.Text) - (Val(TextBox60.Text) + Val(TextBox58.Text)) * 2
        VarCN(828) = VarCN(826) - 0.261
        VarCN(829) = VarCN(827) + 7.042
        VarCN(830) = VarCN(826) + 2.694
        VarCN(831) = VarCN(827) + Val(TextBox60.Text) * 2
        VarCN(832) = Val(TextBox67.Text) - 3.121
        VarCN(833) = VarCN(831) - 1.81
        VarCN(834) = Val(TextBox67.Text) - 0.523
        VarCN(836) = Val(TextBox67.Text)
        VarCN(838) = Val(TextBox67.Text) + Val(TextBox61.Text)
        VarCN(839) = Val(TextBox30.Text) + Val(TextBox63.Text)
        VarCN(840) = VarCN(838) - 0.098
        ' Written after VarCN(839) although its index is lower, because it is derived from that
        ' slot.
        VarCN(835) = VarCN(839) - Val(TextBox59.Text) * 2
        VarCN(837) = VarCN(839) - 2.958
        VarCN(842) = VarCN(838) + 2.87
        VarCN(844) = VarCN(778) - 5.522
        VarCN(846) = VarCN(778) - 2.924
        VarCN(847) = VarCN(777)
        VarCN(848) = VarCN(778)
        VarCN(849) = 0
        VarCN(850) = VarCN(778)
        VarCN(852) = VarCN(740)

        '----------
        VarCN(661) = Val(TextBox38.Text)
        VarCN(663) = Val(TextBox29.Text)
        VarCN(668) = Val(TextBox40.Text) + Val(TextBox34.Text)
        VarCN(670) = Val(TextBox40.Text) + Val(TextBox34.Text) + (Val(TextBox29.Text) - Val(TextBox38.Text)) / 2
        '''''''''Assegna tipo codolo posteriore

        VarCN(600) = TipoCoduloPos
        ' These two slots are copied from form fields, not text boxes, so they reflect whatever
        ' those fields held when this method is called.
        VarCN(601) = TipoCoduloAnt


        VarCN(631) = 180 - Val(TextBox41.Text)
        VarCN(632) = 225
        VarCN(633) = 135
        VarCN(641) = Val(TextBox7.Text)
        VarCN(644) = 0
        VarCN(647) = 3
        VarCN(648) = 10
        VarCN(651) = Val(TextBox46.Text) + 5
        VarCN(652) = Val(TextBox83.Text)
        VarCN(654) = 0

        VarCN(655) = Val(TextBox46.Text)

        ' Only type 1 subtracts TextBox43. Every other value, including non-matching text that
        ' still converts, uses TextBox44 alone.
        If TextBoxTipoCoduloPos.Text = 1 Then

            VarCN(656) = Val(TextBox44.Text) - Val(TextBox43.Text)

        Else

            VarCN(656) = Val(TextBox44.Text)

        End If

        ' This is the same formula as VarCN(553), applied to the other end with TextBox46,
        ' VarCN(656) and the angle in TextBox41. The tangent term is again rounded to a whole
        ' number before doubling.
        VarCN(653) = Val(TextBox46.Text) - 2 * (Math.Round(VarCN(656) * Math.Tan(Val(TextBox41.Text) * PI / 180)) + Val(TextBox83.Text))

        VarCN(657) = Val(TextBox45.Text)

        VarCN(659) = Val(TextBox46.Text)

        VarCN(658) = Val(TextBox44.Text)

        VarCN(660) = Val(TextBox43.Text)
        VarCN(662) = Val(TextBox43.Text) + Val(TextBox42.Text)
        VarCN(664) = Val(TextBox44.Text) + Val(TextBox42.Text)
        VarCN(666) = Val(TextBox40.Text)
        VarCN(671) = Val(TextBox48.Text) + Val(TextBox83.Text)
        VarCN(672) = Val(TextBox83.Text)
        VarCN(673) = VarCN(651) + 0.5
        VarCN(674) = Val(TextBox40.Text) - 0.1
        VarCN(675) = Val(TextBox38.Text) + 2
        VarCN(676) = Val(TextBox40.Text) + Val(TextBox34.Text)
        VarCN(677) = Val(TextBox29.Text) + 2
        VarCN(678) = VarCN(670)
        ' VarCN(603) and VarCN(604) are fixed offsets from this slot. Example: VarCN(500)=140
        ' gives 602=94, 603=−45 and 604=705.
        VarCN(602) = VarCN(500) - 46
        VarCN(603) = VarCN(602) - 139
        VarCN(604) = VarCN(602) + 611
        VarCN(607) = Val(TextBox26.Text) / 2 - 15
        ' This clamps at zero. Example: TextBox27=400 and TextBox26=100 give
        ' VarCN(514)=400+50−70=380, which is below 390, so the result is 0. TextBox27=500 gives
        ' 480, so the result is 90.
        If VarCN(514) < 390 Then
            VarCN(608) = 0
        Else
            VarCN(608) = VarCN(514) - 390
        End If


        VarCN(701) = Val(TextBox48.Text) + Val(TextBox83.Text)
        VarCN(702) = 0

        ' This takes TextBox48−2 unless that falls below TextBox29. Example: 30 and 25 give 28; 26
        ' and 25 give 25.1.
        If Val(TextBox48.Text) - 2 >= Val(TextBox29.Text) Then
            VarCN(703) = Val(TextBox48.Text) - 2
        Else

            VarCN(703) = Val(TextBox29.Text) + 0.1
        End If

        VarCN(704) = VarCN(702) + 5
        VarCN(705) = 200
        VarCN(706) = VarCN(704) + 95
        VarCN(708) = VarCN(706) + 5
        VarCN(571) = Val(TextBox83.Text)
        VarCN(710) = Val(TextBox40.Text) - 5
        VarCN(711) = Val(TextBox48.Text) + Val(TextBox83.Text)
        VarCN(712) = Val(TextBox40.Text)
        VarCN(713) = Val(TextBox29.Text)
        VarCN(714) = VarCN(712) + Val(TextBox32.Text)
        ' The result is rounded to three decimals by scaling by 1000.
        VarCN(715) = Math.Round((Val(TextBox30.Text) - Val(TextBox64.Text) + (Val(TextBox27.Text) + (Val(TextBox57.Text) - Val(TextBox61.Text))) / Val(TextBox57.Text) * (Val(TextBox64.Text))) * 1000) / 1000
        VarCN(716) = Val(TextBox26.Text) + Val(TextBox32.Text) + Val(TextBox40.Text)
        VarCN(717) = Val(TextBox30.Text)
        VarCN(718) = Val(TextBox24.Text) + Val(TextBox32.Text) + Val(TextBox40.Text)

        VarCN(719) = 200
        VarCN(720) = Val(TextBox8.Text) + Val(TextBox16.Text) + Val(TextBox24.Text) + Val(TextBox32.Text) + Val(TextBox40.Text)
        VarCN(721) = Val(TextBox48.Text) + Val(TextBox83.Text)
        ' This is TextBox49 minus the sum of the six boxes that also feed VarCN(502) and
        ' VarCN(900), i.e. the part of TextBox49 not covered by them.
        VarCN(722) = Val(TextBox49.Text) - (Val(TextBox6.Text) + Val(TextBox8.Text) + Val(TextBox16.Text) + Val(TextBox24.Text) + Val(TextBox32.Text) + Val(TextBox40.Text))
        VarCN(723) = -1.2
        '----------------------------------------------------
        VarCN(724) = 0
        VarCN(725) = 77
        VarCN(726) = 125
        VarCN(727) = 0
        VarCN(728) = 7
        VarCN(729) = 1
        VarCN(731) = 3
        VarCN(732) = 3
        VarCN(733) = 3
        VarCN(734) = 3
        VarCN(735) = 3
        VarCN(736) = 3


        '------------------------

        VarCN(517) = Val(TextBox76.Text)
        VarCN(519) = Val(TextBox74.Text)
        VarCN(520) = Val(TextBox77.Text)
        VarCN(522) = Val(TextBox75.Text)
        VarCN(523) = Val(TextBox73.Text)
        VarCN(524) = Val(TextBox72.Text)
        VarCN(525) = Val(TextBox71.Text)
        VarCN(526) = Val(TextBox70.Text)
        VarCN(527) = Val(TextBox86.Text)
        VarCN(528) = 0
        VarCN(529) = Val(TextBox84.Text)
        VarCN(530) = 0

        ' These slots repeat VarCN(517)–VarCN(529) from the same text boxes, so each pair always
        ' holds equal values after this method runs.
        VarCN(617) = Val(TextBox76.Text)
        VarCN(619) = Val(TextBox74.Text)
        VarCN(620) = Val(TextBox77.Text)
        VarCN(622) = Val(TextBox75.Text)
        VarCN(623) = Val(TextBox73.Text)
        VarCN(624) = Val(TextBox72.Text)
        VarCN(625) = Val(TextBox71.Text)
        VarCN(626) = Val(TextBox70.Text)
        VarCN(627) = Val(TextBox86.Text)
        VarCN(628) = 0
        VarCN(629) = Val(TextBox84.Text)
        VarCN(681) = Val(TextBox77.Text)
        VarCN(682) = 120
        VarCN(683) = Val(TextBox74.Text)
        VarCN(689) = Val(TextBox76.Text)

        VarCN(691) = 0.2
        VarCN(692) = 0.3
        VarCN(693) = 0.4
        VarCN(694) = 0.5
        VarCN(695) = 0.35
        VarCN(696) = 0.25
        VarCN(697) = 0.2
        VarCN(698) = 0.05
        VarCN(699) = 0.07
        VarCN(861) = Val(TextBox103.Text)
        VarCN(863) = Val(TextBox101.Text)
        '---------
        'varcn(900-906) peso liscio-- forabocca-dentato
        VarCN(900) = 2 + Val(TextBox6.Text) + Val(TextBox8.Text) + Val(TextBox16.Text) + Val(TextBox24.Text) + Val(TextBox32.Text) + Val(TextBox40.Text)
        VarCN(901) = 10
        VarCN(902) = 40
        VarCN(903) = 400
        VarCN(904) = 50
        VarCN(905) = 24 + Val(TextBox32.Text) + Val(TextBox40.Text)
        ' VarCN(602) cancels out: (602+611)−(602−139) = 750, so the result is 750−VarCN(905) =
        ' 726−TextBox32−TextBox40, regardless of the boxes feeding VarCN(500).
        VarCN(906) = VarCN(604) - VarCN(603) - VarCN(905)
    End Sub
#End Region

End Class
