''' <summary>
''' Starts the program once for every test as its splash screen does: Principale shows, runs the
''' licence check (no key here: ActivationForm), then the login, answered with the seeded Admin, which
''' opens Principale.con on the SQL Server stand-in that tests/run.sh starts.
''' </summary>
<SetUpFixture>
Public Class TestDb

    <OneTimeSetUp>
    Public Sub SignIn()
        Dim port = If(Environment.GetEnvironmentVariable("MIMENIA_SQL_PORT"), "1433")
        MIMENIA.My.Settings.SetUserOverride("MIMENIAConnectionString", "Provider=SQLOLEDB;Data Source=127.0.0.1," & port & ";Initial Catalog=MIMENIA;User ID=sa;Password=sa;")
        MIMENIA.My.Settings.SetUserOverride("Serveur", "127.0.0.1," & port)
        Demarrage = Dialogues(Sub() P.Show(),
                              Sub(f)
                                  If TypeOf f Is LoginForm AndAlso CType(f, LoginForm).Connecter("Admin", "admin") Then f.DialogResult = DialogResult.OK
                              End Sub)
    End Sub

    ''' <summary>The windows and messages seen while the program started.</summary>
    Public Shared Demarrage As List(Of String)

    ''' <summary>Runs a query on the program's own connection, for checking what a job wrote.</summary>
    Public Shared Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Dim cmd As New SqlCommand(sql, MIMENIA.My.MyProject.Forms.Principale.con)
        For i = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Dim dt As New DataTable
        Using da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>A name no earlier run has used, for the rows a test makes.</summary>
    Public Shared Function Unique(ByVal prefix As String) As String
        Return prefix & "_" & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function
End Class
