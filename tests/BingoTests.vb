''' <summary>
''' Drives the real Form1 as the program shows it: controls are found by their designer names and
''' clicked with PerformClick.
''' </summary>
Public Class BingoTests

    ''' <summary>
    ''' Searches the whole control tree, nested containers included, and takes the first match; a
    ''' missing name fails on the index and a wrong control type fails in CType.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(form As Form1, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Reads the square texts in buttonsArray order, so comparing two snapshots checks both the
    ''' names and their positions.
    ''' </summary>
    Private Shared Function Card(form As Form1) As String()
        Return form.buttonsArray.Select(Function(b) b.Text).ToArray()
    End Function

    ''' <summary>
    ''' Twenty-five distinct names, each found in the given list, means the card repeats nothing and
    ''' draws only from that language.
    ''' </summary>
    Private Shared Sub AssertCardFrom(list As String(), form As Form1)
        Dim names = Card(form)
        Assert.Equal(25, names.Distinct().Count())
        Assert.All(names, Sub(n) Assert.Contains(n, list))
    End Sub

    ''' <summary>
    ''' A square counts as unmarked only when its flag in buttonClickedStates is False and its
    ''' colour is back to SystemColors.Control.
    ''' </summary>
    Private Shared Sub AssertNoMarks(form As Form1)
        Assert.All(form.buttonClickedStates, Sub(s) Assert.False(s))
        Assert.All(form.buttonsArray, Sub(b) Assert.Equal(SystemColors.Control, b.BackColor))
    End Sub

    <Fact>
    Public Sub Start_ShowsJapaneseCardWithNoMarks()
        Using form As New Form1()
            ' Show raises the form's Load event, so setup done there is in place before the
            ' checks.
            form.Show()
            Assert.Equal("The Exit 8 Bingo Machine", form.Text)
            Assert.True(Ctl(Of RadioButton)(form, "Rdbtn_JPN").Checked)
            AssertCardFrom(form.texts_JPN, form)
            AssertNoMarks(form)
        End Using
    End Sub

    <Fact>
    Public Sub Click_MarksItsOwnSquareAndSecondClickUnmarks()
        Using form As New Form1()
            form.Show()
            Dim square = Ctl(Of Button)(form, "Btn_3_2")
            square.PerformClick()
            Assert.Equal(Color.LightGreen, square.BackColor)
            ' The expected index follows from row-major order with 1-based names: Btn_3_2 gives
            ' (3−1)×5+(2−1)=11, and it must be the only flag set.
            Assert.Equal(New Integer() {11}, Enumerable.Range(0, 25).Where(Function(i) form.buttonClickedStates(i)).ToArray())
            square.PerformClick()
            AssertNoMarks(form)
        End Using
    End Sub

    <Fact>
    Public Sub LanguagePick_SetsLanguageAndKeepsCard()
        Using form As New Form1()
            form.Show()
            Dim before = Card(form)
            ' Each pick goes through the radio button's Checked property, and the card snapshot
            ' taken before is compared at the end to show the picks dealt nothing new.
            Ctl(Of RadioButton)(form, "Rdbtn_ENG").Checked = True
            Assert.Equal(Form1.Language.English, form.selectedLanguage)
            Ctl(Of RadioButton)(form, "Rdbtn_CN").Checked = True
            Assert.Equal(Form1.Language.Chinese, form.selectedLanguage)
            Ctl(Of RadioButton)(form, "Rdbtn_JPN").Checked = True
            Assert.Equal(Form1.Language.Japanese, form.selectedLanguage)
            Assert.Equal(before, Card(form))
        End Using
    End Sub

    <Fact>
    Public Sub Create_DealsNewCardClearsMarksAndClicksStillToggleOnce()
        Using form As New Form1()
            form.Show()
            ' After each Create, one click must mark: a handler attached again would toggle twice.
            For Each square In {"Btn_1_1", "Btn_5_5"}
                ' Btn_2_2 is marked before each Create so that AssertNoMarks proves Create cleared
                ' it.
                Ctl(Of Button)(form, "Btn_2_2").PerformClick()
                Ctl(Of Button)(form, "Btn_create").PerformClick()
                AssertCardFrom(form.texts_JPN, form)
                AssertNoMarks(form)
                ' The second round uses another square after a second Create, so a doubled handler
                ' would show as no colour change.
                Ctl(Of Button)(form, square).PerformClick()
                Assert.Equal(Color.LightGreen, Ctl(Of Button)(form, square).BackColor)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Reset_ClearsMarksAndKeepsNames()
        Using form As New Form1()
            form.Show()
            ' Two squares are marked so Reset has more than one mark to clear.
            Ctl(Of Button)(form, "Btn_1_1").PerformClick()
            Ctl(Of Button)(form, "Btn_4_3").PerformClick()
            Dim before = Card(form)
            Ctl(Of Button)(form, "Btn_reset").PerformClick()
            AssertNoMarks(form)
            Assert.Equal(before, Card(form))
        End Using
    End Sub

    ' Each language deals from its own list; Chinese is picked first so that Japanese is a real change.
    <Theory>
    <InlineData("Rdbtn_JPN")>
    <InlineData("Rdbtn_ENG")>
    <InlineData("Rdbtn_CN")>
    Public Sub Create_DealsFromThePickedLanguagesList(radio As String)
        Using form As New Form1()
            form.Show()
            Ctl(Of RadioButton)(form, "Rdbtn_CN").Checked = True
            Ctl(Of RadioButton)(form, radio).Checked = True
            Ctl(Of Button)(form, "Btn_create").PerformClick()
            ' Maps each radio name to the list its language deals from.
            Dim lists = New Dictionary(Of String, String()) From {
                {"Rdbtn_JPN", form.texts_JPN}, {"Rdbtn_ENG", form.texts_ENG}, {"Rdbtn_CN", form.texts_CN}}
            AssertCardFrom(lists(radio), form)
        End Using
    End Sub

End Class
