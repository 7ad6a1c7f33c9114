''' <summary>
''' Checks what MainForm shows right after loading with the default settings: the saved house Krh.
''' Musterstadt, its buildings A0 and B1, and Start, Pause and Ende all disabled.
''' </summary>
Public Class MainFormTest
    Public Sub New()
        Vorbereiten()
    End Sub

    <Fact>
    Public Sub StartZeigtGespeichertesHausUndSeineGebaeude()
        Using haupt = Zeigen(New Global.Zeitabrechnung.MainForm)
            Assert.Equal("Krh. Musterstadt", haupt.HausToolStripLabel.Text)
            Assert.Equal({"A0", "B1"}, Eintraege(haupt.GebaeudeComboBox))
            Assert.False(haupt.StartButton.Enabled)
            Assert.False(haupt.PauseButton.Enabled)
            Assert.False(haupt.EndeButton.Enabled)
        End Using
    End Sub
End Class
