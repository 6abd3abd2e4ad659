Imports System.Windows.Forms
Imports Xunit

Public Class PopravaTests

    <Fact>
    Public Sub StartFormShowsTenCategoriesAndSortedPairedLists()
        ' The test reads the shared Form3 instance from My.Forms, so the list contents checked
        ' below are whatever that instance holds when the test runs.
        Dim form As Form3 = Global.Poprava.My.MyProject.Forms.Form3
        Assert.Equal(10, form.Category.Items.Count)
        ' Each pair couples an answer list with its hint list, and items at the same index must
        ' belong together.
        Dim pairs As ListBox()() = {
            New ListBox() {form.Club, form.ClubHint}, New ListBox() {form.Actor, form.ActorHint},
            New ListBox() {form.City, form.CityHint}, New ListBox() {form.Castle, form.CastleHint},
            New ListBox() {form.Film, form.FilmHint}, New ListBox() {form.Book, form.BookHint},
            New ListBox() {form.Fruit, form.FruitHint}, New ListBox() {form.President, form.PresidentHint},
            New ListBox() {form.Painter, form.PainterHint}, New ListBox() {form.CZMenu, form.CZMenuHint}}
        For Each pair As ListBox() In pairs
            Assert.Equal(10, pair(0).Items.Count)
            Assert.Equal(10, pair(1).Items.Count)
            For i As Integer = 0 To 9
                Dim answer As String = pair(0).Items(i).ToString()
                Dim hint As String = pair(1).Items(i).ToString()
                ' Pairing check: the first word of the answer must equal the upper-cased first
                ' word of the hint, e.g. "AC SPARTA PRAHA" and "AC Sparta Praha" both give "AC".
                Assert.Equal(answer.Split(" "c)(0), hint.Split(" "c)(0).ToUpper())
                If i > 0 Then
                    ' The comparison requires strict ascending order, so a duplicate item also
                    ' fails; the failing item's text becomes the assertion message.
                    Assert.True(String.Compare(pair(0).Items(i - 1).ToString(), answer) < 0, answer)
                    Assert.True(String.Compare(pair(1).Items(i - 1).ToString(), hint) < 0, hint)
                End If
            Next
        Next
        Assert.Equal("AC SPARTA PRAHA", form.Club.Items(0))
        Assert.Equal("AC Sparta Praha", form.ClubHint.Items(0))
    End Sub

    <Fact>
    Public Sub RowComparerSortsByScoreTextThenName()
        Dim grid As New DataGridView()
        ' Without this, the grid's empty new-row placeholder would take part in sorting and in
        ' Names.
        grid.AllowUserToAddRows = False
        grid.Columns.Add("Name", "Name")
        grid.Columns.Add("Score", "Score")
        grid.Rows.Add("b", "9")
        grid.Rows.Add("c", "10")
        grid.Rows.Add("a", "9")

        ' Scores compare as text, so "9" ranks above "10" when descending; the tie between the two
        ' "9" rows falls to the names, reversed, giving b before a.
        grid.Sort(New RowComparer(SortOrder.Descending))
        Assert.Equal({"b", "a", "c"}, Names(grid))

        ' The expected result shows SortOrder.None sorting ascending: "10" before "9", then a
        ' before b.
        grid.Sort(New RowComparer(SortOrder.None))
        Assert.Equal({"c", "a", "b"}, Names(grid))
    End Sub

    Private Shared Function Names(ByVal grid As DataGridView) As String()
        Return (From row As DataGridViewRow In grid.Rows Select CStr(row.Cells(0).Value)).ToArray()
    End Function

    <Fact>
    Public Sub SettingsSurviveSaveAndReload()
        Dim settings As Global.Poprava.My.MySettings = Global.Poprava.My.MySettings.Default
        ' A fresh GUID keeps these values from matching anything left by an earlier run.
        Dim run As String = Guid.NewGuid().ToString()
        settings.N1 = "N" & run
        settings.S1 = "S" & run
        settings.D1 = "D" & run
        settings.Player = "P" & run
        settings.Save()
        ' Values are blanked in memory so that Reload must bring them back from storage.
        settings.N1 = ""
        settings.Player = ""
        settings.Reload()
        Assert.Equal("N" & run, settings.N1)
        Assert.Equal("S" & run, settings.S1)
        Assert.Equal("D" & run, settings.D1)
        Assert.Equal("P" & run, settings.Player)
        Assert.Equal("", settings.N11)
    End Sub
End Class
