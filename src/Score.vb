' Shows a label grid with one column per category and one row per point level, and logs each
' answered question to user_score. start must be called before pot, because rakne writes into the
' grid that rajzol builds. It uses the shared Connection's conn and sql with its own command.
Imports MySql.Data.MySqlClient
Public Class Score
    Public valasz As Boolean
    Dim kCsopCount As Integer = 0
    Dim kCsopPCount As Integer = 0
    Dim kcsopID As Integer = 0
    Dim kpontID As Integer = 0
    Dim panel As Panel
    Dim labelArray(,) As Label
    Dim con As Connection = vetelkedo.con
    Dim reader As MySqlDataReader
    Dim comm As MySqlCommand = New MySqlCommand

    Sub start(x As Integer, y As Integer, panel As Panel)
        kCsopCount = x
        kCsopPCount = y
        Me.panel = panel
        rajzol()
    End Sub

    Sub rajzol()
        ' Width 500 with 3 categories gives 166.67 + 0.5, which rounds to 167 px per column. Each
        ' label is one pixel smaller, which leaves a gap.
        Dim tX As Integer = ((panel.Width / kCsopCount) + 0.5)
        Dim tY As Integer = ((panel.Height / kCsopPCount) + 0.5)
        ReDim labelArray(kCsopCount - 1, kCsopPCount - 1)
        For ic As Integer = 0 To kCsopCount - 1
            For ic2 As Integer = 0 To kCsopPCount - 1
                Dim newL As Label = New Label()
                newL.Size = New Size((tX - 1), (tY - 1))
                newL.Location = New System.Drawing.Point(tX * ic, tY * ic2)
                newL.BackColor = Color.FromArgb(85, 78, 166)
                newL.ForeColor = Color.White
                newL.Text = "0"
                labelArray(ic, ic2) = newL
                panel.Controls.Add(newL)
            Next
        Next
    End Sub

    Sub pot(csid As Integer, kpid As Integer)
        kcsopID = csid
        kpontID = kpid
        rakne()
    End Sub

    Sub rakne()
        Dim lid As Integer = 0
        Try
            con.sql = "SELECT lekerdezes_id FROM user_score ORDER BY lekerdezes_id  DESC;"
            con.conn.Open()
            comm.Connection = con.conn
            comm.CommandText = con.sql
            reader = comm.ExecuteReader()
            If reader.Read() Then
                ' Takes the highest existing lekerdezes_id plus one. If the table is empty, lid
                ' stays 0.
                lid = reader("lekerdezes_id") + 1
            End If
            con.conn.Close()
            con.sql = "INSERT INTO user_score (id, lekerdezes_id, csop_id, pont_id, seged, valasz) VALUES (" _
                        & "NULL, " & lid & ", " & kcsopID & ", " & kpontID & ", " & RND(1, Integer.MaxValue) & ", " & valasz & ");"
            con.conn.Open()
            comm.Connection = con.conn
            comm.CommandText = con.sql
            reader = comm.ExecuteReader()
        Catch ex As MySqlException
            MessageBox.Show("Hiba " & ex.Message & ": " & comm.CommandText)
        Finally
            con.conn.Dispose()
        End Try
        ' kcsopID is 1-based, and points map to rows by hundreds. For example, category 2 at 300
        ' points marks cell (1, 2).
        labelArray(kcsopID - 1, (kpontID \ 100) - 1).Text = lid
        labelArray(kcsopID - 1, (kpontID \ 100) - 1).BackColor = Color.FromArgb(57, 172, 117)
    End Sub
End Class
