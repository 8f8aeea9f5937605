''' <summary>
''' Drives the Felvitel form and the connection's list and count helpers against a freshly seeded
''' database, checking both the stored rows and the message boxes each step shows.
''' </summary>
Public Class FelvitelTests
    <Fact>
    Sub NewCategoryIsStoredEmptyNameIsNot()
        Dim uzenetek = Run(Sub()
                               Start()
                               Belep()
                               App.vetelkedo.kerdesekBn.PerformClick()
                               Dim felvitel = App.Felvitel
                               ' With csopText empty, the click must store nothing.
                               felvitel.felvitelUjCsopBn.PerformClick()
                               Assert.Equal(0L, Db("SELECT COUNT(*) FROM kerdeskor"))
                               felvitel.csopText.Text = "Történelem"
                               felvitel.felvitelUjCsopBn.PerformClick()
                           End Sub)
        Assert.Equal("Történelem", Db("SELECT nev FROM kerdeskor"))
        ' Exactly two messages, so the refused empty name showed no message box.
        Assert.Equal({"Sikerült kapcsolódni", "Sikerült felvinni az adatot!"}, uzenetek)
    End Sub

    <Fact>
    Sub NewQuestionNeedsCategoryAndIsStored()
        Dim uzenetek = Run(Sub()
                               Start("INSERT INTO kerdeskor (nev) VALUES ('Földrajz'), ('Zene');")
                               Belep()
                               App.vetelkedo.kerdesekBn.PerformClick()
                               Dim felvitel = App.Felvitel
                               ' The question tab is filled while neither kerdeskorCombo nor
                               ' pontszamCombo has a selection.
                               felvitel.tabControl.SelectedTab = felvitel.TabPage2
                               felvitel.kerdesText.Text = "Mi Magyarország fővárosa?"
                               felvitel.helyesText.Text = "Budapest"
                               felvitel.hibas1Text.Text = "Bécs"
                               felvitel.hibas2Text.Text = "Prága"
                               felvitel.hibas3Text.Text = "Pozsony"
                               felvitel.felvitelUjKerdesBn.PerformClick()
                               ' Without a category and point value chosen, the click must not
                               ' insert a row.
                               Assert.Equal(0L, Db("SELECT COUNT(*) FROM kerdesek"))
                               Kattint(felvitel.kerdeskorCombo)
                               ' Index 1 must be Zene, the second seeded row, since the stored
                               ' kor_id checked below is 2.
                               felvitel.kerdeskorCombo.SelectedIndex = 1
                               Kattint(felvitel.pontszamCombo)
                               felvitel.pontszamCombo.SelectedIndex = 0
                               felvitel.felvitelUjKerdesBn.PerformClick()
                           End Sub)
        ' CONCAT_WS joins the columns with spaces, so one string checks every field, each text box
        ' landing in its own column.
        Assert.Equal("2 100 Mi Magyarország fővárosa? Budapest Bécs Prága Pozsony",
                     Db("SELECT CONCAT_WS(' ', kor_id, pont, kerdes, jovalasz, rosszvalasz1, rosszvalasz2, rosszvalasz3) FROM kerdesek"))
        Assert.Equal("Sikerült felvinni az adatot!", uzenetek.Last())
    End Sub

    <Fact>
    Sub PointListAndLevelCountFollowStoredPoints()
        Run(Sub()
                ' Category 1 gets three rows at 100, 100 and 300; category 2 gets none.
                Start("INSERT INTO kerdeskor (nev) VALUES ('Földrajz'), ('Zene');",
                      "INSERT INTO kerdesek (kor_id, kerdes, pont, jovalasz, rosszvalasz1, rosszvalasz2, rosszvalasz3) VALUES " &
                      "(1, 'a', 100, 'j', 'r', 'r', 'r'), (1, 'b', 100, 'j', 'r', 'r', 'r'), (1, 'c', 300, 'j', 'r', 'r', 'r');")
                Belep()
                Dim con = App.vetelkedo.con
                Dim lista As New ComboBox()
                con.feltoltPont(lista, 1)
                ' Three rows at 100, 100 and 300 must list 100 to 400 in steps of 100.
                Assert.Equal({100, 200, 300, 400}, lista.Items.Cast(Of Integer))
                ' Cleared so the second fill is checked on its own.
                lista.Items.Clear()
                con.feltoltPont(lista, 2)
                ' A category with no questions still offers 100.
                Assert.Equal({100}, lista.Items.Cast(Of Integer))
                ' Two although category 1 has three rows, matching its two distinct point values;
                ' Jatek uses this count as the number of point levels.
                Assert.Equal(2, con.getKerdesekCount(1))
                Assert.Equal(0, con.getKerdesekCount(2))
            End Sub)
    End Sub
End Class
