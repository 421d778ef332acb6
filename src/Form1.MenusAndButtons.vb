' Handles the form's language menu, tooltips, option buttons and the print, end and reset buttons,
' with the shared bez array of texts at the centre. At load, the saved language code in
' MpointconfigLang.txt picks Mde_Click or Men_Click, and either one fills bez from a language
' file, relabels the controls through Sprache_eintragen and writes the code back. The tooltips and
' the printed sheet read bez, so they show the language last loaded. Choosing a nominal size shows
' BTNready, BTNprint writes and opens a text sheet built from label and textbox contents, and
' btnreset returns the form to its starting layout. Every file is found under the folder held in
' Instpfad.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '###############################################################
    '--------------------------------------------------------------
    '###############################################################

#Region "RB checked"

    ''' <summary>
    ''' Each nominal size button only reveals BTNready; since CheckedChanged also fires when a
    ''' button is cleared, unchecking a size shows BTNready as well.
    ''' </summary>
    Private Sub RB25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB25.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB40.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB50_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB50.CheckedChanged
        BTNready.Visible = True
    End Sub
    Private Sub RB65_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB65.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB80.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB100_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB100.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB125_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB125.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB150_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB150.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB1_5o_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB1_5o.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB2o_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2o.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB2_5o_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB2_5o.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB3o_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB3o.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB4o_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB4o.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB2i_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB2i.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB3i_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB3i.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB4i_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB4i.CheckedChanged
        BTNready.Visible = True
    End Sub

    Private Sub RB6i_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RB6i.CheckedChanged 'Verarbeitung der Nennweitenbuttons
        BTNready.Visible = True
    End Sub

    ''' <summary>
    ''' This is run on both check and uncheck. It moves the nominal size block to x = 720, shows it,
    ''' clears every size and enables them all.
    ''' </summary>
    Private Sub RBmw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBmw.CheckedChanged

        LBLdn.Left = 720
        Pdn.Left = 720


        LBLdn.Visible = True
        Pdn.Visible = True 'Wenn Meer- oder Abwasser neue Nennweitenauswahl einschalten

        Nennweite_checked(False)

        Nennweiten_enablen(True)

    End Sub

    ''' <summary>
    ''' Runs the same steps as RBmw_CheckedChanged, so changes to the size block layout must be made
    ''' in both handlers; it runs on uncheck as well as check, so switching this button either way
    ''' re-shows and resets the size block.
    ''' </summary>
    Private Sub RBfw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBfw.CheckedChanged

        LBLdn.Left = 720
        Pdn.Left = 720


        LBLdn.Visible = True
        Pdn.Visible = True 'Wenn Meer- oder Abwasser neue Nennweitenauswahl einschalten

        Nennweite_checked(False)

        Nennweiten_enablen(True)

    End Sub
#End Region

#Region "Tooltips"

    ''' <summary>
    ''' The tooltip text is rebuilt on every hover, so it follows a language switch without further
    ''' work.
    ''' </summary>
    Private Sub TextBox1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseHover
        ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        ' Joins bez(14), a blank line, bez(15) and bez(16) into one multi-line tooltip.
        ToolTip1.SetToolTip(Me.TextBox1, bez(14) + vbCrLf + vbCrLf + bez(15) + vbCrLf + bez(16))

    End Sub


    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub


    Private Sub TXTMB1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTMB1.MouseHover
        ' In VB a String compared with = Nothing also matches an empty string, so an empty box
        ' gets bez(17) and a filled one gets bez(18).
        If Me.TXTMB1.Text = "" Or Me.TXTMB1.Text = Nothing Then
            ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
            ToolTip1.SetToolTip(Me.TXTMB1, bez(17))
        Else : ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
            ToolTip1.SetToolTip(Me.TXTMB1, bez(18))
        End If
    End Sub

    Private Sub TXTMB2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTMB2.MouseHover
        If Me.TXTMB2.Text = "" Or Me.TXTMB2.Text = Nothing Then
            ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
            ToolTip1.SetToolTip(Me.TXTMB2, bez(17))
        Else : ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
            ' Unlike TXTMB1 and TXTMB3, a filled TXTMB2 adds bez(19) and bez(20) below bez(18)
            ' after a blank line.
            ToolTip1.SetToolTip(Me.TXTMB2, bez(18) + vbCrLf + vbCrLf + bez(19) + vbCrLf + bez(20))
        End If
    End Sub

    Private Sub TXTMB3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXTMB3.MouseHover
        If Me.TXTMB3.Text = "" Or Me.TXTMB3.Text = Nothing Then
            ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
            ToolTip1.SetToolTip(Me.TXTMB3, bez(17))
        Else : ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
            ToolTip1.SetToolTip(Me.TXTMB3, bez(18))
        End If
    End Sub

#End Region

#Region "Menus"

    ' Exit Programm
    Private Sub Mend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mend.Click
        End
    End Sub

    ' German setzen 
    Private Sub Mde_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Mde.Click

        Dim commentfile As String = ""
        Dim myread As IO.StreamReader
        ' The German texts are read from a file beside the program, so the wording can change
        ' without rebuilding.
        commentfile = Instpfad + "\Mpointconfigde.txt"
        myread = New IO.StreamReader(commentfile)
        Dim i As Integer

        ' Reads exactly 69 lines into bez(0) to bez(68); 68 is the highest index Sprache_eintragen
        ' uses, so a new text needs this bound and the one in Men_Click raised together. Once the
        ' file runs out, ReadLine returns Nothing for the remaining slots.
        For i = 0 To 68 'Anzahl gesamt aller Texte einfügen
            bez(i) = myread.ReadLine
        Next
        myread.Close()

        ' The two menu ticks are set as a pair so only the active language shows checked.
        Mde.Checked = True
        Men.Checked = False

        ' Controls are relabeled only after bez is completely filled, so no label mixes old and
        ' new texts.
        Sprache_eintragen()

        Dim commentfil As String = ""
        Dim mywrite As IO.StreamWriter
        commentfil = Instpfad + "\MpointconfigLang.txt"
        ' A StreamWriter opened on a path overwrites the file, leaving only "de", which Form1_Load
        ' reads at the next start.
        mywrite = New IO.StreamWriter(commentfil)
        mywrite.WriteLine("de")
        mywrite.Close()

    End Sub

    ''' <summary>
    ''' Copies fixed bez indices onto menu items, labels, option buttons and buttons; one text can
    ''' serve several controls, as bez(45) labels both LBLdn and LBLnennweite and bez(62) both Mend
    ''' and Btnend.
    ''' </summary>
    Private Sub Sprache_eintragen()
        'Menüs Leisten Sprache wählen
        Mde.Text = bez(66)
        Men.Text = bez(65)
        Mlang.Text = bez(64)
        Mmenu.Text = bez(63)
        Mend.Text = bez(62)
        '########################################################################
        'allgemeine Variablen
        LBLanw.Text = bez(46)
        RBanw1.Text = bez(21)
        RBanw2.Text = bez(22)
        RBanw3.Text = bez(23)
        RBanw4.Text = bez(24)
        LBLnach.Text = bez(44)
        RBnach1.Text = bez(25)
        RBnach2.Text = bez(26)
        RBnach3.Text = bez(27)
        LBLdn.Text = bez(45)
        Label1.Text = bez(49)
        LBLtyp.Text = bez(50)
        LBLtemp.Text = bez(56)
        '########################################################################
        'Seawater Variablen
        RBww.Text = bez(28)
        RBjbb.Text = bez(29)
        RBhbw.Text = bez(30)
        RBgb.Text = bez(31)
        RBmw.Text = bez(32)
        RBfw.Text = bez(33)
        '########################################################################
        'Trub Variablen
        RBtrublow.Text = bez(34)
        RBtrub100.Text = bez(35)
        RBtrub200.Text = bez(36)
        RBtrub500.Text = bez(37)
        RBtrub1000.Text = bez(38)
        RBtrublautertun.Text = bez(39)
        RBtrubwhirlpool.Text = bez(40)
        '########################################################################
        'Wasserquelle Variablen
        RBfreshohne.Text = bez(41)
        RBfreshtrub.Text = bez(42)
        RBfreshtrubsak.Text = bez(43)
        '########################################################################
        'Einstellung Variablen 
        TextBox2.Text = bez(58)
        TextBox3.Text = bez(59)
        TextBox4.Text = bez(60)
        ' The window caption also comes from the language file.
        Me.Text = bez(61)
        LBLwindows.Text = bez(57)

        LBLcal1.Text = bez(53)
        LBLcal2.Text = bez(54)
        LBLcal3.Text = bez(55)

        BTNready.Text = bez(47)
        BTNprint.Text = bez(48)
        LBLOPL1.Text = bez(51)
        LBLOPL2.Text = bez(52)
        LBLnennweite.Text = bez(45)
        LBLanwendung.Text = bez(46)
        LBLtrub.Text = bez(1)
        Btnend.Text = bez(62)

        Label6.Text = bez(67)
        btnreset.Text = bez(68)
        LBLfarbe.Text = bez(10)
    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the first line of the language file counts; an empty file gives Nothing, which
        ' matches no case below.
        Dim commentfile As String = ""
        Dim myread As IO.StreamReader
        commentfile = Instpfad + "\MpointconfigLang.txt"
        myread = New IO.StreamReader(commentfile)
        Dim Lang As String = myread.ReadLine()
        myread.Close()


        ' A code other than "de" or "en" leaves the designer's texts in place and bez unfilled.
        Select Case Lang
            Case "de"
                ' Calls the menu handler directly with placeholder arguments, which it does not
                ' read; the handler also writes the same code back to the language file.
                Mde_Click(2, Nothing)
            Case "en"
                Men_Click(2, Nothing)
        End Select

        ' Places PictureBox2 left-aligned with Panw and 5 pixels below it, so with Panw.Top = 100
        ' and Height = 200 it ends up at Top 305.
        PictureBox2.Left = Panw.Left
        PictureBox2.Top = Panw.Top + Panw.Height + 5
    End Sub

    ' English setzen
    Private Sub Men_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Men.Click

        Dim commentfile As String = ""
        Dim myread As IO.StreamReader
        ' Follows the same steps as Mde_Click but with the English file and the "en" code; the two
        ' handlers must stay in step.
        commentfile = Instpfad + "\Mpointconfigen.txt"
        myread = New IO.StreamReader(commentfile)
        Dim i As Integer

        For i = 0 To 68 'Anzahl gesamt aller Texte einfügen
            bez(i) = myread.ReadLine
        Next
        myread.Close()


        Mde.Checked = False
        Men.Checked = True

        Sprache_eintragen()

        Dim commentfil As String = ""
        Dim mywrite As IO.StreamWriter
        commentfil = Instpfad + "\MpointconfigLang.txt"
        mywrite = New IO.StreamWriter(commentfil)
        mywrite.WriteLine("en")
        mywrite.Close()
    End Sub

#End Region

#Region "Print, Ready, End, Reset"

    Private Sub BTNprint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTNprint.Click

        Dim commentfile As String = ""

        ' Each print overwrites the same sheet file, so only the last configuration is kept.
        commentfile = Instpfad + "\Mpointconfig.txt"

        Dim mywrite As IO.StreamWriter
        mywrite = New IO.StreamWriter(commentfile)

        mywrite.WriteLine("Order No.:")
        ' The line under the order number header is the bez(49) text, the same one shown on
        ' Label1.
        mywrite.WriteLine(bez(49))


        ' Only the first checked type among ToC, BASIC, KALI and COMBINE is written; with none
        ' checked the type line is left out.
        If RBToC.Checked = True Then
            mywrite.WriteLine(LBLtyp.Text + ":" + "   ToC")
        ElseIf RBBASIC.Checked = True Then
            mywrite.WriteLine(LBLtyp.Text + ":" + "   BASIC")
        ElseIf RBKALI.Checked = True Then
            mywrite.WriteLine(LBLtyp.Text + ":" + "   KALI")
        ElseIf RBCOMBINE.Checked = True Then
            mywrite.WriteLine(LBLtyp.Text + ":" + "   COMBINE")
        End If

        mywrite.WriteLine(LBLanwendung.Text + ":" + "   " + TXTanwendung.Text)
        ' Second and third application lines appear only when their labels are visible on the
        ' form.
        If LBLanwendung2.Visible = True Then
            mywrite.WriteLine(LBLanwendung2.Text + ":" + "   " + TXTanwendung2.Text)
        End If
        If LBLanwendung3.Visible = True Then
            mywrite.WriteLine(LBLanwendung3.Text + ":" + "   " + TXTanwendung3.Text)
        End If
        mywrite.WriteLine(LBLdn.Text + ":" + "   " + TXTnennweite.Text)
        ' The OPL values are written as typed, with "mm" appended and no check for numbers or
        ' empty text.
        mywrite.WriteLine(LBLOPL.Text + ":" + "   " + TXTOPL.Text + "mm")
        mywrite.WriteLine(LBLOPL1.Text + ":" + "   " + TXTOPL1.Text + "mm")
        mywrite.WriteLine(LBLOPL2.Text + ":" + "   " + TXTOPL2.Text + "mm")

        mywrite.WriteLine(LBLwindows.Text + ":" + "   " + TXTwindows.Text)
        ' The temperature from TextBox1 is written with a °C suffix.
        mywrite.WriteLine(LBLtemp.Text + ":" + "   " + TextBox1.Text + "°C")
        If LBLcal1.Visible = True Then
            mywrite.WriteLine(LBLcal1.Text + ":" + "   " + TXTMB1.Text)
        End If
        If LBLcal2.Visible = True Then
            mywrite.WriteLine(LBLcal2.Text + ":" + "   " + TXTMB2.Text)
        End If
        If LBLcal3.Visible = True Then
            mywrite.WriteLine(LBLcal3.Text + ":" + "   " + TXTMB3.Text)
        End If

        ' The writer is closed before the sheet is opened so the viewer sees the complete content.
        mywrite.Close()

        ' This opens the sheet with whatever program Windows has associated with .txt files. Mono
        ' cannot do that, so there the desktop's opener gets the sheet's real path.
        If Type.GetType("Mono.Runtime") Is Nothing Then
            Diagnostics.Process.Start(Instpfad + "\Mpointconfig.txt")
        Else
            ' The surrounding quotes keep a path containing spaces together as one argument to
            ' xdg-open.
            Diagnostics.Process.Start("xdg-open", """" + IO.Path.Combine(Instpfad, "Mpointconfig.txt") + """")
        End If


        ' The end button appears only once a sheet has been written.
        Btnend.Visible = True

    End Sub


    Private Sub Btnend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btnend.Click
        End
    End Sub

    ''' <summary>
    ''' Restores the starting layout: only the application and second selection panels stay visible,
    ''' with RBanw1 chosen and every other choice and text field cleared.
    ''' </summary>
    Private Sub btnreset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnreset.Click
        LBLanw.Visible = True
        Panw.Visible = True
        ' Setting Checked in code raises CheckedChanged just like a click, so the handlers of
        ' RBanw1 and of any button cleared below run during the reset.
        RBanw1.Checked = True
        LBLnach.Visible = True
        Pnach.Visible = True
        RBnach1.Checked = False
        RBnach2.Checked = False
        RBnach3.Checked = False

        LBLwas.Visible = False
        PPhasen.Visible = False
        RBww.Checked = False
        RBjbb.Checked = False
        RBhbw.Checked = False
        RBgb.Checked = False
        ' Clearing RBmw or RBfw while checked runs its handler, which shows the size block again;
        ' the later Pdn and LBLdn lines hide it once more, so this ordering matters.
        RBmw.Checked = False
        RBfw.Checked = False

        LBLfarbe.Visible = False
        Pfarbe.Visible = False
        RBf15.Checked = False
        RBf30.Checked = False
        RBf60.Checked = False
        RBf150.Checked = False

        LBLtrub.Visible = False
        Ptrub.Visible = False
        RBtrublow.Checked = False
        RBtrub100.Checked = False
        RBtrub200.Checked = False
        RBtrub500.Checked = False
        RBtrub1000.Checked = False
        RBtrublautertun.Checked = False
        RBtrubwhirlpool.Checked = False

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        RBfreshohne.Checked = False
        RBfreshtrub.Checked = False
        RBfreshtrubsak.Checked = False

        LBLdn.Visible = False
        Pdn.Visible = False
        ' Clearing a checked size button runs its handler, which sets BTNready visible again.
        RB25.Checked = False
        RB40.Checked = False
        RB50.Checked = False
        RB65.Checked = False
        RB80.Checked = False
        RB100.Checked = False
        RB125.Checked = False
        RB150.Checked = False
        RB1_5o.Checked = False
        RB2o.Checked = False
        RB2_5o.Checked = False
        RB3o.Checked = False
        RB4o.Checked = False
        RB2i.Checked = False
        RB3i.Checked = False
        RB4i.Checked = False
        RB6i.Checked = False

        RBBASIC.Visible = False
        RBToC.Visible = False
        RBKALI.Visible = False
        RBCOMBINE.Visible = False

        TXTanwendung.Text = ""
        TXTanwendung2.Text = ""
        TXTanwendung3.Text = ""
        TXTnennweite.Text = ""
        TXTOPL.Text = ""
        TXTOPL1.Text = ""
        TXTOPL2.Text = ""
        TXTMB1.Text = ""
        TXTMB2.Text = ""
        TXTMB3.Text = ""
        TextBox1.Text = ""

        ' BTNready is hidden only after all buttons are cleared; moved earlier, the size button
        ' handlers would show it again.
        BTNready.Visible = False
        BTNprint.Visible = False
        Btnend.Visible = False
    End Sub

#End Region

End Class
