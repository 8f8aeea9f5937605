''' <summary>
''' Felvitel opened on its "Új kérdés" tab for the category that csopFel has just stored.
''' </summary>
Public Class Kerdes
    Inherits Felvitel

    ''' <summary>
    ''' csopFel writes the new category's name here before Show.
    ''' </summary>
    Public ReadOnly Property csoportnev As ComboBox
        Get
            Return kerdeskorCombo
        End Get
    End Property

    Private Sub Kerdes_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nev As String = csoportnev.Text
        tabControl.SelectedTab = TabPage2
        vetelkedo.con.feltolt(csoportnev)
        csoportnev.SelectedIndex = csoportnev.FindStringExact(nev)
    End Sub
End Class
