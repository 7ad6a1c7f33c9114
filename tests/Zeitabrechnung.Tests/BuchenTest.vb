Imports Zeitabrechnung

Public Class BuchenTest
    ''' <summary>
    ''' Id of room 112 in the sample data, the room MitRaum chooses; the booked row's first column
    ''' must equal it.
    ''' </summary>
    Private Shared ReadOnly Raum112 As New Guid("5e1a0000-0000-4000-8000-000000000003")

    Public Sub New()
        Vorbereiten()
    End Sub

    ''' <summary>
    ''' Times 68 minutes in room 112 and ends: MainForm opens ZeitenDialog.
    ''' </summary>
    Private Shared Sub Beenden(ByVal haupt As MainForm, ByVal imDialog As Action(Of ZeitenDialog))
        haupt.StartButton.PerformClick()
        ' 120 ticks make one minute, so 68 × 120 = 8160 ticks give 68 minutes.
        Ticken(haupt, 68 * 120)
        ' This must be registered before the click, because EndeButton shows ZeitenDialog modally
        ' and the click returns only once the dialog closes.
        Testdatenbank.ImDialog(imDialog)
        haupt.EndeButton.PerformClick()
    End Sub

    Private Shared Function Gebucht() As Object()
        Using verbindung As New Npgsql.NpgsqlConnection(Testdatenbank.Verbindung)
            verbindung.Open()
            ' The last column is True when datum lies within the past hour, that is, when the row
            ' was just booked.
            Using befehl As New Npgsql.NpgsqlCommand("SELECT raum, pruefmin, wegemin, wartemin, anzahlgeraete, grund, datum > now() - interval '1 hour' FROM zeiten", verbindung),
                  leser = befehl.ExecuteReader()
                ' Exactly one row must exist: the first Read succeeds and the second finds
                ' nothing.
                Assert.True(leser.Read())
                Dim zeile(leser.FieldCount - 1) As Object
                leser.GetValues(zeile)
                Assert.False(leser.Read())
                Return zeile
            End Using
        End Using
    End Function

    <Fact>
    Public Sub OkBuchtDieNettominutenUndSetztDieZeitZurueck()
        Using haupt = MitRaum()
            Dim gezeigt As String() = Nothing
            Beenden(haupt, Sub(dialog)
                               dialog.WegeMaskedTextBox.Text = "10"
                               dialog.WarteMaskedTextBox.Text = "8"
                               dialog.AnzahlMaskedTextBox.Text = "4"
                               dialog.GrundTextBox.Text = "Stau"
                               gezeigt = {dialog.HausLabel.Text, dialog.SAPNrLabel.Text, dialog.RaumartLabel.Text,
                                          dialog.PZeitLabel.Text, dialog.GesamtZeitLabel.Text, dialog.SchnittLabel.Text}
                               dialog.OK_Button.PerformClick()
                           End Sub)

            ' The net time is 68 − 10 − 8 = 50 minutes, and 50 over 4 devices gives 12.50 each.
            Assert.Equal({"Krh. Musterstadt", "KR-MUS-A0-1OG-112", "Patientenzimmer", "68", "50", "12.50"}, gezeigt)
            ' The row stores the net 50 minutes, not the timed 68, next to 10 minutes of walking
            ' and 8 of waiting.
            Assert.Equal(New Object() {Raum112, 50, 10, 8, 4, "Stau", True}, Gebucht())
            ' A tick after the booking shows that the count starts again from 0.
            Ticken(haupt, 1)
            Assert.Equal("0", haupt.ZeitToolStripStatusLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EingabenOhneZahlZaehlenAlsNullNullUndEins()
        Using haupt = MitRaum()
            Beenden(haupt, Sub(dialog)
                               dialog.WegeMaskedTextBox.Text = "x"
                               dialog.WarteMaskedTextBox.Text = ""
                               dialog.AnzahlMaskedTextBox.Text = "viele"
                               dialog.OK_Button.PerformClick()
                           End Sub)

            Dim zeile = Gebucht()
            ' Leaving out raum, the row holds pruefmin, wegemin, wartemin and anzahlgeraete. A
            ' non-number counts as 0 walking or waiting minutes and as 1 device, so all 68 minutes
            ' stay net.
            Assert.Equal(New Object() {68, 0, 0, 1}, zeile.Skip(1).Take(4))
        End Using
    End Sub

    <Fact>
    Public Sub OkOhneDatenbankMeldetDenFehlerUndLaesstDenDialogOffen()
        Using haupt = MitRaum()
            Dim offen As Boolean
            Beenden(haupt, Sub(dialog)
                               ' The setting now points at a database that does not exist, so the
                               ' insert on OK fails; the next test's Vorbereiten restores it.
                               Global.Zeitabrechnung.My.MySettings.Default("ZeitenConnectionString") = Verbindung.Replace("_test", "_fehlt")
                               ' Closes the error message box, the last form opened, once it sits
                               ' idle, so that the OK click returns.
                               Testdatenbank.ImDialog(Of Form)(Sub(meldung) meldung.Close())
                               dialog.OK_Button.PerformClick()
                               offen = dialog.Visible
                               dialog.Cancel_Button.PerformClick()
                           End Sub)

            Assert.True(offen)
            Ticken(haupt, 1)
            Assert.Equal("68", haupt.ZeitToolStripStatusLabel.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AbbrechenBuchtNichtsUndBehaeltDieMinuten()
        Using haupt = MitRaum()
            Beenden(haupt, Sub(dialog) dialog.Cancel_Button.PerformClick())

            ' count(*) comes back as a bigint, hence the Long 0L.
            Assert.Equal(0L, Ausfuehren("SELECT count(*) FROM zeiten"))
            Ticken(haupt, 1)
            Assert.Equal("68", haupt.ZeitToolStripStatusLabel.Text)
        End Using
    End Sub
End Class
