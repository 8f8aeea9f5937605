''' <summary>
''' Applies the entered server, user, password and database to the main form's shared connection,
''' tests it, then returns to the main form.
''' </summary>
Public Class Log_In

    Private Sub cancelBn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cancelBn.Click
        Me.Close()
        vetelkedo.Show()
    End Sub

    Private Sub okBn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles okBn.Click
        ' The settings are applied before the test, and the failure branch does not undo them.
        vetelkedo.con.SetConnectionString(serverText.Text, felhNevText.Text, pwdText.Text, dbText.Text)
        If vetelkedo.con.tryConnection() Then
            MessageBox.Show("Sikerült kapcsolódni")
            ' Hiding rather than closing skips the FormClosed handler, and showing vetelkedo lets
            ' its VisibleChanged handler re-check the connection string.
            Me.Hide()
            vetelkedo.Show()
        Else
            MessageBox.Show("Probléma lépett fel, próbálja újra!")
        End If

    End Sub

    Private Sub Log_In_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        vetelkedo.Show()
    End Sub
End Class
