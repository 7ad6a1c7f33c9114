Imports Npgsql

' Forms share Mono's one X11 connection: the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The database zeitabrechnung_test, which tools/test.sh makes anew with the sample data of
''' src/Datenbank/beispiel.sql.
''' </summary>
Public Module Testdatenbank
    Public Const Verbindung As String = "Host=127.0.0.1;Port=5433;Database=zeitabrechnung_test;Username=zeitabrechnung"
    Public ReadOnly Musterstadt As New Guid("7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a01")
    Public ReadOnly Beispielheim As New Guid("7d0b4c8e-2f5a-4e61-9a3b-1c2d3e4f5a02")

    ''' <summary>
    ''' Points the program at the test database, with the default settings and no booked times.
    ''' </summary>
    Public Sub Vorbereiten()
        Global.Zeitabrechnung.My.MySettings.Default.Reset()
        Global.Zeitabrechnung.My.MySettings.Default("ZeitenConnectionString") = Verbindung
        Ausfuehren("DELETE FROM zeiten")
    End Sub

    Public Function Ausfuehren(ByVal sql As String) As Object
        Using verbindung As New NpgsqlConnection(Testdatenbank.Verbindung)
            verbindung.Open()
            Using befehl As New NpgsqlCommand(sql, verbindung)
                Return befehl.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Shows the form and lets its Load and Shown events run.
    ''' </summary>
    Public Function Zeigen(Of T As Form)(ByVal form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' The entries of a bound box as it shows them.
    ''' </summary>
    Public Function Eintraege(ByVal box As ComboBox) As IEnumerable(Of String)
        Return box.Items.Cast(Of Object).Select(Function(r) box.GetItemText(r))
    End Function

    ''' <summary>
    ''' Runs aktion on the dialog of type T that the next step opens, once its modal loop is idle; with
    ''' T Form, on the last opened form, such as a message box.
    ''' </summary>
    Public Sub ImDialog(Of T As Form)(ByVal aktion As Action(Of T))
        Dim warten As EventHandler = Nothing
        warten = Sub()
                     Dim dialog = Application.OpenForms.OfType(Of T)().LastOrDefault()
                     If dialog Is Nothing Then Return
                     RemoveHandler Application.Idle, warten
                     aktion(dialog)
                 End Sub
        AddHandler Application.Idle, warten
    End Sub

    ''' <summary>
    ''' Shows MainForm with its real clock stopped and room 112 (A0, 1.OG) chosen, as a user does who
    ''' goes through building, floor and room and back to the floor box.
    ''' </summary>
    Public Function MitRaum() As Global.Zeitabrechnung.MainForm
        Dim haupt = Zeigen(New Global.Zeitabrechnung.MainForm)
        haupt.PruefTimer.Stop()
        haupt.EtageComboBox.Focus()
        haupt.RaumComboBox.Focus()
        haupt.EtageComboBox.Focus()
        Return haupt
    End Function

    ''' <summary>
    ''' Lets PruefTimer fire n times.
    ''' </summary>
    Public Sub Ticken(ByVal haupt As Global.Zeitabrechnung.MainForm, ByVal n As Integer)
        Dim tick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For i As Integer = 1 To n
            tick.Invoke(haupt.PruefTimer, {EventArgs.Empty})
        Next
    End Sub
End Module
