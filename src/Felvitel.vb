' Adds quiz data to the database: a new question group by name, or a new question with its points,
' one correct answer and three wrong ones. Both inserts are built as SQL text and sent through
' vetelkedo.con.beszur, and the inputs are cleared only when it returns True. The combo boxes are
' refilled from vetelkedo.con each time they are clicked. The point list depends on the chosen
' group. Closing the form shows vetelkedo again.
Imports MySql.Data.MySqlClient
Public Class Felvitel

    Private Sub Felvitel_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        vetelkedo.Show()
    End Sub

 

    Private Sub felvitelUjCsopBn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles felvitelUjCsopBn.Click
        If csopText.Text <> "" Then
            ' The name is escaped and then converted to latin1 inside the SQL itself.
            If vetelkedo.con.beszur("INSERT INTO kerdeskor(nev) VALUES(convert('" & MySqlHelper.EscapeString(csopText.Text) & "' USING latin1));") Then
                csopText.Text = ""
                MessageBox.Show("Sikerült felvinni az adatot!")
            End If
        End If
    End Sub

    Private Sub kerdeskorCombo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles kerdeskorCombo.Click
        sender.Items.Clear()
        vetelkedo.con.feltolt(sender)
        ' Resets the point choice after the group list has been refilled.
        pontszamCombo.SelectedIndex = 0
    End Sub


    Private Sub felvitelUjKerdesBn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles felvitelUjKerdesBn.Click
        ' Both a group and a point value must be selected, or nothing is inserted.
        If kerdeskorCombo.SelectedIndex = -1 OrElse pontszamCombo.SelectedIndex = -1 Then
            Exit Sub
        End If
        Dim SQL As String = "INSERT INTO kerdesek (kor_id, kerdes, pont, jovalasz, rosszvalasz1, rosszvalasz2, rosszvalasz3) VALUES("

        ' The group id and the point value go in unquoted; the text columns are escaped and
        ' quoted.
        SQL &= vetelkedo.con.getCsopId(kerdeskorCombo.Items(kerdeskorCombo.SelectedIndex))
        SQL += ", '" & MySqlHelper.EscapeString(kerdesText.Text) & "', "
        SQL &= pontszamCombo.Items(pontszamCombo.SelectedIndex)
        SQL += ", '" & MySqlHelper.EscapeString(helyesText.Text) & "', '" & MySqlHelper.EscapeString(hibas1Text.Text)
        SQL += "', '" & MySqlHelper.EscapeString(hibas2Text.Text) & "', '" & MySqlHelper.EscapeString(hibas3Text.Text) & "');"
        If vetelkedo.con.beszur(SQL) Then
            MessageBox.Show("Sikerült felvinni az adatot!")
            helyesText.Text = ""
            hibas1Text.Text = ""
            hibas2Text.Text = ""
            hibas3Text.Text = ""
            pontszamCombo.SelectedIndex = 0
            kerdeskorCombo.SelectedIndex = 0
            kerdesText.Text = ""
        End If
    End Sub

    Private Sub pontszamCombo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pontszamCombo.Click
        sender.Items.Clear()
        ' With no group chosen, 100 is the only point value offered; otherwise the list is filled
        ' for the chosen group's id.
        If kerdeskorCombo.SelectedIndex = -1 Then
            sender.Items.Add(100)
        Else
            vetelkedo.con.feltoltPont(sender, vetelkedo.con.getCsopId(kerdeskorCombo.Items(kerdeskorCombo.SelectedIndex)))
        End If

    End Sub
End Class
