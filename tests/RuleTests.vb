''' <summary>
''' The rules that the guided selection rests on: which groups each choice shows and which sizes
''' it leaves open.
''' </summary>
Public Class SelectionRules

    <Theory>
    <InlineData("RBanw1 RBnach1 RBfw")>
    <InlineData("RBanw4 RB100 BTNready")>
    <InlineData("RBanw4")>
    Public Sub ChoicesAfterFreshWaterOpenTheSizesAgain(ByVal path As String)
        Using form = Open(NewFolder())
            Pick(form, "RBanw3 RBtrublow RBfreshohne")
            Assert.False(form.RB25.Enabled)
            Pick(form, path)
            Assert.True(form.Pdn.Controls.OfType(Of RadioButton)().All(Function(size) size.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub EachChoiceHidesTheGroupsOfTheOthers()
        Using form = Open(NewFolder())
            ' Turbidity after "Turbidity and Color" takes the sizes away from the phases list.
            Pick(form, "RBanw1 RBnach3")
            Assert.True(form.Pdn.Visible)
            Pick(form, "RBnach1")
            Assert.True(form.PPhasen.Visible And Not form.Pdn.Visible)
            ' Turbidity measuring hides the follow-up group with its caption.
            Pick(form, "RBanw3")
            Assert.False(form.Pnach.Visible Or form.LBLnach.Visible)
        End Using
    End Sub

    <Theory>
    <InlineData("RBnach1 RBww RBnach2 RBnach1 RBww")>
    <InlineData("RBnach2 RBf150 RBnach1 RBnach2 RBf150")>
    Public Sub AChoiceTakenAgainAfterGoingBackShowsTheSizes(ByVal path As String)
        Using form = Open(NewFolder())
            Pick(form, "RBanw1 " & path)
            Assert.True(form.Pdn.Visible)
        End Using
    End Sub

End Class

''' <summary>
''' The rules of Continue's tables: the choice that is checked now decides the row, every row's
''' lengths fit its pipe, and its warning has its headline.
''' </summary>
Public Class ResultRules

    <Fact>
    Public Sub ChoicesOfAPathLeftEarlierDoNotDecideTheRow()
        Using form = Open(NewFolder())
            ' RBf60, picked under Color, is left when Turbidity replaces Color.
            Pick(form, "RBanw1 RBnach2 RBf60 RBnach1 RBww RB150 BTNready")
            Assert.Equal(Text("en", 28), form.TXTanwendung3.Text)
            Assert.Equal({"50", "42", "58"}, {form.TXTOPL.Text, form.TXTOPL1.Text, form.TXTOPL2.Text})
            Assert.Equal("", form.LBLAlarm.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutASizeRowTheLengthsStayEmpty()
        Using form = Open(NewFolder())
            Pick(form, "RBanw2 RBf15 RB100 BTNready")
            Assert.Equal("84", form.TXTOPL.Text)
            ' Another colour range clears the size, and Continue stays offered.
            Pick(form, "RBf30 BTNready")
            Assert.Equal({"", "", "", ""}, {form.TXTnennweite.Text, form.TXTOPL.Text, form.TXTOPL1.Text, form.TXTOPL2.Text})
            Assert.False(form.LBLnennweite.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ProductIdentificationKeepsTheApplicationCaption()
        Using form = Open(NewFolder())
            Pick(form, "RBanw4 RB100 BTNready")
            Assert.Equal(Text("en", 24), form.TXTanwendung.Text)
            Assert.Equal(Text("en", 46), form.LBLanwendung.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("RBanw1 RBnach1 RBhbw RB40", "8", "8", "22", 0)>
    <InlineData("RBanw1 RBnach1 RBfw RB100", "16", "42", "42", 0)>
    <InlineData("RBanw1 RBnach1 RBgb RB2i", "12", "8", "37", 0)>
    <InlineData("RBanw1 RBnach1 RBgb RB6i", "46", "58", "58", 8)>
    <InlineData("RBanw1 RBnach2 RBf150 RB25", "6", "10", "10", 9)>
    <InlineData("RBanw1 RBnach2 RBf150 RB3i", "5", "22", "58", 0)>
    <InlineData("RBanw1 RBnach2 RBf150 RB6i", "46", "58", "58", 6)>
    Public Sub RowsGiveTheirLengthsAndWarning(ByVal path As String, ByVal opl As String, ByVal opl1 As String, ByVal opl2 As String, ByVal warning As Integer)
        Using form = Open(NewFolder())
            Pick(form, path & " BTNready")
            Assert.Equal({opl, opl1, opl2}, {form.TXTOPL.Text, form.TXTOPL1.Text, form.TXTOPL2.Text})
            If warning = 0 Then
                Assert.Equal({"", ""}, {form.LBLAlarm.Text, form.LBLalarm2.Text})
            Else
                Assert.Equal({Text("en", 2), Text("en", warning)}, {form.LBLAlarm.Text, form.LBLalarm2.Text})
            End If
        End Using
    End Sub

End Class

''' <summary>
''' The rules of the language files: a short file and an unknown code do not stop the program.
''' </summary>
Public Class LanguageRules

    <Fact>
    Public Sub AShortLanguageFileLeavesTheMissingTextsEmpty()
        Dim dir = NewFolder()
        Dim file = IO.Path.Combine(dir, "Mpointconfigen.txt")
        IO.File.WriteAllLines(file, IO.File.ReadAllLines(file).Take(30))
        Using form = Open(dir)
            Assert.Equal(Text("en", 21), form.RBanw1.Text)
            Assert.Equal("", form.Text)
            Assert.Equal("", form.btnreset.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnUnknownLanguageCodeLoadsNoTexts()
        Dim dir = NewFolder("fr")
        Using form = Open(dir)
            Assert.False(form.Men.Checked Or form.Mde.Checked)
            Pick(form, "RBanw3")
            Assert.Equal("", form.LBLtrub.Text)
        End Using
        Assert.Equal("fr", IO.File.ReadAllLines(IO.Path.Combine(dir, "MpointconfigLang.txt"))(0))
    End Sub

End Class
