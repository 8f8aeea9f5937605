Imports System.Collections.Concurrent
Imports System.Threading
Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread, as the program itself does, answers their message
''' boxes, and fills the database that .ci/run makes for the login below.
''' </summary>
Module Ui
    Public Const Login As String = "vetelkedo"
    Private ReadOnly jobs As New BlockingCollection(Of Action)
    Private worker As Thread

    ''' <summary>The program's default forms (My.Forms).</summary>
    ReadOnly Property App As Global.Vetelkedo.My.MyProject.MyForms
        Get
            Return Global.Vetelkedo.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Runs body on the forms' thread and returns the texts of the message boxes that it showed.
    ''' </summary>
    Function Run(body As Action) As List(Of String)
        If worker Is Nothing Then
            worker = New Thread(Sub()
                                    For Each job As Action In jobs.GetConsumingEnumerable()
                                        job()
                                    Next
                                End Sub)
            worker.IsBackground = True
            worker.Start()
        End If
        Dim uzenetek As New List(Of String)
        Dim hiba As Exception = Nothing
        Using kesz As New ManualResetEventSlim()
            jobs.Add(Sub()
                         Dim valaszolo As New Windows.Forms.Timer With {.Interval = 50}
                         AddHandler valaszolo.Tick, Sub() Valaszol(uzenetek)
                         valaszolo.Start()
                         Try
                             body()
                             Application.DoEvents()
                         Catch ex As Exception
                             hiba = ex
                         Finally
                             valaszolo.Dispose()
                             kesz.Set()
                         End Try
                     End Sub)
            kesz.Wait()
        End Using
        If hiba IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(hiba).Throw()
        Return uzenetek
    End Function

    ''' <summary>Closes the open message box, as a user pressing OK, and keeps its text.</summary>
    Private Sub Valaszol(uzenetek As List(Of String))
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                uzenetek.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Empties the tables and runs the given SQL, then leaves only the menu open, as the program
    ''' starts, before any login.
    ''' </summary>
    Sub Start(ParamArray sql() As String)
        Db("TRUNCATE kerdeskor; TRUNCATE kerdesek; TRUNCATE user_score;" & String.Join("", sql))
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f IsNot App.vetelkedo Then f.Close()
        Next
        App.vetelkedo.con.conn.ConnectionString = ""
        App.vetelkedo.Hide()
        App.vetelkedo.Show()
    End Sub

    ''' <summary>Logs in from the menu through Log_In.</summary>
    Sub Belep(Optional jelszo As String = Login)
        App.vetelkedo.dbBn.PerformClick()
        App.Log_In.felhNevText.Text = Login
        App.Log_In.pwdText.Text = jelszo
        App.Log_In.okBn.PerformClick()
    End Sub

    ''' <summary>Runs sql with the tests' own connection and returns the first value.</summary>
    Function Db(sql As String) As Object
        Using conn As New MySqlConnection("server=localhost; user id=" & Login & "; password=" & Login & "; database=vetelkedo")
            conn.Open()
            Return New MySqlCommand(sql, conn).ExecuteScalar()
        End Using
    End Function

    ''' <summary>Raises a control's Click, as a mouse click on a ComboBox does.</summary>
    Sub Kattint(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub
End Module
