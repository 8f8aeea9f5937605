' Form for adding a question category. A non-empty name is inserted into kerdeskor with a
' parameterized command. On success, this form hides and a Kerdes form opens with the name
' prefilled. It uses the shared Connection held by vetelkedo.
Imports MySql.Data.MySqlClient
Public Class csopFel
    Public Shared con As Connection = vetelkedo.con
    Private Function kerdeskorBeszur(nev As String) As Boolean
        Dim conn As MySqlConnection = con.conn
        Dim comm As MySqlCommand = New MySqlCommand("INSERT INTO kerdeskor (nev) VALUES (@nev);", conn)
        comm.Parameters.AddWithValue("@nev", nev)
        Try
            conn.Open()
            comm.ExecuteNonQuery()
            conn.Close()
            Return True
        Catch ex As MySqlException
            MessageBox.Show("Hiba " & ex.Message & ": " & comm.CommandText)
            Return False
        Finally
            conn.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Empty input is ignored silently. A failed insert keeps this form open.
    ''' </summary>
    Private Sub btn_csopadd_Click(sender As Object, e As EventArgs) Handles btn_csopadd.Click
        If (csoporttext.Text <> "") Then
            If kerdeskorBeszur(csoporttext.Text) Then
                MessageBox.Show("Sikeres adatbázis-bejegyzés.")
                Me.Hide()
                Dim new_kerdes As Kerdes = New Kerdes()
                new_kerdes.csoportnev.Text = csoporttext.Text
                new_kerdes.Show()
            Else
                MessageBox.Show("Sikertelen adatbázis-bejegyzés.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the main vetelkedo form again when this form closes.
    ''' </summary>
    Private Sub csopFel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        vetelkedo.Show()
    End Sub
End Class
