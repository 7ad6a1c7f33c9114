Imports Zeitabrechnung

Public Class RaumTest
    Public Sub New()
        Vorbereiten()
    End Sub

    ''' <summary>
    ''' Picks an entry of the box as a user does who then clicks into its text: nothing is marked.
    ''' </summary>
    Private Shared Sub Waehlen(ByVal box As ComboBox, ByVal eintrag As String)
        ' For an entry not in the box, FindStringExact gives -1, which leaves nothing selected.
        box.SelectedIndex = box.FindStringExact(eintrag)
        box.SelectionLength = 0
    End Sub

    <Fact>
    Public Sub GebaeudeUndEtageFuehrenZuIhrenRaeumenUndDerSapNummer()
        Using haupt = Zeigen(New MainForm)
            Waehlen(haupt.GebaeudeComboBox, "B1")
            ' Moving focus to the next box is what fills it: the floors of B1 appear once
            ' EtageComboBox has focus.
            haupt.EtageComboBox.Focus()
            Assert.Equal({"2.OG", "EG"}, Eintraege(haupt.EtageComboBox))

            Waehlen(haupt.EtageComboBox, "EG")
            haupt.RaumComboBox.Focus()
            Assert.Equal({"010"}, Eintraege(haupt.RaumComboBox))

            ' Going back from the room box to the floor box sets the SAP number, enables Start and
            ' saves building, floor and room id in the settings.
            haupt.EtageComboBox.Focus()
            Assert.Equal("KR-MUS-B1-EG-10", haupt.SAPToolStripLabel.Text)
            Assert.True(haupt.StartButton.Enabled)
            Dim gespeichert = Global.Zeitabrechnung.My.MySettings.Default
            Assert.Equal({"B1", "EG"}, {gespeichert.PGebaeude, gespeichert.PEtage})
            Assert.Equal(New Guid("5e1a0000-0000-4000-8000-000000000004"), gespeichert.PRaumID)
        End Using
    End Sub

    <Fact>
    Public Sub OhneRaumBleibtStartAusUndKeineSapNummer()
        Using haupt = Zeigen(New MainForm)
            ' With nothing chosen after the defaults, the room box stays empty, so no room can
            ' enable Start.
            haupt.RaumComboBox.Focus()
            Assert.Empty(Eintraege(haupt.RaumComboBox))

            haupt.EtageComboBox.Focus()
            Assert.False(haupt.StartButton.Enabled)
            Assert.Equal("", haupt.SAPToolStripLabel.Text)
        End Using
    End Sub
End Class
