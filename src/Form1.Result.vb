Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the result panel from up to three levels of radio choices: the application (RBanw1 to
    ''' RBanw4), a sub-choice for that application, and the size button. Nothing is computed; every
    ''' combination writes fixed strings, so changing a value means editing the row for that exact
    ''' combination. In each ElseIf chain the first checked button in written order wins. A level
    ''' with nothing checked leaves its fields as the reset below left them.
    ''' </summary>
    Private Sub BTNready_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNready.Click

        ''variablen löschen
        TXTanwendung.Text = Nothing
        ' This reset does not touch LBLAlarm, LBLalarm2, TXTwindows, LBLanwendung, LBLtrub, the
        ' three LBLcal labels, the visibility of TXTMB1 to TXTMB3 and TXTnennweite, or the Pdn and
        ' LBLdn positions. Each of these keeps what an earlier click set unless the branch taken
        ' below writes it again.
        TXTanwendung2.Text = Nothing
        ' Together with the two lines above, this empties all three result rows. BTNprint_Click
        ' always writes the TXTanwendung line. If no application button is checked, the sheet
        ' shows that caption with nothing after it.
        TXTanwendung3.Text = Nothing

        ' All four variant buttons are unchecked and hidden. Each branch below then shows only the
        ' variants it offers and leaves exactly the one it checks selected.
        RBToC.Visible = False
        ' With every variant cleared here, the type line BTNprint_Click writes follows this click.
        ' It prints the first checked one of RBToC, RBBASIC, RBKALI and RBCOMBINE. Without this
        ' reset, a variant checked on an earlier click could still be the one the print handler
        ' finds first.
        RBToC.Checked = False
        RBBASIC.Checked = False
        RBBASIC.Visible = False
        RBKALI.Checked = False
        RBKALI.Visible = False
        RBCOMBINE.Checked = False
        RBCOMBINE.Visible = False

        ' TXTnennweite feeds the size line that BTNprint_Click always writes under the LBLdn
        ' caption. Each size row below refills it with the size button's own caption. When no row
        ' matches, the printed size is blank.
        TXTnennweite.Text = Nothing

        ' The lengths are cleared so that a size without a row in the branch taken shows empty
        ' fields rather than the previous result.
        TXTOPL.Text = Nothing
        ' BTNprint_Click adds "mm" to TXTOPL, TXTOPL1 and TXTOPL2 without checking them. After a
        ' click where no size row ran, these three print as a bare "mm" each.
        TXTOPL1.Text = Nothing
        TXTOPL2.Text = Nothing

        ' Each branch fills only some of TXTMB1 to TXTMB3; the rest stay empty from here.
        TXTMB1.Text = Nothing
        ' The TXTMB boxes reach the order sheet only while the matching LBLcal label is visible.
        ' Their text is therefore printed only in branches that also show, or leave showing, the
        ' calibration labels.
        TXTMB2.Text = Nothing
        TXTMB3.Text = Nothing

        ' BTNprint_Click prints the second and third rows only while LBLanwendung2 and
        ' LBLanwendung3 are visible. Hiding them here keeps rows from an earlier result off the
        ' sheet unless the branch taken shows them again.
        TXTanwendung2.Visible = False

        TXTanwendung3.Visible = False

        LBLanwendung2.Visible = False
        LBLanwendung3.Visible = False
        ' Only a size row shows LBLnennweite again. The printed size line does not depend on this
        ' label, because BTNprint_Click uses LBLdn as its caption and never tests this one.
        LBLnennweite.Visible = False
        ''variablen löschen


        If RBanw1.Checked = True Then
            ' RBanw1 writes TXTwindows once here for all its sub-choices. RBanw3 instead writes it
            ' inside each sub-choice.
            TXTwindows.Text = bez(0)
            ' The first row takes the button caption, which Sprache_eintragen sets from bez(21).
            ' The result is therefore in the language active at this click. A later language
            ' switch does not change it until BTNready is pressed again.
            TXTanwendung.Text = RBanw1.Text
            ' The second row is shown before the sub-choice is tested. With none of RBnach1 to
            ' RBnach3 checked, the result has the LBLnach caption over an empty second row, and no
            ' size is looked up.
            LBLanwendung2.Visible = True
            TXTanwendung2.Visible = True
            ' The second-row label copies LBLnach's current text for all RBanw1 sub-choices.
            ' RBnach3 overwrites it with bez(1).
            LBLanwendung2.Text = LBLnach.Text

            ' The sub-choice chain tests RBnach1, RBnach2 and RBnach3 in that order. RBnach1 and
            ' RBnach2 each add a third level. RBnach3 goes straight to a size table.
            If RBnach1.Checked = True Then
                ' Under RBnach1, the third-level chain tests RBww, RBjbb, RBmw, RBfw, RBhbw and
                ' RBgb in that order. If none of them is checked, only two rows are filled, no
                ' variant button is shown and the three lengths stay empty.
                TXTanwendung2.Text = RBnach1.Text

                ' RBww is the only RBnach1 sub-choice that hides the three LBLcal labels. The
                ' others leave their visibility as the last click set it.
                If RBww.Checked = True Then
                    ' Only the labels are hidden here; TXTMB1 to TXTMB3 keep whatever visibility
                    ' an earlier click gave them. BTNprint_Click tests the labels, so this is
                    ' enough to keep the calibration lines off the printed sheet.
                    LBLcal1.Visible = False
                    LBLcal2.Visible = False
                    LBLcal3.Visible = False

                    ' Every RBnach1 sub-choice fills the third row the same way: label, the
                    ' sub-choice's own caption, then visibility. Only the label text differs. It
                    ' is bez(1) for four of them and the literal "for" for RBmw and RBfw.
                    LBLanwendung3.Visible = True
                    ' Sprache_eintragen gives LBLtrub this same bez(1) text, so this row carries
                    ' the same heading as that block.
                    LBLanwendung3.Text = bez(1)
                    TXTanwendung3.Text = RBww.Text
                    TXTanwendung3.Visible = True


                    ' RBToC is preselected and RBBASIC is offered beside it. Because the reset
                    ' unchecked all four variants, this is the only checked one.
                    RBToC.Checked = True
                    ' Both offered variants are made visible after the check is set. The user may
                    ' still switch to RBBASIC before printing, and BTNprint_Click reads whichever
                    ' one is checked at that time.
                    RBBASIC.Visible = True
                    RBToC.Visible = True

                    ' Every full size chain in this method tests the seventeen size buttons in one
                    ' fixed order: RB1_5o, RB100, RB125, RB150, RB2_5o, RB25, RB2i, RB2o, RB3i,
                    ' RB3o, RB40, RB4i, RB4o, RB50, RB65, RB6i, RB80. The order follows the button
                    ' names, not the sizes. A new size needs its own row in every chain, or
                    ' choosing it leaves the lengths empty for that combination.
                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        ' Worked example: RBanw1, RBnach1, RBww and RB1_5o give 19, 8 and 8.
                        ' BTNprint_Click prints these as 19mm, 8mm and 8mm under the LBLOPL,
                        ' LBLOPL1 and LBLOPL2 captions.
                        TXTOPL.Text = "19"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        ' Clearing both warning labels is what lets the check at the end of this
                        ' method show BTNprint for this row. A row that left them untouched would
                        ' keep an older warning and so keep printing blocked.
                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        ' With RBww, RB100 gives 50, 8 and 42; the same size under RBmw gives 5,
                        ' 37 and 58. Even neighbouring sub-choices need their own tables.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        ' Across all rows of this method, TXTOPL1 and TXTOPL2 take only the values
                        ' 8, 10, 19, 22, 37, 42, 47 and 58, and TXTOPL1 is never larger than
                        ' TXTOPL2. TXTOPL is the one length that varies freely and the only one
                        ' that ever holds a half value.
                        TXTOPL.Text = "50"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "51"
                        TXTOPL1.Text = "37"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB150.Checked = True Then
                        ' RB150 carries no warning under RBww. Under RBmw, RBfw, RBhbw and RBgb
                        ' the same size raises one. A warning belongs to the whole combination,
                        ' not to the size alone.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        ' 42 and 58 are the two largest second and third lengths that occur. RB150
                        ' rows in other tables often use 58 for both.
                        TXTOPL.Text = "50"
                        TXTOPL1.Text = "42"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "44"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        ' RB25 gives 6, 10 and 10 in every size table of this method that has an
                        ' RB25 row. The value 10 appears in TXTOPL1 and TXTOPL2 nowhere else. Only
                        ' the two RBf150 tables add a warning for this size.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB2i.Checked = True Then
                        ' RB2i gives 41, 8, 8 here, as under RBjbb, RBf15 and RBtrub200. Other
                        ' tables give quite different lengths for it, such as 7, 8, 42 under RBmw.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        ' This pair of 8s is the most common combination for TXTOPL1 and TXTOPL2
                        ' in the RBww table. Only RB100, RB125, RB150, RB25, RB3i, RB3o, RB4i,
                        ' RB4o, RB6i and RB80 differ from it.
                        TXTOPL.Text = "41"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        ' The TXTOPL values are display text and are never parsed in this method.
                        ' Half values use a comma as decimal mark, as in "31,5", so keep that form
                        ' when editing.
                        TXTOPL.Text = "31,5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3i.Checked = True Then
                        ' RB3i and RB3o are neighbours in the chain, but their lengths are
                        ' unrelated. Here RB3i gives 47, 19, 19 and RB3o gives 46, 8, 19.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "47"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3o.Checked = True Then
                        ' As in every row, TXTnennweite takes the caption of the size button
                        ' itself. The printed size therefore reads exactly as the button is
                        ' labelled on the form.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB40.Checked = True Then
                        ' RB40 takes 22 as its first length under RBww, RBjbb, both RBf15 tables,
                        ' both RBf30 tables, RBtrub200, RBtrub500 and the RBtrub100 group. It
                        ' takes 8 under RBmw, RBhbw and the RBf150 tables, and 11 elsewhere.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        ' These are the same 22, 8, 8 that RB40 gets in several other tables. Only
                        ' the first value differs between sizes in this part of the RBww table,
                        ' for example 34 for RB50 and 50 for RB65.
                        TXTOPL.Text = "22"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB4i.Checked = True Then
                        ' RB4i uses three different second and third lengths here, 22 and 37,
                        ' where most small sizes in this table use 8 and 8.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "51"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        ' Every RB2o and RB4o row in this method holds a half value in TXTOPL. The
                        ' only other row with one is RB3o under RBtrub500.
                        TXTOPL.Text = "47,5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        ' RB50 gives 34, 8, 8 in many tables: RBww, RBjbb, both RBf15 tables, both
                        ' RBf30 tables, RBtrub200 and RBtrub500.
                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "50"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB6i.Checked = True Then
                        ' RB6i gives 46, 58, 58 in most tables. Only the two RBf15 tables,
                        ' RBtrublow and RBtrub200 use other lengths for it. Its warning differs
                        ' from table to table even when the lengths are equal.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        ' 58 in both TXTOPL1 and TXTOPL2 is the largest pair used anywhere in this
                        ' method. Here it comes with no warning, so printing is allowed.
                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB80.Checked = True Then
                        ' RB80 is the last size tested in each full chain. If it is the checked
                        ' size, every earlier test in the chain has already failed.
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "51"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If


                ElseIf RBjbb.Checked = True Then
                    ' RBjbb's size table matches RBww's value for value, with no warnings in
                    ' either. If the two are to stay equal, an edit to one must be made in both.
                    LBLanwendung3.Visible = True
                    LBLanwendung3.Text = bez(1)
                    ' The third row shows RBjbb's caption. On the form and on the sheet, this row
                    ' is what tells an RBjbb result from an RBww result with the same lengths.
                    TXTanwendung3.Text = RBjbb.Text
                    TXTanwendung3.Visible = True


                    ' RBjbb preselects RBToC and offers RBBASIC, exactly as RBww does.
                    RBToC.Checked = True
                    RBBASIC.Visible = True
                    RBToC.Visible = True


                    ' Worked example: RBjbb with RB1_5o gives 19, 8, 8, the same as RBww with
                    ' RB1_5o. The printed sheets differ only in the third row.
                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "19"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "50"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "51"
                        TXTOPL1.Text = "37"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB150.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "50"
                        TXTOPL1.Text = "42"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "44"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB2i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "41"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "31,5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "47"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB40.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "22"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB4i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "51"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "47,5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "50"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB6i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB80.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "51"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If

                ElseIf RBmw.Checked = True Then
                    ' The label here is the literal "for", not a bez entry, so it does not follow
                    ' changes to the bez texts. RBfw below does the same.
                    LBLanwendung3.Visible = True
                    LBLanwendung3.Text = "for"
                    ' RBmw's own caption fills the third row, so the sheet shows it under the
                    ' "for" label.
                    TXTanwendung3.Text = RBmw.Text
                    TXTanwendung3.Visible = True


                    ' RBmw keeps the RBToC preselection of RBww and RBjbb. Among the RBnach1
                    ' sub-choices, only RBfw switches to RBBASIC.
                    RBToC.Checked = True
                    RBBASIC.Visible = True
                    RBToC.Visible = True

                    ' RBmw_CheckedChanged runs Nennweite_checked(False) and
                    ' Nennweiten_enablen(True) each time RBmw's check changes, and places LBLdn
                    ' and Pdn at x = 720. The size tested here is the one selected after that
                    ' handler last ran.
                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        ' RBmw's table starts with much smaller first lengths than RBww's: 5 for
                        ' RB1_5o against 19. It is also the first table in this method whose rows
                        ' raise warnings.
                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        ' Worked example: RBmw with RB100 gives 5, 37, 58 with no warning.
                        ' BTNprint_Click would print 5mm, 37mm and 58mm.
                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "37"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        ' RB125 and RB150 both get 58, 58 here and both warn with bez(2) and
                        ' bez(3).
                        TXTOPL.Text = "9"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' Any row that writes a warning text into LBLAlarm hides the print button
                        ' at the end of this method. The second line comes from LBLalarm2.
                        LBLAlarm.Text = bez(2)
                        ' In every warning row, LBLAlarm gets bez(2) and the second line names the
                        ' case. RBmw uses bez(3) for RB125 and RB150, bez(4) for RB2i, bez(5) for
                        ' RB40 and bez(6) for RB6i.
                        LBLalarm2.Text = bez(3)

                    ElseIf RB150.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        ' RB150 has 34, 58, 58 in nearly every table. What mostly changes is
                        ' whether it warns, and with which second line.
                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' With this warning set, the final check in this method hides BTNprint.
                        ' The user has to pick another combination and press BTNready again before
                        ' printing.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(3)

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        ' RB2_5o gives 4, 19, 37 here, the same as under RBhbw and the RBf150
                        ' tables.
                        TXTOPL.Text = "4"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        ' RB2i gets 7, 8, 42 here, and the same lengths under RBhbw and both
                        ' RBf150 tables.
                        TXTOPL.Text = "7"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        ' RB2i warns here and in the two RBf150 tables. Under RBhbw the same
                        ' lengths come with no warning, so printing is allowed there.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(4)

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        ' The comma in "3,5" stays literal. The form and the printed sheet show
                        ' "3,5" and "3,5mm".
                        TXTOPL.Text = "3,5"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "4"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB40.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        ' RB40 gets 8, 8, 22 here, the same as under RBhbw and the RBf150 tables.
                        TXTOPL.Text = "8"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "22"

                        ' bez(5) is used only in RB40 rows: here, in the two RBf150 tables and
                        ' under RBanw4.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(5)

                    ElseIf RB4i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        ' RB4i and RB4o here give 5, 47, 58 and 3,5, 47, 47. The same values recur
                        ' under RBhbw, the RBf150 tables and RBanw4.
                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "3,5"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB6i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        ' The lengths match the common RB6i row 46, 58, 58. The warning text is
                        ' what makes this row different from RBww's.
                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        ' The empty text set here is replaced on the next line. This row ends with
                        ' bez(2) and bez(6) like the other RB6i rows that use bez(6), and printing
                        ' stays off.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(6)

                    ElseIf RB80.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        ' RB80 gets 4, 19, 58 here, as under RBhbw, the RBf150 tables and RBanw4.
                        TXTOPL.Text = "4"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If

                ElseIf RBfw.Checked = True Then
                    LBLanwendung3.Visible = True
                    LBLanwendung3.Text = "for"
                    ' RBfw's caption fills the third row under the literal "for" label, mirroring
                    ' RBmw.
                    TXTanwendung3.Text = RBfw.Text
                    TXTanwendung3.Visible = True

                    ' RBfw is the only RBnach1 sub-choice that preselects RBBASIC rather than
                    ' RBToC. Both buttons are still shown.
                    RBBASIC.Checked = True
                    ' RBBASIC is checked before both buttons are shown. If the user leaves it,
                    ' BTNprint_Click prints BASIC, since RBToC is tested first but is unchecked.
                    RBBASIC.Visible = True
                    RBToC.Visible = True

                    ' RBfw_CheckedChanged performs the same steps as RBmw's handler, so this chain
                    ' too sees the sizes as that handler left them.
                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        ' RBfw and RBgb share their RB1_5o lengths, 8, 8 and 19. They differ from
                        ' RB100 on (16, 42, 42 against 11, 42, 47), so each table must be edited
                        ' on its own.
                        TXTOPL.Text = "8"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        ' Worked example: RBfw with RB100 gives 16, 42, 42 and no warning, so
                        ' printing is offered.
                        TXTOPL.Text = "16"
                        TXTOPL1.Text = "42"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "20"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB150.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' From RBfw on, RB150 warns with bez(7) instead of RBmw's bez(3), and RB6i
                        ' with bez(8) instead of bez(6). RBhbw and RBgb follow the same pattern.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(7)

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "16"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "13"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        ' "9,5" is another half value. It appears as "9,5mm" on the printed sheet.
                        TXTOPL.Text = "9,5"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB3i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "11"
                        TXTOPL1.Text = "37"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB3o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "9"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB40.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "11"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB4i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "10"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        ' 13,5 is RBfw's first length for RB4o. The same size gets 47,5 under RBww
                        ' and 3,5 under RBmw.
                        TXTOPL.Text = "13,5"
                        TXTOPL1.Text = "42"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "12"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "10"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB6i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' bez(8) is used only in RB6i rows, always under the bez(2) heading.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(8)

                    ElseIf RB80.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "12"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If

                ElseIf RBhbw.Checked = True Then
                    LBLanwendung3.Visible = True
                    LBLanwendung3.Text = bez(1)
                    ' RBhbw fills the third row exactly as RBww does: the bez(1) label and its own
                    ' caption.
                    TXTanwendung3.Text = RBhbw.Text
                    TXTanwendung3.Visible = True

                    ' RBhbw also preselects RBToC and offers RBBASIC beside it.
                    RBToC.Checked = True
                    RBBASIC.Visible = True
                    RBToC.Visible = True

                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        ' RBhbw's lengths are close to RBmw's but not equal. RB1_5o gives 6, 22,
                        ' 22 here against 5, 8, 22 there. RB125 gives 9, 58, 58 in both tables but
                        ' warns only under RBmw.
                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        ' Worked example: RBhbw with RB100 gives 6, 47, 47 and clears both
                        ' warnings.
                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "9"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB150.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' RBhbw warns for only two sizes: RB150 with bez(7) and RB6i with bez(8).
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(7)

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "4"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "7"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        ' RBhbw's RB2o row, 6,5, 19, 22, is the only row with a first length of
                        ' 6,5.
                        TXTOPL.Text = "6,5"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB3i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "37"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "4"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB40.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        ' RB40 gets the same 8, 8, 22 as under RBmw. This row clears the warning,
                        ' while RBmw's shows bez(2) and bez(5), so printing is allowed here and
                        ' blocked there.
                        TXTOPL.Text = "8"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "22"

                        ' Clearing here also removes a warning left by an earlier click. After
                        ' such a click, this row turns printing back on.
                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "3,5"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB6i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' RBhbw's last warning row. RB80 below clears both labels again.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(8)

                    ElseIf RB80.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "4"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If

                ElseIf RBgb.Checked = True Then

                    LBLanwendung3.Visible = True
                    LBLanwendung3.Text = bez(1)
                    ' RBgb's caption fills the third row under the bez(1) label, as for RBww,
                    ' RBjbb and RBhbw.
                    TXTanwendung3.Text = RBgb.Text
                    TXTanwendung3.Visible = True

                    ' RBgb is the last RBnach1 sub-choice tested. If none of the six is checked,
                    ' no variant is shown at all.
                    RBToC.Checked = True
                    RBBASIC.Visible = True
                    RBToC.Visible = True

                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "8"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        ' RBgb with RB100 gives 11, 42, 47. RBfw gives 16, 42, 42 for the same
                        ' size.
                        TXTOPL.Text = "11"
                        TXTOPL1.Text = "42"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "9"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB150.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(7)

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        ' RBgb's RB2_5o row, 10, 8, 42, is unlike RBfw's 16, 22, 22 for that size.
                        TXTOPL.Text = "10"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        ' Worked example: RBgb with RB2i gives 12, 8, 37 and no warning, so
                        ' printing is offered.
                        TXTOPL.Text = "12"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "9,5"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB3i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "11"
                        TXTOPL1.Text = "37"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB3o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "9"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB40.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "11"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB4i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "10"
                        TXTOPL1.Text = "42"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        ' "8,5" keeps the comma form used by all half values in this method.
                        TXTOPL.Text = "8,5"
                        TXTOPL1.Text = "42"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "9"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "10"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB6i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' RBgb shares RBfw's and RBhbw's two warnings: bez(7) for RB150 and bez(8)
                        ' for RB6i.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(8)

                    ElseIf RB80.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "12"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If
                End If

            ElseIf RBnach2.Checked = True Then

                ' Under RBnach2, the second row shows RBnach2's caption below the LBLnach heading
                ' set for RBanw1. The third row, filled below, names the RBf choice.
                TXTanwendung2.Text = RBnach2.Text
                TXTanwendung2.Text = RBnach2.Text

                ' All four RBnach2 sub-choices share this variant setup: RBToC checked and RBBASIC
                ' offered. It is set before the sub-choice is known.
                RBToC.Checked = True
                RBBASIC.Visible = True
                RBToC.Visible = True

                ' This label text is shared by all four RBnach2 sub-choices. The branches below
                ' only make it visible and fill the third-row text.
                LBLanwendung3.Text = bez(10)

                ' This size table matches the one under RBanw2 with RBf15 value for value,
                ' warnings included.
                If RBf15.Checked = True Then
                    ' If none of RBf15, RBf30, RBf60 and RBf150 is checked, the third row keeps
                    ' the bez(10) label but stays hidden, and no size is looked up.
                    LBLanwendung3.Visible = True
                    TXTanwendung3.Text = RBf15.Text
                    TXTanwendung3.Visible = True


                    ' The RBf tables are tested in the order RBf15, RBf30, RBf60, RBf150. Each has
                    ' its own full size chain.
                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "19"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        ' RBf15 gives the longest first lengths of the RBnach2 tables. For RB100
                        ' it gives 84, against 39, 20 and 5 under RBf30, RBf60 and RBf150.
                        TXTOPL.Text = "84"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "98"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB150.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        ' 100 is the largest TXTOPL in the RBf15 table. Unlike the RBf60 and
                        ' RBf150 rows for RB150, this row has no warning.
                        TXTOPL.Text = "100"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "44"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "41"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "31,5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "69"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "57"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB40.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "22"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "94"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "81,5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "50"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB6i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        ' RBf15 is one of the few tables where RB6i does not get 46, 58, 58. Here
                        ' it gives 98, 22, 42.
                        TXTOPL.Text = "98"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB80.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "65"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If

                ElseIf RBf30.Checked = True Then
                    ' Only the third row is shown for RBf30. Its bez(10) label was set before the
                    ' sub-choice test.
                    LBLanwendung3.Visible = True
                    TXTanwendung3.Text = RBf30.Text
                    TXTanwendung3.Visible = True


                    ' Every size row of this RBf30 table clears the warnings. With RBf30, printing
                    ' is blocked only when no size row runs and an older warning remains.
                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "19"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        ' Worked example: RBf30 with RB100 gives 39, 19, 42. BTNprint_Click prints
                        ' 39mm, 19mm and 42mm.
                        TXTOPL.Text = "39"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "36"
                        TXTOPL1.Text = "42"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB150.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "33"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "30"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "31,5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "35"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "36"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB40.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "22"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "94"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "38,5"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "39"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB6i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB80.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "40"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If

                ElseIf RBf60.Checked = True Then
                    ' This size table matches both the RBnach3 table and the one under RBanw2 with
                    ' RBf60, lengths and warnings alike.
                    LBLanwendung3.Visible = True
                    ' RBf60's caption fills the third row in the same way as RBf15 and RBf30.
                    TXTanwendung3.Text = RBf60.Text
                    TXTanwendung3.Visible = True

                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "19"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "8"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        ' Worked example: RBf60 with RB100 gives 20, 22, 58. RBnach3 and
                        ' RBtrub1000 give the same for RB100.
                        TXTOPL.Text = "20"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "20"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB150.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' RBf60 warns for RB150 with bez(7) and for RB6i with bez(8), like RBfw
                        ' and RBgb.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(7)

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "19"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "19"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        ' 20,5 is RBf60's first length for both RB2o and RB4o.
                        TXTOPL.Text = "20,5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "19"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "18"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB40.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "11"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "19"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB4i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "21"
                        TXTOPL1.Text = "42"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "20,5"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "20"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "21"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB6i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' This RB6i row matches RBnach3's value for value, as the table comment
                        ' above states for the whole table.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(8)

                    ElseIf RB80.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "20"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If


                ElseIf RBf150.Checked = True Then
                    ' RBf150 is the last RBnach2 sub-choice. The third row shows its caption under
                    ' the shared bez(10) label.
                    LBLanwendung3.Visible = True
                    TXTanwendung3.Text = RBf150.Text
                    TXTanwendung3.Visible = True


                    ' RBf150 has the most warning rows of the RBnach2 tables. RB125, RB150, RB25,
                    ' RB2i, RB40 and RB6i all block printing.
                    If RB1_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB1_5o.Text
                        TXTnennweite.Visible = True

                        ' RBf150 starts with short first lengths, 5 for RB1_5o, much like RBmw's
                        ' table.
                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB100.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB100.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "37"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB125.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB125.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "9"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' RB125 and RB150 here warn with bez(3), as under RBmw, not with the
                        ' bez(7) used elsewhere for RB150.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(3)

                    ElseIf RB150.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB150.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "34"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(3)

                    ElseIf RB2_5o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2_5o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "4"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB25.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB25.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "6"
                        TXTOPL1.Text = "10"
                        TXTOPL2.Text = "10"

                        ' bez(9) is used only in the RB25 rows of the two RBf150 tables.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(9)

                    ElseIf RB2i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "7"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "42"

                        ' RB2i warns with bez(4) here, as under RBmw.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(4)

                    ElseIf RB2o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB2o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "3,5"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "22"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB3o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB3o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "22"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB40.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB40.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "8"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "22"

                        ' RB40 warns with bez(5), the same second line RBmw and RBanw4 use for it.
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(5)

                    ElseIf RB4i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB4o.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB4o.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "3,5"
                        TXTOPL1.Text = "47"
                        TXTOPL2.Text = "47"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB50.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB50.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "8"
                        TXTOPL2.Text = "37"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    ElseIf RB65.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB65.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "5"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "42"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""


                    ElseIf RB6i.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB6i.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "46"
                        TXTOPL1.Text = "58"
                        TXTOPL2.Text = "58"

                        ' RB6i warns with bez(6) here, as under RBmw and RBanw4, rather than
                        ' bez(8).
                        LBLAlarm.Text = bez(2)
                        LBLalarm2.Text = bez(6)

                    ElseIf RB80.Checked = True Then
                        LBLnennweite.Visible = True
                        TXTnennweite.Text = RB80.Text
                        TXTnennweite.Visible = True

                        TXTOPL.Text = "4"
                        TXTOPL1.Text = "19"
                        TXTOPL2.Text = "58"

                        LBLAlarm.Text = ""
                        LBLalarm2.Text = ""

                    End If

                End If

            ElseIf RBnach3.Checked = True Then

                ' RBnach3 has no third-level choice; the size selects the row directly. Only
                ' RBBASIC is offered here, and RBToC stays hidden from the reset.
                TXTanwendung2.Text = RBnach3.Text
                ' The second row is shown here. Its label is rewritten by the next line.
                LBLanwendung2.Visible = True
                ' This replaces the LBLnach text written to this label when RBanw1 was taken.
                LBLanwendung2.Text = bez(1)
                TXTanwendung2.Visible = True

                ' BTNprint_Click would print this as BASIC. RBToC, which it tests first, is
                ' unchecked and hidden from the reset.
                RBBASIC.Checked = True
                RBBASIC.Visible = True

                ' RBnach3's size chain runs directly under the sub-choice. No third-row text is
                ' set, so the third row stays hidden from the reset.
                If RB1_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB1_5o.Text
                    TXTnennweite.Visible = True

                    ' Worked example: RBanw1, RBnach3 and RB1_5o give 19, 8, 8, with BASIC as the
                    ' variant and no warning.
                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "47"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    ' RBnach3 warns only for RB150 (bez(7)) and RB6i (bez(8)).
                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(7)

                ElseIf RB2_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB25.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB25.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "6"
                    TXTOPL1.Text = "10"
                    TXTOPL2.Text = "10"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB3i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB3o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "18"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB40.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB40.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "11"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "21"
                    TXTOPL1.Text = "42"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20,5"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB50.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB50.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB65.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB65.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "21"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "46"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    ' The RB6i warning row. With RB6i, printing under RBnach3 is always blocked.
                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(8)

                ElseIf RB80.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB80.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If

            End If

        ElseIf RBanw3.Checked = True Then

            ' LBLtrub is written on every RBanw3 click, before the sub-choice is known. RBtrublow
            ' copies it into LBLanwendung3 and then replaces it with bez(11).
            LBLtrub.Text = bez(1)
            ' The first row takes RBanw3's caption. Sprache_eintragen sets that caption from
            ' bez(23).
            TXTanwendung.Text = RBanw3.Text

            ' The second row is shown before any RBtrub choice is tested. Its label text is set
            ' only inside the sub-choices. With none of them checked, the row is visible with an
            ' empty value under whatever caption an earlier click left.
            TXTanwendung2.Visible = True
            LBLanwendung2.Visible = True

            ' The RBanw3 chain tests RBtrublow, RBtrub200, RBtrub500 and RBtrub1000, then the
            ' combined group of RBtrublautertun, RBtrubwhirlpool and RBtrub100.
            If RBtrublow.Checked = True Then

                LBLanwendung3.Text = LBLtrub.Text

                ' RBtrublow puts its caption in the second row and uses the third row for the
                ' fresh-water sub-choice.
                TXTanwendung2.Text = RBtrublow.Text

                LBLanwendung2.Text = bez(1)

                ' Each RBanw3 sub-choice sets TXTwindows itself. With no RBtrub button checked, it
                ' keeps the value from the previous click.
                TXTwindows.Text = bez(0)

                ' The third row is shown before the fresh-water test. It stays visible, under the
                ' bez(11) label, even when none of the three fresh-water buttons is checked.
                TXTanwendung3.Visible = True
                LBLanwendung3.Visible = True

                LBLanwendung3.Text = bez(11)

                ' RBfreshohne shows no calibration fields. RBfreshtrub fills only TXTMB1.
                ' RBfreshtrubsak fills TXTMB2 and TXTMB3, and its TXTMB1 stays empty from the
                ' reset. If none of the three is checked, the third row is shown with empty text
                ' and no variant is checked.
                If RBfreshohne.Checked = True Then
                    ' RBfreshohne puts its caption in the third row and sets no TXTMB text.
                    TXTanwendung3.Text = RBfreshohne.Text


                    ' RBfreshohne is the only RBtrublow sub-choice that preselects RBBASIC.
                    RBBASIC.Visible = True
                    RBBASIC.Checked = True

                    ' RBCOMBINE is offered next to RBBASIC but left unchecked. BTNprint_Click
                    ' prints BASIC unless the user changes it.
                    RBCOMBINE.Visible = True

                ElseIf RBfreshtrub.Checked = True Then


                    ' RBfreshtrub's caption fills the third row.
                    TXTanwendung3.Text = RBfreshtrub.Text

                    ' RBfreshtrub and RBfreshtrubsak preselect RBCOMBINE and show no other
                    ' variant.
                    RBCOMBINE.Checked = True
                    RBCOMBINE.Visible = True

                    ' The LBLcal labels and TXTMB fields are made visible here. RBfreshohne does
                    ' not hide them, so after a click on this sub-choice they stay visible on a
                    ' later RBfreshohne click.
                    LBLcal1.Visible = True
                    ' With all three labels visible, BTNprint_Click writes all three calibration
                    ' lines, including the two empty ones.
                    LBLcal2.Visible = True
                    LBLcal3.Visible = True

                    TXTMB1.Visible = True
                    TXTMB2.Visible = True
                    TXTMB3.Visible = True

                    ' TXTMB2 and TXTMB3 are shown empty, so their MouseHover handlers show
                    ' bez(17), while the filled TXTMB1 shows bez(18).
                    TXTMB1.Text = "0...2 FTU"

                ElseIf RBfreshtrubsak.Checked = True Then


                    ' RBfreshtrubsak's caption fills the third row.
                    TXTanwendung3.Text = RBfreshtrubsak.Text

                    ' The variant and calibration setup is the same as for RBfreshtrub. Only the
                    ' TXTMB texts differ.
                    RBCOMBINE.Checked = True
                    RBCOMBINE.Visible = True
                    LBLcal1.Visible = True
                    LBLcal2.Visible = True
                    LBLcal3.Visible = True

                    TXTMB1.Visible = True
                    TXTMB2.Visible = True
                    TXTMB3.Visible = True

                    ' With TXTMB2 filled, its hover tooltip adds bez(19) and bez(20) to bez(18).
                    ' TXTMB1 stays empty and shows bez(17).
                    TXTMB2.Text = "0...2 FTU"
                    ' TXTMB3 carries a second range that is printed on the third calibration line.
                    TXTMB3.Text = "0...2 SAK(436)"

                End If

                ' This size chain covers only RB100, RB125, RB150, RB4i, RB4o and RB6i. With any
                ' other size the three TXTOPL fields stay empty and LBLnennweite stays hidden. The
                ' warning labels also keep their text from the previous click.
                If RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    ' RB100, RB4i and RB4o here repeat the RBf15 lengths for those sizes: 84, 8,
                    ' 8; 94, 8, 8; and 81,5, 8, 8. RB125, RB150 and RB6i have their own values.
                    TXTOPL.Text = "84"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    ' 109 is the largest first length written anywhere in this method.
                    TXTOPL.Text = "109"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    ' RB150 gives 106, 22, 22 here, with no warning. Every row of this short chain
                    ' clears the warnings.
                    TXTOPL.Text = "106"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "94"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "81,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    ' RB6i gets 103, 22, 37 here, unlike the common 46, 58, 58.
                    TXTOPL.Text = "103"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If

            ElseIf RBtrub200.Checked = True Then

                ' RBtrub200 writes TXTwindows itself, like every RBanw3 sub-choice.
                TXTwindows.Text = bez(0)

                LBLanwendung2.Visible = True
                TXTanwendung2.Visible = True

                ' bez(12) is the second-row caption for every EBC range choice: RBtrub200,
                ' RBtrub500, RBtrub1000 and RBtrub100.
                LBLanwendung2.Text = bez(12)

                ' RBtrub200, RBtrub500 and RBtrub1000 show and check only RBKALI, so the other
                ' three variants stay hidden from the reset.
                RBKALI.Checked = True
                RBKALI.Visible = True

                ' TXTMB1 holds the full range and TXTanwendung2 the same upper limit in short
                ' form, for example "0...200 EBC" and "...200 EBC". Change both together.
                ' RBtrub500 and RBtrub1000 follow the same pattern with 500 and 1000.
                TXTMB1.Text = "0...200 EBC"

                ' With all three labels visible, BTNprint_Click prints TXTMB1's range and two
                ' empty calibration lines.
                LBLcal1.Visible = True
                LBLcal2.Visible = True
                LBLcal3.Visible = True


                ' TXTMB2 and TXTMB3 are shown empty and keep the bez(17) hover tooltip.
                TXTMB1.Visible = True
                TXTMB2.Visible = True
                TXTMB3.Visible = True


                ' RBtrub200 does not fill the third row, so it stays hidden and the sheet has no
                ' third row.
                TXTanwendung2.Text = "...200 EBC"

                ' RBtrub200 has its own size table. None of its rows warns, so any checked size
                ' allows printing.
                If RB1_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB1_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    ' Worked example: RBtrub200 with RB100 gives 59, 19, 22. RBf15 gives 84, 8, 8
                    ' and RBf30 gives 39, 19, 42 for the same size.
                    TXTOPL.Text = "59"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "59"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    ' RB150 gets 56, 47, 47 here, one of the few RB150 rows that is not 34, 58,
                    ' 58.
                    TXTOPL.Text = "56"
                    TXTOPL1.Text = "47"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "44"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB25.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB25.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "6"
                    TXTOPL1.Text = "10"
                    TXTOPL2.Text = "10"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "41"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "31,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "58"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "57"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB40.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB40.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "22"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "60"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    ' 59,5 is RBtrub200's half value for RB4o.
                    TXTOPL.Text = "59,5"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB50.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB50.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB65.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB65.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "50"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    ' RB6i gets 57, 47, 58 under RBtrub200, with no warning.
                    TXTOPL.Text = "57"
                    TXTOPL1.Text = "47"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB80.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB80.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "54"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If

            ElseIf RBtrub500.Checked = True Then

                ' RBtrub500 repeats RBtrub200's setup step for step. Only the range texts and the
                ' size table differ.
                TXTwindows.Text = bez(0)
                LBLanwendung2.Visible = True
                TXTanwendung2.Visible = True

                ' The second-row caption bez(12) matches RBtrub200 and RBtrub1000.
                LBLanwendung2.Text = bez(12)

                ' RBKALI is again the only variant shown and checked.
                RBKALI.Checked = True
                RBKALI.Visible = True

                LBLcal1.Visible = True
                LBLcal2.Visible = True
                LBLcal3.Visible = True

                ' The full range and the short form in TXTanwendung2 below must name the same 500
                ' limit.
                TXTMB1.Text = "0...500 EBC"
                TXTMB1.Visible = True
                TXTMB2.Visible = True
                TXTMB3.Visible = True

                ' The short range goes to the second row, under the bez(12) caption.
                TXTanwendung2.Text = "...500 EBC"

                ' RBtrub500's table is the RBf30 table except at RB3i, RB3o and RB4i. For example,
                ' RB3i gives 40, 8, 37 here and 35, 8, 42 under RBf30.
                If RB1_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB1_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "39"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "36"
                    TXTOPL1.Text = "42"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "33"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB25.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB25.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "6"
                    TXTOPL1.Text = "10"
                    TXTOPL2.Text = "10"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "30"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "31,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3i.Text
                    TXTnennweite.Visible = True

                    ' Worked example: RBtrub500 with RB3i gives 40, 8, 37 and no warning.
                    TXTOPL.Text = "40"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3o.Text
                    TXTnennweite.Visible = True

                    ' RB3o and RB4o share 38,5, 22, 37 in this table.
                    TXTOPL.Text = "38,5"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB40.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB40.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "22"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    ' RB4i gets 36, 37, 37 here against 94, 8, 8 under RBf30.
                    TXTOPL.Text = "36"
                    TXTOPL1.Text = "37"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "38,5"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB50.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB50.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB65.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB65.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "39"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "46"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB80.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB80.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "40"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If

            ElseIf RBtrub1000.Checked = True Then

                ' RBtrub1000 also follows RBtrub200's setup. It differs only in the range texts
                ' and its size table.
                TXTwindows.Text = bez(0)
                LBLanwendung2.Visible = True
                TXTanwendung2.Visible = True

                LBLanwendung2.Text = bez(12)


                RBKALI.Checked = True
                RBKALI.Visible = True


                ' TXTMB1 and the second row's short text below must name the same 1000 limit.
                TXTMB1.Text = "0...1000 EBC"
                LBLcal1.Visible = True
                LBLcal2.Visible = True
                LBLcal3.Visible = True

                TXTMB1.Visible = True
                TXTMB2.Visible = True
                TXTMB3.Visible = True

                TXTanwendung2.Text = "...1000 EBC"

                ' RBtrub1000's table equals the RBnach3 table except at RB4i, RB4o and RB65. The
                ' warnings are the same in both.
                If RB1_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB1_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "47"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    ' RBtrub1000 blocks printing for RB150 and RB6i only.
                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(7)

                ElseIf RB2_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB25.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB25.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "6"
                    TXTOPL1.Text = "10"
                    TXTOPL2.Text = "10"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB3i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB3o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "18"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB40.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB40.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "11"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    ' RB4i gets 16, 47, 47 here, where RBnach3 gives 21, 42, 47.
                    TXTOPL.Text = "16"
                    TXTOPL1.Text = "47"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    ' RB4o gets 18,5, 37, 42 here, where RBnach3 gives 20,5, 19, 58.
                    TXTOPL.Text = "18,5"
                    TXTOPL1.Text = "37"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB50.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB50.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB65.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB65.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "16"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "46"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(8)

                ElseIf RB80.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB80.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If


            ElseIf RBtrublautertun.Checked = True Or RBtrubwhirlpool.Checked = True Or RBtrub100.Checked = True Then

                ' The three sub-choices of this group share one setup and one size table. Only the
                ' second-row texts, the variant and TXTwindows depend on which of them is checked.
                LBLanwendung2.Visible = True
                TXTanwendung2.Visible = True
                ' All three calibration labels and boxes are shown for each sub-choice in this
                ' group.
                LBLcal1.Visible = True
                LBLcal2.Visible = True
                LBLcal3.Visible = True
                TXTMB1.Visible = True
                TXTMB2.Visible = True
                TXTMB3.Visible = True

                ' The inner chain tests RBtrublautertun, RBtrubwhirlpool and RBtrub100 in that
                ' order, matching the Or condition above.
                If RBtrublautertun.Checked = True Then
                    LBLanwendung2.Text = bez(1)
                    TXTanwendung2.Text = RBtrublautertun.Text
                    ' RBtrublautertun preselects RBCOMBINE and shows only that variant.
                    RBCOMBINE.Checked = True
                    RBCOMBINE.Visible = True
                    ' RBtrublautertun uses bez(0) for TXTwindows, like most branches.
                    TXTwindows.Text = bez(0)

                ElseIf RBtrubwhirlpool.Checked = True Then
                    LBLanwendung2.Text = bez(1)
                    TXTanwendung2.Text = RBtrubwhirlpool.Text
                    ' RBKALI is preselected here while RBCOMBINE is shown beside it. The other two
                    ' sub-choices of this group offer only RBCOMBINE.
                    RBKALI.Checked = True
                    RBCOMBINE.Visible = True
                    RBKALI.Visible = True

                    ' Only this sub-choice writes bez(13) to TXTwindows; every other branch of
                    ' this method that writes it uses bez(0).
                    TXTwindows.Text = bez(13)

                ElseIf RBtrub100.Checked = True Then
                    ' RBtrub100 labels the second row with bez(12), like the other EBC range
                    ' choices, instead of bez(1).
                    TXTanwendung2.Text = "...100 EBC"
                    LBLanwendung2.Text = bez(12)

                    ' RBtrub100 also preselects RBCOMBINE alone, as RBtrublautertun does.
                    RBCOMBINE.Checked = True
                    RBCOMBINE.Visible = True

                    TXTwindows.Text = bez(0)
                End If

                ' This is written after the sub-choice test, so all three members of the group get
                ' the same range in TXTMB1.
                TXTMB1.Text = "0...100 EBC"


                ' The group's size table is its own. RB150 clears the warnings here, so with this
                ' group only RB6i blocks printing.
                If RB1_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB1_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "47"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    ' RB150 has the common 34, 58, 58 here, yet this row clears the warnings,
                    ' unlike the RBnach3 and RBtrub1000 rows for RB150.
                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2_5o.Text
                    TXTnennweite.Visible = True

                    ' RB2_5o gets 22, 19, 19 in this group, a combination used by no other RB2_5o
                    ' row.
                    TXTOPL.Text = "22"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB25.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB25.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "6"
                    TXTOPL1.Text = "10"
                    TXTOPL2.Text = "10"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB2i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2i.Text
                    TXTnennweite.Visible = True

                    ' Worked example: RBtrublautertun with RB2i gives 27, 8, 22, COMBINE as the
                    ' variant and 0...100 EBC in TXTMB1.
                    TXTOPL.Text = "27"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "26"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "28"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB40.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB40.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "22"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "26"
                    TXTOPL1.Text = "42"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "23,5"
                    TXTOPL1.Text = "37"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB50.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB50.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "23"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB65.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB65.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "22"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "46"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    ' The only warning row of this group.
                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(8)

                ElseIf RB80.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB80.Text
                    TXTnennweite.Visible = True

                    ' RB80 gets 25, 19, 37 here. The group's table is not shared with any other
                    ' sub-choice.
                    TXTOPL.Text = "25"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If

            End If

        ElseIf RBanw2.Checked = True Then

            ' Every RBanw2 sub-choice shows the calibration fields and preselects RBKALI. The
            ' sub-choice only selects the range text and the size table.
            TXTanwendung.Text = RBanw2.Text

            ' RBanw2 writes TXTwindows once for all its sub-choices, as RBanw1 does.
            TXTwindows.Text = bez(0)

            ' Only RBf15 shows the third row and uses this label. RBf30, RBf60 and RBf150 write
            ' their choice to the second row instead, under the LBLfarbe text set next. With RBf15
            ' that second-row label gets its text but is not made visible here.
            LBLanwendung3.Text = bez(10)

            ' Sprache_eintragen gives LBLfarbe bez(10), the same text written to LBLanwendung3
            ' above. After a language load, both row labels read alike.
            LBLanwendung2.Text = LBLfarbe.Text

            LBLcal1.Visible = True
            LBLcal2.Visible = True
            LBLcal3.Visible = True
            TXTMB1.Visible = True
            TXTMB2.Visible = True
            TXTMB3.Visible = True

            ' Every RBanw2 sub-choice shows only RBKALI. BTNprint_Click therefore prints KALI
            ' unless the user changes the variant.
            RBKALI.Checked = True
            RBKALI.Visible = True

            If RBf15.Checked = True Then
                LBLanwendung3.Visible = True
                ' With RBf15, the third row carries the choice while the second row stays hidden
                ' from the reset.
                TXTanwendung3.Text = RBf15.Text
                TXTanwendung3.Visible = True


                ' The RBanw2 range texts are written literally per sub-choice: RBf15 gives "0...10
                ' EBC", RBf30 "0...30 EBC", RBf60 "0...60 EBC" and RBf150 "0...120 EBC". None of
                ' them is taken from the button text.
                TXTMB1.Text = "0...10 EBC"

                If RB1_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB1_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    ' Worked example: RBanw2, RBf15 and RB100 give 84, 8, 8 with 0...10 EBC in
                    ' TXTMB1.
                    TXTOPL.Text = "84"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "98"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "100"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "44"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB25.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB25.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "6"
                    TXTOPL1.Text = "10"
                    TXTOPL2.Text = "10"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "41"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "31,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "69"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "57"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB40.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB40.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "22"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "94"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "81,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB50.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB50.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB65.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB65.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "50"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    ' RB6i gets 98, 22, 42 here, as in the RBnach2 RBf15 table.
                    TXTOPL.Text = "98"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB80.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB80.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "65"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If

            ElseIf RBf30.Checked = True Then
                ' From RBf30 on, RBanw2 puts the choice in the second row under the LBLfarbe
                ' caption. The third row stays hidden.
                LBLanwendung2.Visible = True
                TXTanwendung2.Text = RBf30.Text
                TXTanwendung2.Visible = True

                ' Only TXTMB1 is filled; TXTMB2 and TXTMB3 are shown empty.
                TXTMB1.Text = "0...30 EBC"

                ' This table matches the RBnach2 RBf30 table value for value. Like it, it has no
                ' warning rows.
                If RB1_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB1_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "39"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "36"
                    TXTOPL1.Text = "42"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "33"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB25.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB25.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "6"
                    TXTOPL1.Text = "10"
                    TXTOPL2.Text = "10"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "30"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "31,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "35"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "36"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB40.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB40.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "22"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "94"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "38,5"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB50.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB50.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB65.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB65.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "39"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "46"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB80.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB80.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "40"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If


            ElseIf RBf60.Checked = True Then
                ' RBf60 uses the second row, as RBf30 does.
                LBLanwendung2.Visible = True
                TXTanwendung2.Text = RBf60.Text
                TXTanwendung2.Visible = True

                ' The range is written before the size test, so it is set even when no size row
                ' matches.
                TXTMB1.Text = "0...60 EBC"

                If RB1_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB1_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "8"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "47"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    ' RBf60 blocks printing for RB150 (bez(7)) and RB6i (bez(8)), as RBnach3 does.
                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(7)

                ElseIf RB2_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB25.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB25.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "6"
                    TXTOPL1.Text = "10"
                    TXTOPL2.Text = "10"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB2o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20,5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "19"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "18"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB40.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB40.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "11"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "19"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "21"
                    TXTOPL1.Text = "42"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20,5"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB50.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB50.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB65.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB65.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "21"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "46"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(8)

                ElseIf RB80.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB80.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "20"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If

            ElseIf RBf150.Checked = True Then
                ' RBf150 also uses the second row for its caption.
                LBLanwendung2.Visible = True
                TXTanwendung2.Text = RBf150.Text
                TXTanwendung2.Visible = True

                ' The RBf150 range text uses 120, not 150. It is written literally and not taken
                ' from the button caption.
                TXTMB1.Text = "0...120 EBC"

                ' The RBanw2 RBf150 table matches the RBnach2 RBf150 table value for value,
                ' warnings included.
                If RB1_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB1_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB100.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB100.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "5"
                    TXTOPL1.Text = "37"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB125.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB125.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "9"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(3)


                ElseIf RB150.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB150.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "34"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(3)

                ElseIf RB2_5o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2_5o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "4"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB25.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB25.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "6"
                    TXTOPL1.Text = "10"
                    TXTOPL2.Text = "10"

                    ' The RB25 warning with bez(9), found only in the two RBf150 tables.
                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(9)

                ElseIf RB2i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2i.Text
                    TXTnennweite.Visible = True


                    TXTOPL.Text = "7"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(4)

                ElseIf RB2o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB2o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "3,5"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "5"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB3o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB3o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "5"
                    TXTOPL1.Text = "22"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB40.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB40.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "8"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "22"

                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(5)

                ElseIf RB4i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "5"
                    TXTOPL1.Text = "47"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB4o.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB4o.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "3,5"
                    TXTOPL1.Text = "47"
                    TXTOPL2.Text = "47"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB50.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB50.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "5"
                    TXTOPL1.Text = "8"
                    TXTOPL2.Text = "37"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                ElseIf RB65.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB65.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "5"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "42"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""


                ElseIf RB6i.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB6i.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "46"
                    TXTOPL1.Text = "58"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = bez(2)
                    LBLalarm2.Text = bez(6)

                ElseIf RB80.Checked = True Then
                    LBLnennweite.Visible = True
                    TXTnennweite.Text = RB80.Text
                    TXTnennweite.Visible = True

                    TXTOPL.Text = "4"
                    TXTOPL1.Text = "19"
                    TXTOPL2.Text = "58"

                    LBLAlarm.Text = ""
                    LBLalarm2.Text = ""

                End If

            End If

        ElseIf RBanw4.Checked = True Then

            ' RBanw4 has no sub-choice level. The size alone selects the row, and the second and
            ' third rows stay hidden from the reset.
            TXTanwendung.Text = RBanw4.Text

            TXTwindows.Text = bez(0)

            ' RBBASIC is checked and RBToC is offered beside it, as in RBfw.
            RBBASIC.Checked = True
            RBBASIC.Visible = True

            ' RBToC is shown unchecked, so BTNprint_Click prints BASIC unless the user switches.
            RBToC.Visible = True

            TXTwindows.Text = bez(0)

            'Einstellung der Nenngröße enablen
            Nennweiten_enablen(True)

            ' Pdn and LBLdn move to x = 254 only in this branch. No other branch of this method
            ' moves them back, so they stay there after a later click on another application.
            Pdn.Left = 254
            LBLdn.Left = 254

            ' RBanw4's table follows the RBnach3 table for most sizes. It has its own lengths for
            ' RB2o, RB3o, RB4i, RB4o, RB50 and RB65. It adds a warning for RB40 and warns for RB6i
            ' with bez(6) instead of bez(8).
            If RB1_5o.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB1_5o.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "19"
                TXTOPL1.Text = "8"
                TXTOPL2.Text = "8"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""


            ElseIf RB100.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB100.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "20"
                TXTOPL1.Text = "22"
                TXTOPL2.Text = "58"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""

            ElseIf RB125.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB125.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "20"
                TXTOPL1.Text = "47"
                TXTOPL2.Text = "58"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""


            ElseIf RB150.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB150.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "34"
                TXTOPL1.Text = "58"
                TXTOPL2.Text = "58"

                LBLAlarm.Text = bez(2)
                LBLalarm2.Text = bez(7)

            ElseIf RB2_5o.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB2_5o.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "19"
                TXTOPL1.Text = "19"
                TXTOPL2.Text = "22"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""

            ElseIf RB25.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB25.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "6"
                TXTOPL1.Text = "10"
                TXTOPL2.Text = "10"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""

            ElseIf RB2i.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB2i.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "19"
                TXTOPL1.Text = "19"
                TXTOPL2.Text = "19"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""

            ElseIf RB2o.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB2o.Text
                TXTnennweite.Visible = True

                ' 17,5 is RBanw4's half value for RB2o, against 20,5 under RBnach3.
                TXTOPL.Text = "17,5"
                TXTOPL1.Text = "8"
                TXTOPL2.Text = "22"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""

            ElseIf RB3i.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB3i.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "19"
                TXTOPL1.Text = "19"
                TXTOPL2.Text = "47"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""


            ElseIf RB3o.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB3o.Text
                TXTnennweite.Visible = True

                ' RB3o gets 19, 19, 22 here, where RBnach3 gives 18, 8, 47.
                TXTOPL.Text = "19"
                TXTOPL1.Text = "19"
                TXTOPL2.Text = "22"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""


            ElseIf RB40.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB40.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "11"
                TXTOPL1.Text = "8"
                TXTOPL2.Text = "19"

                ' RB40 keeps RBnach3's lengths 11, 8, 19 but warns here with bez(5). Under RBnach3
                ' it does not warn.
                LBLAlarm.Text = bez(2)
                LBLalarm2.Text = bez(5)

            ElseIf RB4i.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB4i.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "5"
                TXTOPL1.Text = "47"
                TXTOPL2.Text = "58"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""

            ElseIf RB4o.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB4o.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "3,5"
                TXTOPL1.Text = "47"
                TXTOPL2.Text = "47"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""

            ElseIf RB50.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB50.Text
                TXTnennweite.Visible = True

                ' RB50 gets 16, 47, 47 here, unlike any other RB50 row.
                TXTOPL.Text = "16"
                TXTOPL1.Text = "47"
                TXTOPL2.Text = "47"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""

            ElseIf RB65.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB65.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "16"
                TXTOPL1.Text = "8"
                TXTOPL2.Text = "42"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""


            ElseIf RB6i.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB6i.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "46"
                TXTOPL1.Text = "58"
                TXTOPL2.Text = "58"

                ' RB6i warns with bez(6) here, the same second line RBmw and the RBf150 tables
                ' use.
                LBLAlarm.Text = bez(2)
                LBLalarm2.Text = bez(6)

            ElseIf RB80.Checked = True Then
                LBLnennweite.Visible = True
                TXTnennweite.Text = RB80.Text
                TXTnennweite.Visible = True

                TXTOPL.Text = "20"
                TXTOPL1.Text = "19"
                TXTOPL2.Text = "42"

                LBLAlarm.Text = ""
                LBLalarm2.Text = ""

            End If
        End If

        ' The panel is shown even if no application button is checked. It then holds only what the
        ' reset cleared and what earlier clicks left.
        Panel1.Visible = True

        ' Printing is offered only while LBLAlarm is empty. In Visual Basic a String compared with
        ' Nothing is compared as an empty string, so both tests are true exactly when LBLAlarm
        ' holds text. LBLAlarm is not cleared at the top of this method. If no size row ran on
        ' this click, the earlier warning stays and keeps the button hidden.
        If LBLAlarm.Text > "" Or Not LBLAlarm.Text = Nothing Then

            ' While this is hidden, no order sheet can be written. Btnend also stays hidden,
            ' because BTNprint_Click is what shows it.
            BTNprint.Visible = False

        Else

            ' Showing BTNprint here is the only route to printing in this method. The user must
            ' press BTNready again after any change of choice for the sheet to match.
            BTNprint.Visible = True

        End If

    End Sub


End Class 'Form1
