Imports Zeitabrechnung

Public Class HausDialogTest
    Public Sub New()
        Vorbereiten()
    End Sub

    <Fact>
    Public Sub GewaehltesHausWirdGespeichertUndMitSeinenGebaeudenGezeigt()
        Using haupt = Zeigen(New MainForm)
            Dim haeuser As String() = Nothing
            ' Registered before the click, which opens HausDialog modally. The entries follow the
            ' sorted order of the haeuser query.
            ImDialog(Of HausDialog)(Sub(dialog)
                                        haeuser = Eintraege(dialog.HausComboBox).ToArray()
                                        dialog.HausComboBox.SelectedIndex = 0
                                        dialog.OK_Button.PerformClick()
                                    End Sub)
            haupt.HausToolStripButton.PerformClick()

            Assert.Equal({"Klinik Beispielheim", "Krh. Musterstadt"}, haeuser)
            ' Index 0 is Klinik Beispielheim, so OK saves its id as PHaus and the main form
            ' reloads the buildings for it, which is only H.
            Assert.Equal(Beispielheim, Global.Zeitabrechnung.My.MySettings.Default.PHaus)
            Assert.Equal("Klinik Beispielheim", haupt.HausToolStripLabel.Text)
            Assert.Equal({"H"}, Eintraege(haupt.GebaeudeComboBox))
        End Using
    End Sub

    <Fact>
    Public Sub OkOhneAuswahlGibtDasAngezeigteHaus()
        Using dialog As New HausDialog
            ' With no choice made, the box stays on its first entry, Beispielheim, not on the
            ' saved default house Musterstadt.
            ImDialog(Of HausDialog)(Sub(d) d.OK_Button.PerformClick())
            Assert.Equal(DialogResult.OK, dialog.ShowDialog())
            Assert.Equal(Beispielheim, dialog.HausGUID)
        End Using
    End Sub

    <Fact>
    Public Sub AbbrechenLaesstDasHausWieEsWar()
        Using haupt = Zeigen(New MainForm)
            ImDialog(Of HausDialog)(Sub(dialog)
                                        dialog.HausComboBox.SelectedIndex = 0
                                        dialog.Cancel_Button.PerformClick()
                                    End Sub)
            haupt.HausToolStripButton.PerformClick()

            ' Cancel discards the chosen index: the default house Musterstadt stays saved and
            ' shown, with its buildings A0 and B1.
            Assert.Equal(Musterstadt, Global.Zeitabrechnung.My.MySettings.Default.PHaus)
            Assert.Equal("Krh. Musterstadt", haupt.HausToolStripLabel.Text)
            Assert.Equal({"A0", "B1"}, Eintraege(haupt.GebaeudeComboBox))
        End Using
    End Sub
End Class
