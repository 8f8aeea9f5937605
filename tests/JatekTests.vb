''' <summary>
''' Plays the game form against one stored question and checks its labels, its shuffled answer
''' buttons, the score cell, the user_score rows and the return to the menu, including when no
''' category has questions.
''' </summary>
Public Class JatekTests
    ''' <summary>
    ''' One category with one 100-point question leaves only the button order to chance in
    ''' kovetkezo.
    ''' </summary>
    Const Kerdes As String = "INSERT INTO kerdeskor (nev) VALUES ('Zene');" &
        "INSERT INTO kerdesek (kor_id, kerdes, pont, jovalasz, rosszvalasz1, rosszvalasz2, rosszvalasz3) " &
        "VALUES (1, 'Ki írta a Himnuszt?', 100, 'Kölcsey', 'Petőfi', 'Arany', 'Vörösmarty');"

    <Fact>
    Sub AnswersAreStoredAndMarked()
        Dim uzenetek = Run(Sub()
                               Start(Kerdes)
                               Belep()
                               App.vetelkedo.jatekBn.PerformClick()
                               Dim jatek = App.Jatek
                               Assert.Equal("Zene - 100 pont", jatek.csopLabel.Text)
                               Assert.Equal("Ki írta a Himnuszt?", jatek.kerdesLabel.Text)
                               Dim gombok = {jatek.valasz1Bn, jatek.valasz2Bn, jatek.valasz3Bn, jatek.valasz4Bn}
                               ' Sorted, because kovetkezo puts the right answer on a random
                               ' button.
                               Assert.Equal({"Arany", "Kölcsey", "Petőfi", "Vörösmarty"}, gombok.Select(Function(b) b.Text).OrderBy(Function(t) t))
                               gombok.First(Function(b) b.Text = "Kölcsey").PerformClick()
                               ' After each answer kovetkezo asks the same question again, so both
                               ' answers land on this one first cell.
                               Dim cella As Label = jatek.scorePanel.Controls(0)
                               Assert.Equal("0", cella.Text)
                               Assert.Equal(Drawing.Color.FromArgb(57, 172, 117).ToArgb(), cella.BackColor.ToArgb())
                               gombok.First(Function(b) b.Text = "Arany").PerformClick()
                               Assert.Equal("1", cella.Text)
                               ' Closing raises FormClosed, which shows the menu again.
                               jatek.Close()
                               Assert.True(App.vetelkedo.Visible)
                           End Sub)
        ' One row per answer, in order: lekerdezes_id 0 then 1, both for category 1 at 100 points,
        ' marked right then wrong.
        Assert.Equal("0 1 100 1, 1 1 100 0", Db("SELECT GROUP_CONCAT(CONCAT_WS(' ', lekerdezes_id, csop_id, pont_id, valasz) ORDER BY id SEPARATOR ', ') FROM user_score"))
        ' The wrong answer's message names kerdes(1), the stored right answer.
        Assert.Equal({"Helyes válasz!", "Rossz válasz! A helyes válasz: Kölcsey"}, uzenetek.Skip(1))
    End Sub

    <Fact>
    Sub EmptyDatabaseReturnsToTheMenu()
        Dim uzenetek = Run(Sub()
                               ' A category with no questions keeps sorok at 0 in Jatek_Load.
                               Start("INSERT INTO kerdeskor (nev) VALUES ('Zene');")
                               Belep()
                               App.vetelkedo.jatekBn.PerformClick()
                           End Sub)
        ' Checked in a separate Run so the Close posted through BeginInvoke has had its turn and
        ' FormClosed has shown the menu.
        Run(Sub() Assert.True(App.vetelkedo.Visible And Not Application.OpenForms.Cast(Of Form).Any(Function(f) TypeOf f Is Jatek)))
        Assert.Equal("Még nincs kérdés az adatbázisban!", uzenetek.Last())
    End Sub
End Class
