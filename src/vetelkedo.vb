''' <summary>
''' Hub form that owns the Connection configured by Log_In, opens Log_In, Felvitel, Jatek or csopFel
''' while hiding itself, and enables the buttons for the last three only once a connection string
''' exists.
''' </summary>
Public Class vetelkedo

    ''' <summary>
    ''' Log_In reaches this through the form's default instance as vetelkedo.con, so both forms use
    ''' one object.
    ''' </summary>
    Public con As New Connection

    Private Sub dbBn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dbBn.Click
        Log_In.Show()
        ' Hidden rather than closed, so the opened form can bring it back with Show, as Log_In
        ' does.
        Me.Hide()
    End Sub

    Private Sub kerdesekBn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kerdesekBn.Click
        Felvitel.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Runs on every Show and Hide; an empty connection string means no login yet and keeps the
    ''' buttons disabled.
    ''' </summary>
    Private Sub vetelkedo_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If con.getConnString() = "" Then
            jatekBn.Enabled = False
            kerdesekBn.Enabled = False
            csopFelBn.Enabled = False
        Else
            jatekBn.Enabled = True
            kerdesekBn.Enabled = True
            csopFelBn.Enabled = True
        End If

    End Sub

    Private Sub jatekBn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jatekBn.Click
        Jatek.Show()
        Me.Hide()
    End Sub

    Private Sub csopFelBn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles csopFelBn.Click
        csopFel.Show()
        Me.Hide()
    End Sub
End Class
