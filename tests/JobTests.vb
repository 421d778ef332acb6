''' <summary>
''' One test for each job the program offers, through Form1 as the program joins it.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub StartOpensTheWindowInTheSavedLanguage()
        Dim window As String = Nothing
        Using program = Start(NewFolder("de"), Text("de", 61), window)
            ' Killed before the assertion because disposing the Process does not end mono. A
            ' failing assert would otherwise leave the program running.
            program.Kill()
            Assert.NotNull(window)
        End Using
    End Sub

    <Fact>
    Public Sub EndProgramMenuClosesTheProgram()
        Dim window As String = Nothing
        ' NewFolder without a code writes no MpointconfigLang.txt. The English title is expected,
        ' so English is what the program shows when nothing is saved.
        Using program = Start(NewFolder(), Text("en", 61), window)
            Assert.NotNull(window)
            ' Gives the newly shown window time to take input before xdotool clicks into it.
            Threading.Thread.Sleep(2000)
            ' Opens the menu, then picks its second item, End program.
            Run("xdotool", "mousemove --window " & window & " 20 12 click 1")
            Threading.Thread.Sleep(1000)
            Run("xdotool", "key Down Down Return")
            ' WaitForExit gives false if the program still runs after 30 seconds. ExitCode can
            ' only be read once it has exited.
            Assert.True(program.WaitForExit(30000))
            Assert.Equal(0, program.ExitCode)
        End Using
    End Sub

    <Fact>
    Public Sub LanguageMenuPutsTheTextsInAndIsKeptForTheNextStart()
        Dim dir = NewFolder()
        Using form = Open(dir)
            form.Mde.PerformClick()
            ' Keys are line numbers of the language file, so each control must carry that German
            ' line; for example, 61 is the window title.
            Dim shown = New Dictionary(Of Integer, String) From {
                {61, form.Text}, {62, form.Mend.Text}, {63, form.Mmenu.Text}, {64, form.Mlang.Text},
                {46, form.LBLanw.Text}, {21, form.RBanw1.Text}, {25, form.RBnach1.Text}, {28, form.RBww.Text},
                {34, form.RBtrublow.Text}, {41, form.RBfreshohne.Text}, {45, form.LBLdn.Text}, {10, form.LBLfarbe.Text},
                {47, form.BTNready.Text}, {57, form.LBLwindows.Text}, {68, form.btnreset.Text}}
            For Each pair In shown
                Assert.Equal(Text("de", pair.Key), pair.Value)
            Next
            ' The two language items work as a pair: checking one unchecks the other.
            Assert.True(form.Mde.Checked)
            Assert.False(form.Men.Checked)
            ' The choice is saved as the first line of MpointconfigLang.txt in the working folder.
            Assert.Equal("de", IO.File.ReadAllLines(IO.Path.Combine(dir, "MpointconfigLang.txt"))(0))
        End Using
        ' A second form made in the same folder reads that file when it is constructed, so it
        ' comes up German without a click.
        Using form = Open(dir)
            Assert.Equal(Text("de", 61), form.Text)
            ' Switching back relabels the controls at once and overwrites the saved code.
            form.Men.PerformClick()
            Assert.Equal(Text("en", 21), form.RBanw1.Text)
            Assert.Equal("en", IO.File.ReadAllLines(IO.Path.Combine(dir, "MpointconfigLang.txt"))(0))
        End Using
    End Sub

    <Fact>
    Public Sub GuidedSelectionShowsEachGroupInItsColumn()
        Using form = Open(NewFolder())
            Pick(form, "RBanw2")
            Assert.True(form.Pfarbe.Visible And Not form.Pnach.Visible)
            ' Groups sit in columns at Left 254, 487 and 720, each 233 pixels apart. A group's
            ' column depends on how many groups precede it on the chosen path.
            Assert.Equal(254, form.Pfarbe.Left)
            Pick(form, "RBf15")
            Assert.True(form.Pdn.Visible)
            Assert.Equal(487, form.Pdn.Left)
            ' Continue stays hidden until a size in Pdn is picked.
            Assert.False(form.BTNready.Visible)
            Pick(form, "RB100")
            Assert.True(form.BTNready.Visible)

            Pick(form, "RBanw1")
            ' Changing the application hides every group of the previous path, the size group
            ' included.
            Assert.True(form.Pnach.Visible And Not form.Pfarbe.Visible And Not form.Pdn.Visible)
            ' Under application 1 the follow-up group takes the column at 254, which pushes colour
            ' to 487 and sizes to 720.
            Pick(form, "RBnach2 RBf30")
            Assert.Equal(487, form.Pfarbe.Left)
            Assert.Equal(720, form.Pdn.Left)
            Pick(form, "RBnach1")
            ' The phases list replaces the colour group rather than adding to it.
            Assert.True(form.PPhasen.Visible And Not form.Pfarbe.Visible)
            Pick(form, "RBww")
            Assert.True(form.Pdn.Visible)
            Assert.Equal(720, form.Pdn.Left)

            Pick(form, "RBanw3")
            Assert.True(form.Ptrub.Visible And Not form.PPhasen.Visible And Not form.Pdn.Visible)
            Assert.Equal(254, form.Ptrub.Left)
            ' A turbidity range of 100 leads straight to the sizes, in the column after turbidity.
            Pick(form, "RBtrub100")
            Assert.Equal(487, form.Pdn.Left)
            ' Low turbidity puts the fresh-water group in that column instead. Sizes then move to
            ' 720 once a fresh-water choice is made.
            Pick(form, "RBtrublow")
            Assert.True(form.Pfreshwater.Visible And Not form.Pdn.Visible)
            Assert.Equal(487, form.Pfreshwater.Left)
            Pick(form, "RBfreshohne")
            Assert.Equal(720, form.Pdn.Left)
            ' Only the enabled sizes are collected. Sorting the names keeps the comparison
            ' independent of the order of the panel's controls.
            Dim enabled = From size In form.Pdn.Controls.OfType(Of RadioButton)() Where size.Enabled Select size.Name Order By Name
            Assert.Equal({"RB100", "RB125", "RB150", "RB4i", "RB4o", "RB6i"}, enabled.ToArray())

            Pick(form, "RBanw4")
            ' Application 4 goes straight to sizes in the first column and hides the turbidity and
            ' fresh-water groups.
            Assert.True(form.Pdn.Visible And Not form.Ptrub.Visible And Not form.Pfreshwater.Visible)
            Assert.Equal(254, form.Pdn.Left)
        End Using
    End Sub

    <Fact>
    Public Sub ContinueFillsTheResultPanel()
        Using form = Open(NewFolder())
            ' Route: turbidity measuring, range up to 200 EBC, DN 100, then Continue.
            Pick(form, "RBanw3 RBtrub200 RB100 BTNready")
            Assert.Equal(Text("en", 23), form.TXTanwendung.Text)
            Assert.Equal(Text("en", 12), form.LBLanwendung2.Text)
            Assert.Equal("...200 EBC", form.TXTanwendung2.Text)
            Assert.False(form.TXTanwendung3.Visible)
            Assert.True(form.RBKALI.Visible And form.RBKALI.Checked)
            Assert.False(form.RBToC.Visible Or form.RBBASIC.Visible Or form.RBCOMBINE.Visible)
            Assert.Equal("DN 100", form.TXTnennweite.Text)
            ' The three lengths, OPL, OPL1 and OPL2, shown for the row of 200 EBC at DN 100.
            Assert.Equal({"59", "19", "22"}, {form.TXTOPL.Text, form.TXTOPL1.Text, form.TXTOPL2.Text})
            Assert.Equal(Text("en", 0), form.TXTwindows.Text)
            ' The measuring range runs from 0 up to the chosen turbidity limit.
            Assert.Equal("0...200 EBC", form.TXTMB1.Text)
            Assert.True(form.LBLcal1.Visible)
            ' An empty alarm label means no warning for this combination, and Print is offered.
            Assert.Equal("", form.LBLAlarm.Text)
            Assert.True(form.BTNprint.Visible)

            Pick(form, "RBtrub1000 RB150 BTNready")
            Assert.Equal(Text("en", 2), form.LBLAlarm.Text)
            Assert.Equal(Text("en", 7), form.LBLalarm2.Text)
            Assert.False(form.BTNprint.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PrintWritesTheSheetAndHandsItToTheViewer()
        Dim dir = NewFolder()
        ' A viewer of the test's own on the PATH notes what it was handed.
        Dim viewer = IO.Path.Combine(dir, "xdg-open")
        ' The script writes its first argument without a newline into "opened", so the file can be
        ' compared exactly with the sheet path.
        IO.File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > """ & dir & "/opened""" & vbLf)
        Run("chmod", "+x """ & viewer & """")
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' With dir first on PATH, the program reaches this script instead of the system xdg-open.
        ' Finally restores PATH for later tests.
        Environment.SetEnvironmentVariable("PATH", dir & ":" & path)
        Try
            Using form = Open(dir)
                Pick(form, "RBanw3 RBtrub200 RB100 BTNready BTNprint")
                Dim sheet = IO.Path.Combine(dir, "Mpointconfig.txt")
                ' Each line after the first two is an English caption, then ":   ", then its
                ' value. The last two values are left empty.
                Assert.Equal({
                    "Order No.:", Text("en", 49), Text("en", 50) & ":   KALI",
                    Text("en", 46) & ":   " & Text("en", 23), Text("en", 12) & ":   ...200 EBC",
                    Text("en", 45) & ":   DN 100", "OPL:   59mm", Text("en", 51) & ":   19mm", Text("en", 52) & ":   22mm",
                    Text("en", 57) & ":   " & Text("en", 0), Text("en", 56) & ":   °C",
                    Text("en", 53) & ":   0...200 EBC", Text("en", 54) & ":   ", Text("en", 55) & ":   "},
                    IO.File.ReadAllLines(sheet))
                Assert.True(form.Btnend.Visible)
                Dim opened = IO.Path.Combine(dir, "opened")
                ' The viewer runs on its own, so this polls for its output for up to 100 × 100 ms
                ' = 10 seconds.
                For i = 1 To 100
                    If IO.File.Exists(opened) Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.Equal(sheet, IO.File.ReadAllText(opened))
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

    <Fact>
    Public Sub ResetReturnsToTheStart()
        Using form = Open(NewFolder())
            ' Goes through application 2 to Continue and then resets. The form must return to its
            ' first state.
            Pick(form, "RBanw2 RBf60 RB50 BTNready btnreset")
            Assert.True(form.RBanw1.Checked And form.Panw.Visible And form.Pnach.Visible)
            Assert.False(form.PPhasen.Visible Or form.Pfarbe.Visible Or form.Ptrub.Visible Or form.Pfreshwater.Visible Or form.Pdn.Visible)
            ' Every result text box is emptied.
            Assert.All({form.TXTanwendung, form.TXTanwendung2, form.TXTnennweite, form.TXTOPL, form.TXTOPL1, form.TXTOPL2, form.TXTMB1},
                       Sub(box) Assert.Equal("", box.Text))
            Assert.False(form.RBKALI.Visible)
            Assert.False(form.BTNready.Visible Or form.BTNprint.Visible Or form.Btnend.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TooltipsShowTheLanguageTexts()
        Using form = Open(NewFolder())
            Assert.Equal(Text("en", 14) & vbCrLf & vbCrLf & Text("en", 15) & vbCrLf & Text("en", 16), Hover(form, form.TextBox1))
            Pick(form, "RBanw3 RBtrublow RBfreshtrubsak RB100 BTNready")
            Assert.Equal(Text("en", 17), Hover(form, form.TXTMB1))
            Assert.Equal(Text("en", 18) & vbCrLf & vbCrLf & Text("en", 19) & vbCrLf & Text("en", 20), Hover(form, form.TXTMB2))
            Assert.Equal(Text("en", 18), Hover(form, form.TXTMB3))
            ' This tip is fixed English text rather than a language line, and it is set on mouse
            ' enter, not hover. The helper is therefore told which protected method to invoke.
            Assert.Equal("MEBAK-conform", Hover(form, form.RBtrublautertun, "OnMouseEnter"))
            Assert.Equal(ToolTipIcon.Info, form.ToolTip1.ToolTipIcon)
        End Using
    End Sub

End Class
