' Wraps one shared MySqlConnection and one MySqlCommand that every query method reuses for the
' quiz database. Each method opens the connection, runs its query, reads the rows, closes the
' connection, then disposes it in Finally. SetConnectionString must run before any query. Most
' methods catch MySqlException, show it in a MessageBox and return a default value, so callers see
' 0, -1, "" or False rather than an exception. Other classes use the public conn and sql fields
' directly, and every query method overwrites sql.
Imports MySql.Data.MySqlClient
Public Class Connection
    Private comm As MySqlCommand = New MySqlCommand
    Public conn As MySqlConnection = New MySqlConnection
    Private reader As MySqlDataReader
    Public sql As String
    ''' <summary>
    ''' All the query methods and tryConnection open conn with this string, so it must be set first.
    ''' </summary>
    Sub SetConnectionString(srv As String, name As String, pwd As String, db As String)
        conn.ConnectionString = "server=" + srv + "; user id=" + name + "; password=" + pwd + "; database=" + db
    End Sub
    ''' <summary>
    ''' Runs any SQL text and never reads the returned rows. It returns True only if execution
    ''' raised no MySqlException. Empty text returns False without touching the database.
    ''' </summary>
    Public Function beszur(mit As String) As Boolean
        Dim siker As Boolean
        If (mit <> "") Then
            Try
                conn.Open()
                comm.Connection = conn
                comm.CommandText = mit
                reader = comm.ExecuteReader()
                conn.Close()
                siker = True
            Catch ex As MySqlException
                MessageBox.Show("Hiba " & ex.Message & ": " & comm.CommandText)
                siker = False
            Finally
                conn.Dispose()
            End Try
        Else
            siker = False
        End If
        Return siker
    End Function
    ''' <summary>
    ''' Adds every category name in the order the rows come back. Existing items are kept, so
    ''' calling this twice lists each name twice.
    ''' </summary>
    Sub feltolt(ByRef mit As ComboBox)
        Try
            conn.Open()
            comm.Connection = conn
            comm.CommandText = "SELECT nev FROM kerdeskor;"
            reader = comm.ExecuteReader()
            While reader.Read()
                mit.Items.Add(reader(0))
            End While
            conn.Close()
        Catch ex As MySqlException
            MessageBox.Show("Hiba " & ex.Message)
        Finally
            conn.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the list with multiples of 100, up to one step above the highest stored point value
    ''' for the category. For example, a maximum of 300 gives 100, 200, 300 and 400. This method has
    ''' no Catch, so database errors reach the caller.
    ''' </summary>
    Sub feltoltPont(ByRef mit As ComboBox, id As Integer)
        Dim max As Integer = 100
        Try
            conn.Open()
            comm.Connection = conn
            comm.CommandText = "SELECT MAX(pont) AS max FROM kerdesek WHERE kor_id =" & id & ";"
            reader = comm.ExecuteReader()
            If (reader.Read()) Then
                ' MAX over a category with no questions yields NULL, so that category offers only
                ' 100.
                If reader.IsDBNull(0) Then
                    max = 100
                Else
                    max = reader("max") + 100
                End If
            End If
            conn.Close()
        Finally
            conn.Dispose()
        End Try
        For ic As Integer = 100 To max Step 100
            mit.Items.Add(ic)
        Next
    End Sub
    ''' <summary>
    ''' Returns -1 when no category has this name, and also after an error.
    ''' </summary>
    Function getCsopId(nev As String) As Integer
        Dim id As Integer = -1
        sql = "SELECT id FROM kerdeskor WHERE nev = @nev;"
        Try
            conn.Open()
            comm.Connection = conn
            comm.CommandText = sql
            ' The command object is shared, so clearing it first stops a second call from adding
            ' @nev twice.
            comm.Parameters.Clear()
            comm.Parameters.AddWithValue("@nev", nev)
            reader = comm.ExecuteReader()
            If reader.Read() Then
                id = reader("id")
            End If
            conn.Close()
        Catch ex As MySqlException
            MessageBox.Show("Hiba " & ex.Message & ": " & comm.CommandText)
            Return id
        Finally
            conn.Dispose()
        End Try
        Return id
    End Function
    ''' <summary>
    ''' Returns an empty string when the id is not found or the query fails.
    ''' </summary>
    Function getCsopNev(id As Integer) As String
        Dim nev As String = ""
        sql = "SELECT nev FROM kerdeskor WHERE id =" & id & ";"
        Try
            conn.Open()
            comm.Connection = conn
            comm.CommandText = sql
            reader = comm.ExecuteReader()
            If reader.Read() Then
                nev = reader("nev")
            End If
            conn.Close()
            Return nev
        Catch ex As MySqlException
            MessageBox.Show("Hiba " & ex.Message & ": " & comm.CommandText)
        Finally
            conn.Dispose()
        End Try
        Return nev
    End Function
    ''' <summary>
    ''' Counts every category, and returns 0 on error.
    ''' </summary>
    Function getKerdeskorCount() As Integer
        Dim cnt As Integer = 0
        sql = "SELECT COUNT(id) AS id FROM kerdeskor;"
        Try
            conn.Open()
            comm.Connection = conn
            comm.CommandText = sql
            reader = comm.ExecuteReader()
            If reader.Read() Then
                cnt = reader("id")
            End If
            conn.Close()
            Return cnt
        Catch ex As MySqlException
            MessageBox.Show("Hiba " & ex.Message & ": " & comm.CommandText)
        Finally
            conn.Dispose()
        End Try
        Return cnt
    End Function
    ''' <summary>
    ''' GROUP BY returns one row per distinct point value, so the loop counts point levels, not
    ''' questions. For example, questions worth 100, 100 and 200 give 2.
    ''' </summary>
    Function getKerdesekCount(id As Integer) As Integer
        Dim cnt As Integer = 0
        sql = "SELECT COUNT(id) AS id FROM kerdesek WHERE kor_id = " & id & " GROUP BY pont;"
        Try
            conn.Open()
            comm.Connection = conn
            comm.CommandText = sql
            reader = comm.ExecuteReader()
            While reader.Read()
                cnt += 1
            End While
            conn.Close()
            Return cnt
        Catch ex As MySqlException
            MessageBox.Show("Hiba " & ex.Message & ": " & comm.CommandText)
        Finally
            conn.Dispose()
        End Try
        Return cnt
    End Function
    ''' <summary>
    ''' The array must have at least five slots: question, correct answer, then three wrong answers.
    ''' ORDER BY RAND() LIMIT 0,1 picks one random matching row. If nothing matches, the array is
    ''' left untouched.
    ''' </summary>
    Sub getKerdes(ByRef ar As Array, kor_id As Integer, pont As Integer)
        sql = "SELECT kerdes, jovalasz, rosszvalasz1, rosszvalasz2, rosszvalasz3 FROM kerdesek WHERE"
        sql = sql & " kor_id = " & kor_id & " AND pont = " & pont & " ORDER BY RAND() LIMIT 0,1;"
        Try
            conn.Open()
            comm.Connection = conn
            comm.CommandText = sql
            reader = comm.ExecuteReader()
            If reader.Read() Then
                ar(0) = reader(0)
                ar(1) = reader(1)
                ar(2) = reader(2)
                ar(3) = reader(3)
                ar(4) = reader(4)
            End If
            conn.Close()
        Catch ex As MySqlException
            MessageBox.Show("Hiba " & ex.Message & ": " & comm.CommandText)
        Finally
            conn.Dispose()
        End Try
    End Sub
    Function getConnString() As String
        Return conn.ConnectionString
    End Function
    ''' <summary>
    ''' Only a MySqlException maps to False. Any other exception reaches the caller.
    ''' </summary>
    Function tryConnection() As Boolean
        Try
            conn.Open()
            conn.Close()
        Catch ex As MySqlException
            Return False
        Finally
            conn.Dispose()
        End Try
        Return True
    End Function
End Class
