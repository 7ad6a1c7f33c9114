''' <summary>
''' Checks the minute count of MainForm: 120 PruefTimer ticks make one minute, and ticks count only
''' while timing runs. A pause shows its own state, relabels the pause button Weiter and disables
''' Ende until timing resumes.
''' </summary>
Public Class ZeitTest
    Public Sub New()
        Vorbereiten()
    End Sub

    <Fact>
    Public Sub MinutenZaehlenNurWaehrendDieZeitLaeuft()
        Using haupt = MitRaum()
            haupt.StartButton.PerformClick()
            Assert.Equal("Prüfzeit läuft!", haupt.ZustandLabel.Text)
            Assert.False(haupt.RaumGroupBox.Visible)
            Ticken(haupt, 119)
            Assert.Equal("0", haupt.ZeitToolStripStatusLabel.Text)
            Ticken(haupt, 1)
            Assert.Equal("1", haupt.ZeitToolStripStatusLabel.Text)

            haupt.PauseButton.PerformClick()
            Assert.Equal("Prüfzeit angehalten!", haupt.ZustandLabel.Text)
            Assert.Equal("Weiter", haupt.PauseButton.Text)
            Assert.False(haupt.EndeButton.Enabled)
            ' While paused, 240 ticks, two minutes' worth when running, leave the count at 1.
            Ticken(haupt, 240)
            Assert.Equal("1", haupt.ZeitToolStripStatusLabel.Text)

            haupt.PauseButton.PerformClick()
            Assert.Equal("Prüfzeit läuft!", haupt.ZustandLabel.Text)
            Assert.True(haupt.EndeButton.Enabled)
            ' Counting resumes from the held 1 and reaches 2 after another 120 ticks.
            Ticken(haupt, 120)
            Assert.Equal("2", haupt.ZeitToolStripStatusLabel.Text)
        End Using
    End Sub
End Class
