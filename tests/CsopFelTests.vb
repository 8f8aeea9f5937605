''' <summary>
''' Checks the path from the csopFel form to a stored question: an empty category name is refused, a
''' named one is stored and hands over to a Kerdes form with that category preselected, and the
''' question saved there is stored under the new category's id.
''' </summary>
Public Class CsopFelTests
    <Fact>
    Sub CategoryThenItsQuestion()
        Dim uzenetek = Run(Sub()
                               Start("INSERT INTO kerdeskor (nev) VALUES ('Zene');")
                               Belep()
                               App.vetelkedo.csopFelBn.PerformClick()
                               Dim csopfel = App.csopFel
                               Dim gomb As Button = csopfel.Controls("btn_csopadd")
                               ' With csoporttext still empty, this click must leave the form open
                               ' and the table at its one seeded row.
                               gomb.PerformClick()
                               Assert.True(csopfel.Visible)
                               Assert.Equal(1L, Db("SELECT COUNT(*) FROM kerdeskor"))
                               csopfel.Controls("csoporttext").Text = "Irodalom"
                               gomb.PerformClick()
                               Assert.False(csopfel.Visible)
                               ' Single fails the test unless exactly one Kerdes form is open.
                               Dim kerdes As Kerdes = Application.OpenForms.Cast(Of Form).OfType(Of Kerdes).Single()
                               Assert.Equal("Irodalom", kerdes.csoportnev.SelectedItem)
                               kerdes.kerdesText.Text = "Ki írta az Egri csillagokat?"
                               kerdes.helyesText.Text = "Gárdonyi"
                               kerdes.hibas1Text.Text = "Jókai"
                               kerdes.hibas2Text.Text = "Mikszáth"
                               kerdes.hibas3Text.Text = "Móricz"
                               Kattint(kerdes.pontszamCombo)
                               kerdes.pontszamCombo.SelectedIndex = 0
                               kerdes.felvitelUjKerdesBn.PerformClick()
                           End Sub)
        ' TRUNCATE restarts the ids, so Zene is 1 and Irodalom 2; index 0 of the point list gave
        ' 100.
        Assert.Equal(2, Db("SELECT kor_id FROM kerdesek JOIN kerdeskor ON kerdeskor.id = kor_id WHERE nev = 'Irodalom' AND pont = 100"))
        ' Skip(1) drops the login message.
        Assert.Equal({"Sikeres adatbázis-bejegyzés.", "Sikerült felvinni az adatot!"}, uzenetek.Skip(1))
    End Sub
End Class
