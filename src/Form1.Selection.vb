' Drives a left-to-right cascade of radio-button panels, where the choice in Panw decides which
' panel appears next and each later choice reveals the next one, ending at the size panel Pdn.
' RBanw1 leads to Pnach, which in turn leads to the phases panel PPhasen, the colour panel Pfarbe
' or the sizes directly. RBanw2 goes through colour. RBanw3 goes through turbidity and, for
' RBtrublow, fresh water. RBanw4 shows the sizes at once. Panels are moved into columns at Left
' 254, 487 and 720, level with Panw, so one panel can land in different columns depending on the
' path; every CheckedChanged handler hides Btnend and clears some or all choices in the panel it
' reveals. Handlers never test whether their button became checked or unchecked, so they also run
' when another handler clears their button, and the order of clearing and hiding inside a handler
' decides what stays visible.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each mouse entry and sets ToolTipIcon on the ToolTip1 component itself, so the Info
    ''' icon then applies to every tooltip that component shows, not only this button's.
    ''' </summary>
    Private Sub RBtrublautertun_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RBtrublautertun.MouseEnter
        ToolTip1.ToolTipIcon = ToolTipIcon.Info
        ToolTip1.SetToolTip(RBtrublautertun, "MEBAK-conform")
    End Sub

    ''' <summary>
    ''' First path: shows the Pnach choice and hides the panels further right, so no earlier colour,
    ''' phase, turbidity or size choice stays on screen.
    ''' </summary>
    Private Sub RBanw1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBanw1.CheckedChanged
        LBLnach.Visible = True
        Pnach.Visible = True

        LBLwas.Visible = False
        PPhasen.Visible = False
        LBLfarbe.Visible = False
        Pfarbe.Visible = False
        LBLtrub.Visible = False
        Ptrub.Visible = False
        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        ' Clearing a checked RBnach button runs that button's handler, and RBnach3's handler shows
        ' Pdn, which is why the size panel is hidden only after these lines.
        RBnach1.Checked = False
        RBnach2.Checked = False
        RBnach3.Checked = False

        LBLdn.Visible = False
        Pdn.Visible = False
        Btnend.Visible = False
    End Sub

    ''' <summary>
    ''' Second path: colour goes straight into the second column at Left 254, taking the place Pnach
    ''' would use.
    ''' </summary>
    Private Sub RBanw2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBanw2.CheckedChanged

        ' The label follows LBLanw and the panel follows Panw, so both rows stay level with the
        ' first column.
        LBLfarbe.Top = LBLanw.Top
        Pfarbe.Top = Panw.Top
        LBLfarbe.Left = 254
        Pfarbe.Left = 254
        LBLnach.Visible = False
        Pnach.Visible = False

        LBLwas.Visible = False
        PPhasen.Visible = False
        LBLfarbe.Visible = True
        Pfarbe.Visible = True
        LBLtrub.Visible = False
        Ptrub.Visible = False
        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False

        LBLdn.Visible = False
        Pdn.Visible = False
        RBf15.Checked = False
        RBf150.Checked = False
        RBf30.Checked = False
        RBf60.Checked = False
        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Shows the phases group, clears its choices and hides colour, turbidity, fresh water and the
    ''' sizes group.
    ''' </summary>
    Private Sub RBnach1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBnach1.CheckedChanged
        LBLwas.Visible = True
        PPhasen.Visible = True

        ' Cleared before the sizes are hidden, because clearing a checked phase shows them again.
        RBww.Checked = False
        RBjbb.Checked = False
        RBhbw.Checked = False
        RBgb.Checked = False
        RBmw.Checked = False
        RBfw.Checked = False

        LBLdn.Visible = False
        Pdn.Visible = False

        LBLfarbe.Visible = False
        Pfarbe.Visible = False
        LBLtrub.Visible = False
        Ptrub.Visible = False
        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False

        Btnend.Visible = False

    End Sub

    Private Sub RBnach2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBnach2.CheckedChanged

        ' Under RBanw1 the colour panel moves to the third column at 487, right of Pnach, so a
        ' later colour choice must put Pdn one column further right (see RBf15).
        LBLfarbe.Top = LBLanw.Top
        Pfarbe.Top = Panw.Top
        LBLfarbe.Left = 487
        Pfarbe.Left = 487

        ' As under RBanw2 the colour choices are cleared, here before the sizes are hidden.
        RBf15.Checked = False
        RBf150.Checked = False
        RBf30.Checked = False
        RBf60.Checked = False

        LBLdn.Visible = False
        Pdn.Visible = False

        LBLwas.Visible = False
        PPhasen.Visible = False
        LBLfarbe.Visible = True
        Pfarbe.Visible = True
        LBLtrub.Visible = False
        Ptrub.Visible = False
        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Third path: turbidity in the second column, with its label caption taken from element 1 of
    ''' bez each time this runs.
    ''' </summary>
    Private Sub RBanw3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBanw3.CheckedChanged

        LBLtrub.Top = LBLanw.Top
        Ptrub.Top = Panw.Top
        LBLtrub.Left = 254
        Ptrub.Left = 254

        LBLdn.Visible = False
        Pdn.Visible = False

        LBLwas.Visible = False
        LBLnach.Visible = False
        Pnach.Visible = False
        PPhasen.Visible = False

        LBLfarbe.Visible = False
        Pfarbe.Visible = False
        LBLtrub.Text = bez(1)
        LBLtrub.Visible = True
        Ptrub.Visible = True
        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        RBtrublow.Checked = False
        RBtrub100.Checked = False
        RBtrub1000.Checked = False
        RBtrub200.Checked = False
        RBtrub500.Checked = False
        RBtrublautertun.Checked = False
        RBtrubwhirlpool.Checked = False
        Btnend.Visible = False


    End Sub

    ''' <summary>
    ''' Only this turbidity choice asks about fresh water, placed in the third column; the size
    ''' panel stays hidden until a fresh-water option is picked.
    ''' </summary>
    Private Sub RBtrublow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtrublow.CheckedChanged

        LBLfreshwater.Top = LBLanw.Top
        Pfreshwater.Top = Panw.Top
        LBLfreshwater.Left = 487
        Pfreshwater.Left = 487

        LBLfreshwater.Visible = True
        Pfreshwater.Visible = True

        RBfreshohne.Checked = False
        RBfreshtrub.Checked = False
        RBfreshtrubsak.Checked = False

        LBLdn.Visible = False
        Pdn.Visible = False
        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Turbidity choices other than RBtrublow go straight to sizes in the third column with all 17
    ''' enabled and cleared; fresh water is hidden because RBtrublow may have shown it.
    ''' </summary>
    Private Sub RBtrub100_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtrub100.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        ' Pdn.Top is not set here, so the panel keeps its last vertical position; RBanw4 and the
        ' fresh-water handlers set it to Panw.Top.
        LBLdn.Left = 487
        Pdn.Left = 487

        LBLdn.Visible = True
        Pdn.Visible = True

        Nennweiten_enablen(True)
        Nennweite_checked(False)

        Btnend.Visible = False
    End Sub

    ''' <summary>
    ''' Same steps as RBtrub100: sizes in the third column, all enabled and cleared.
    ''' </summary>
    Private Sub RBtrub1000_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtrub1000.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        LBLdn.Left = 487
        Pdn.Left = 487

        LBLdn.Visible = True
        Pdn.Visible = True

        Nennweiten_enablen(True)

        Nennweite_checked(False)

        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Same steps as RBtrub100.
    ''' </summary>
    Private Sub RBtrub200_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtrub200.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        LBLdn.Left = 487
        Pdn.Left = 487

        LBLdn.Visible = True
        Pdn.Visible = True

        Nennweiten_enablen(True)

        Nennweite_checked(False)

        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Same steps as RBtrub100.
    ''' </summary>
    Private Sub RBtrub500_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtrub500.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        LBLdn.Left = 487
        Pdn.Left = 487

        LBLdn.Visible = True
        Pdn.Visible = True

        Nennweiten_enablen(True)

        Nennweite_checked(False)

        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Same steps as RBtrub100; the Info tooltip for this button is set on mouse entry.
    ''' </summary>
    Private Sub RBtrublautertun_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtrublautertun.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        LBLdn.Left = 487
        Pdn.Left = 487

        LBLdn.Visible = True
        Pdn.Visible = True

        Nennweiten_enablen(True)

        Nennweite_checked(False)

        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Same steps as RBtrub100.
    ''' </summary>
    Private Sub RBtrubwhirlpool_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBtrubwhirlpool.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False
        LBLdn.Left = 487
        Pdn.Left = 487

        LBLdn.Visible = True
        Pdn.Visible = True

        Nennweiten_enablen(True)
        Nennweite_checked(False)

        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Fourth path: every intermediate panel is hidden and the sizes move into the second column at
    ''' 254, level with Panw.
    ''' </summary>
    Private Sub RBanw4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBanw4.CheckedChanged

        LBLnach.Visible = False
        Pnach.Visible = False
        LBLwas.Visible = False
        PPhasen.Visible = False
        LBLfarbe.Visible = False
        Pfarbe.Visible = False
        LBLtrub.Visible = False
        Ptrub.Visible = False
        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False

        LBLdn.Left = 254
        LBLdn.Top = LBLanw.Top
        Pdn.Left = 254
        Pdn.Top = Panw.Top

        LBLdn.Visible = True
        Pdn.Visible = True
        ' A fresh-water choice under RBanw3 may have disabled 11 sizes.
        Nennweiten_enablen(True)

        ' Clears 15 sizes by hand; RB4i and RB4o are not in this list and keep their state.
        RB1_5o.Checked = False
        RB100.Checked = False
        RB125.Checked = False
        RB150.Checked = False
        RB2_5o.Checked = False
        RB25.Checked = False
        RB2i.Checked = False
        RB2o.Checked = False
        RB3i.Checked = False
        RB3o.Checked = False
        RB40.Checked = False
        RB50.Checked = False
        RB65.Checked = False
        RB6i.Checked = False
        RB80.Checked = False
        Btnend.Visible = False

    End Sub


    ''' <summary>
    ''' A fresh-water choice leaves six sizes usable: Nennweiten_enablen(False) disables the other
    ''' 11, and only RB100, RB125, RB150, RB4i, RB6i and RB4o are then cleared. Pdn goes to the
    ''' fourth column at 720, because turbidity and fresh water fill the second and third.
    ''' </summary>
    Private Sub RBfreshohne_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBfreshohne.CheckedChanged

        Nennweiten_enablen(False)

        LBLdn.Left = 720
        LBLdn.Top = LBLanw.Top
        Pdn.Left = 720
        Pdn.Top = Panw.Top

        LBLdn.Visible = True
        Pdn.Visible = True
        RB100.Checked = False
        RB125.Checked = False
        RB150.Checked = False
        RB4i.Checked = False
        RB6i.Checked = False
        RB4o.Checked = False

        Btnend.Visible = False
    End Sub

    ''' <summary>
    ''' Toggles Enabled on 11 of the 17 size buttons; RB100, RB125, RB150, RB4i, RB6i and RB4o are
    ''' not touched, whatever value is passed. The parameter is untyped, so its value is converted
    ''' to Boolean at each assignment.
    ''' </summary>
    Private Sub Nennweiten_enablen(ByVal En)
        RB1_5o.Enabled = En
        RB2_5o.Enabled = En
        RB25.Enabled = En
        RB2i.Enabled = En
        RB2o.Enabled = En
        RB3i.Enabled = En
        RB3o.Enabled = En
        RB40.Enabled = En
        RB50.Enabled = En
        RB65.Enabled = En
        RB80.Enabled = En

    End Sub

    ''' <summary>
    ''' Sets Checked on all 17 size buttons; every caller here passes False to clear the size
    ''' choice, and each button that was checked raises its own CheckedChanged as it is cleared.
    ''' </summary>
    Private Sub Nennweite_checked(ByVal Ch)
        RB1_5o.Checked = Ch
        RB2_5o.Checked = Ch
        RB25.Checked = Ch
        RB2i.Checked = Ch
        RB2o.Checked = Ch
        RB3i.Checked = Ch
        RB3o.Checked = Ch
        RB40.Checked = Ch
        RB50.Checked = Ch
        RB65.Checked = Ch
        RB80.Checked = Ch
        RB100.Checked = Ch
        RB125.Checked = Ch
        RB150.Checked = Ch
        RB4i.Checked = Ch
        RB6i.Checked = Ch
        RB4o.Checked = Ch

    End Sub

    ''' <summary>
    ''' Same steps as RBfreshohne: sizes in the fourth column, with 11 disabled and the six usable
    ''' ones cleared.
    ''' </summary>
    Private Sub RBfreshtrub_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBfreshtrub.CheckedChanged

        Nennweiten_enablen(False)

        LBLdn.Left = 720
        LBLdn.Top = LBLanw.Top
        Pdn.Left = 720
        Pdn.Top = Panw.Top

        LBLdn.Visible = True
        Pdn.Visible = True
        RB100.Checked = False
        RB125.Checked = False
        RB150.Checked = False
        RB4i.Checked = False
        RB6i.Checked = False
        RB4o.Checked = False

        Btnend.Visible = False
    End Sub

    ''' <summary>
    ''' Same steps as RBfreshohne.
    ''' </summary>
    Private Sub RBfreshtrubsak_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBfreshtrubsak.CheckedChanged

        Nennweiten_enablen(False)

        LBLdn.Left = 720
        LBLdn.Top = LBLanw.Top
        Pdn.Left = 720
        Pdn.Top = Panw.Top

        LBLdn.Visible = True
        Pdn.Visible = True
        RB100.Checked = False
        RB125.Checked = False
        RB150.Checked = False
        RB4i.Checked = False
        RB6i.Checked = False
        RB4o.Checked = False

        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Puts Pdn one column right of the colour panel. Under RBanw1, RBnach2 placed Pfarbe at 487,
    ''' so Pdn goes to 720; under RBanw2, Pfarbe sits at 254, so Pdn goes to 487.
    ''' </summary>
    Private Sub RBf15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBf15.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False

        If RBanw1.Checked = True Then
            LBLdn.Left = 720
            Pdn.Left = 720
        Else
            LBLdn.Left = 487
            Pdn.Left = 487
        End If

        LBLdn.Visible = True
        Pdn.Visible = True
        ' Re-enabling matters because a fresh-water choice on the turbidity path may have left 11
        ' sizes disabled.
        Nennweiten_enablen(True)

        Nennweite_checked(False)

        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Same column rule as RBf15.
    ''' </summary>
    Private Sub RBf30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBf30.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False

        If RBanw1.Checked = True Then
            LBLdn.Left = 720
            Pdn.Left = 720
        Else
            LBLdn.Left = 487
            Pdn.Left = 487
        End If

        LBLdn.Visible = True
        Pdn.Visible = True

        Nennweiten_enablen(True)

        Nennweite_checked(False)
        Btnend.Visible = False
    End Sub

    ''' <summary>
    ''' Same column rule as RBf15.
    ''' </summary>
    Private Sub RBf60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBf60.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False

        If RBanw1.Checked = True Then
            LBLdn.Left = 720
            Pdn.Left = 720
        Else
            LBLdn.Left = 487
            Pdn.Left = 487
        End If

        LBLdn.Visible = True
        Pdn.Visible = True
        Nennweiten_enablen(True)

        Nennweite_checked(False)
        Btnend.Visible = False
    End Sub

    ''' <summary>
    ''' Same column rule as RBf15.
    ''' </summary>
    Private Sub RBf150_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBf150.CheckedChanged

        LBLfreshwater.Visible = False
        Pfreshwater.Visible = False

        If RBanw1.Checked = True Then
            LBLdn.Left = 720
            Pdn.Left = 720
        Else
            LBLdn.Left = 487
            Pdn.Left = 487
        End If

        LBLdn.Visible = True
        Pdn.Visible = True

        Nennweiten_enablen(True)

        Nennweite_checked(False)

        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' This follow-up choice skips phases and colour and shows all 17 sizes in the third column,
    ''' enabled and cleared.
    ''' </summary>
    Private Sub RBnach3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBnach3.CheckedChanged

        LBLwas.Visible = False
        PPhasen.Visible = False
        LBLfarbe.Visible = False
        Pfarbe.Visible = False
        Nennweiten_enablen(True)
        Nennweite_checked(False)

        LBLdn.Left = 487
        LBLdn.Visible = True
        Pdn.Left = 487
        Pdn.Visible = True
        Btnend.Visible = False
    End Sub

    ''' <summary>
    ''' A phase choice puts the sizes in the fourth column, right of PPhasen. Sizes are cleared
    ''' before being re-enabled, the reverse of the turbidity handlers' order, which leaves the same
    ''' end state.
    ''' </summary>
    Private Sub RBww_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBww.CheckedChanged

        LBLdn.Left = 720
        Pdn.Left = 720
        LBLdn.Visible = True
        Pdn.Visible = True
        Nennweite_checked(False)

        Nennweiten_enablen(True)
        Btnend.Visible = False

    End Sub

    ''' <summary>
    ''' Same steps as RBww.
    ''' </summary>
    Private Sub RBjbb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBjbb.CheckedChanged

        LBLdn.Left = 720
        Pdn.Left = 720
        LBLdn.Visible = True
        Pdn.Visible = True
        Nennweite_checked(False)
        Nennweiten_enablen(True)
        Btnend.Visible = False
    End Sub

    ''' <summary>
    ''' Same steps as RBww.
    ''' </summary>
    Private Sub RBhbw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBhbw.CheckedChanged

        LBLdn.Left = 720
        Pdn.Left = 720
        LBLdn.Visible = True
        Pdn.Visible = True
        Nennweite_checked(False)

        Nennweiten_enablen(True)
        Btnend.Visible = False
    End Sub

    ''' <summary>
    ''' Same steps as RBww.
    ''' </summary>
    Private Sub RBgb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBgb.CheckedChanged

        LBLdn.Left = 720
        Pdn.Left = 720
        LBLdn.Visible = True
        Pdn.Visible = True
        Nennweite_checked(False)
        Nennweiten_enablen(True)
        Btnend.Visible = False
    End Sub

End Class
