''' <summary>
''' The game: a Score grid with a column per category and a row per point level, and one random
''' question from the database at a time.
''' </summary>
Public Class Jatek
    Dim tabla As Score = New Score()
    Dim csoportok As List(Of Integer) = New List(Of Integer)
    Dim kerdes As Array = New String(4) {}
    Dim csopId As Integer
    Dim pont As Integer
    Dim joValasz As Button

    Private Sub Jatek_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oszlopok As Integer = vetelkedo.con.getKerdeskorCount()
        Dim sorok As Integer = 0
        For id As Integer = 1 To oszlopok
            Dim szintek As Integer = vetelkedo.con.getKerdesekCount(id)
            If szintek > 0 Then
                csoportok.Add(id)
                sorok = Math.Max(sorok, szintek)
            End If
        Next
        ' Score divides the panel by both numbers, so the game needs at least one question.
        If sorok = 0 Then
            MessageBox.Show("Még nincs kérdés az adatbázisban!")
            ' Closed only after the menu's click has hidden the menu, so FormClosed shows it again.
            BeginInvoke(New MethodInvoker(AddressOf Close))
            Exit Sub
        End If
        tabla.start(oszlopok, sorok, scorePanel)
        kovetkezo()
    End Sub

    Private Sub kovetkezo()
        csopId = csoportok(RND(0, csoportok.Count))
        pont = RND(1, vetelkedo.con.getKerdesekCount(csopId) + 1) * 100
        vetelkedo.con.getKerdes(kerdes, csopId, pont)
        csopLabel.Text = vetelkedo.con.getCsopNev(csopId) & " - " & pont & " pont"
        kerdesLabel.Text = kerdes(0)
        Dim gombok() As Button = {valasz1Bn, valasz2Bn, valasz3Bn, valasz4Bn}
        Dim jo As Integer = RND(0, 4)
        joValasz = gombok(jo)
        joValasz.Text = kerdes(1)
        Dim rossz As Integer = 2
        For ic As Integer = 0 To 3
            If ic <> jo Then
                gombok(ic).Text = kerdes(rossz)
                rossz += 1
            End If
        Next
    End Sub

    Private Sub valasz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles valasz1Bn.Click, valasz2Bn.Click, valasz3Bn.Click, valasz4Bn.Click
        tabla.valasz = sender Is joValasz
        tabla.pot(csopId, pont)
        If tabla.valasz Then
            MessageBox.Show("Helyes válasz!")
        Else
            MessageBox.Show("Rossz válasz! A helyes válasz: " & kerdes(1))
        End If
        kovetkezo()
    End Sub

    Private Sub Jatek_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        vetelkedo.Show()
    End Sub
End Class
