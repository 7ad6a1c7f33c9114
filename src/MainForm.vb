' Drives an inspection timer. The user picks a house, then a building, floor and room from
' cascading combo boxes, and Start, Pause and End switch a running tick count that the end dialog
' receives. Each list is refilled from a new typed dataset whenever its box gains focus. It is
' filtered by the house ID and by the building and floor text that the earlier boxes saved to
' My.Settings when validated, so the lists only narrow correctly if the boxes are filled in order.
' Zaehler sets the button and label states, and PruefTimer_Tick counts only while ZeitLauf is set.
Imports Zeitabrechnung.ZeitenDataSetTableAdapters

Public Class MainForm

    ''' <summary>
    ''' Counts finished units, each 120 ticks of PruefTimer while running. It is reset only when the
    ''' end dialog returns OK, so after any other result the next Start keeps adding to the old
    ''' value.
    ''' </summary>
    Dim AbgelaufeneZeit As Integer
    Dim StartZeit As DateTime
    Dim EndZeit As DateTime
    Dim ZeitLauf As Boolean
    ''' <summary>
    ''' Holds the ticks since the last full unit. It is not cleared on Start or End, so a partial
    ''' unit carries over into the next run.
    ''' </summary>
    Dim MinutenMerker As Integer
    ''' <summary>
    ''' Kept equal to My.Settings.PHaus. The floor and room queries read this field, while the
    ''' building query reads the setting.
    ''' </summary>
    Dim HausID As Guid = My.Settings.PHaus
    ''' <summary>
    ''' Holds the room passed to the end dialog. It starts as the last saved room and changes only
    ''' when the room box is left with a selection.
    ''' </summary>
    Dim RaumID As Guid = My.Settings.PRaumID
    ''' <summary>
    ''' True while paused. End is disabled in that state, so a run always ends unpaused and this
    ''' flag is False again at the next Start.
    ''' </summary>
    Dim Pause As Boolean
    Dim Raum As String

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TimeToolStripStatusLabel.Text = Now
        ' Nothing can be timed until a room is validated, which enables Start.
        StartButton.Enabled = False
        PauseButton.Enabled = False
        EndeButton.Enabled = False

        ZustandLabel.Text = ""
        SAPToolStripLabel.Text = ""
        HausSetzen()

    End Sub

    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        Zaehler(1)
        SAPToolStripLabel.Text = Raum

    End Sub

    Private Sub PauseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseButton.Click
        Zaehler(2)
    End Sub

    Private Sub EndeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndeButton.Click
        Zaehler(3)

        Dim Zeit As New ZeitenDialog

        ' Passes the count as it stands after Zaehler(3) stopped the run.
        Zeit.PZeit = AbgelaufeneZeit
        Zeit.KHaus = HausToolStripLabel.Text
        Zeit.KHausID = HausID
        Zeit.RaumID = RaumID
        Dim zeitdialog = Zeit.ShowDialog
        Zeit.Dispose()

        If zeitdialog = Windows.Forms.DialogResult.OK Then
            AbgelaufeneZeit = 0
            Return
        End If

    End Sub
    Private Sub HausToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HausToolStripButton.Click

        Dim HausDia As New HausDialog
        Dim HausRet = HausDia.ShowDialog


        If HausRet = Windows.Forms.DialogResult.OK Then
            ' The chosen house is saved before HausSetzen runs because HausSetzen and
            ' GebaeudeSetzen read the setting, not the field.
            My.Settings.PHaus = HausDia.HausGUID
            My.Settings.Save()
            HausID = My.Settings.PHaus
            HausSetzen()
        End If

    End Sub

    Private Sub GebaeudeComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GebaeudeComboBox.Enter
        ' Entering the building box clears the floor and room lists and disables Start, so a
        ' changed building forces a new room choice.
        EtageComboBox.DataSource = Nothing
        EtageComboBox.DisplayMember = Nothing

        RaumComboBox.DataSource = Nothing
        RaumComboBox.DisplayMember = Nothing
        RaumComboBox.ValueMember = Nothing
        SAPToolStripLabel.Text = ""
        StartButton.Enabled = False

    End Sub
    Private Sub GebaeudeComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles GebaeudeComboBox.Validated

        ' EtageSetzen and RaumSetzen filter by this saved text, so the building must be validated
        ' before the floor list is opened.
        My.Settings.PGebaeude = GebaeudeComboBox.Text
        My.Settings.Save()

    End Sub
    Private Sub EtageComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtageComboBox.Enter


        EtageSetzen()

    End Sub
    Private Sub EtageComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles EtageComboBox.Validated

        My.Settings.PEtage = EtageComboBox.Text
        My.Settings.Save()

    End Sub
    Private Sub RaumComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaumComboBox.Enter
        RaumSetzen()
    End Sub

    Private Sub RaumComboBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaumComboBox.Validated
        ' With no room selected, Start stays disabled and the saved room is kept.
        If RaumComboBox.SelectedValue Is Nothing Then Return
        My.Settings.PRaumID = CType(RaumComboBox.SelectedValue, Guid)
        My.Settings.Save()
        StartButton.Enabled = True
        StartButton.Focus()
    End Sub

    Private Sub RaumComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaumComboBox.Leave
        ' SelectedValue comes from the "id" column bound in RaumSetzen; with no room selected, e.g.
        ' in an empty list, the previous room stays.
        If RaumComboBox.SelectedValue Is Nothing Then Return
        RaumID = CType(RaumComboBox.SelectedValue, Guid)
        Debug.Print("RaumID: " & RaumID.ToString)
        Dim AbfrageSAP As New ZeitenDataSet
        Dim AbfrageHaus As New AbfrageHausIDTableAdapter

        AbfrageHaus.Fill(AbfrageSAP.AbfrageHausID, RaumID)
        ' Takes the first returned row; the typed indexer fails if the room yields no row.
        Raum = AbfrageSAP.AbfrageHausID(0).sapnr

        SAPToolStripLabel.Text = Raum

    End Sub

    Private Sub PruefTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PruefTimer.Tick
        TimeToolStripStatusLabel.Text = Now
        If ZeitLauf = True Then
            ' Example: 250 ticks while running give AbgelaufeneZeit 2 and MinutenMerker 10.
            MinutenMerker += 1
            If MinutenMerker = 120 Then
                AbgelaufeneZeit += 1
                MinutenMerker = 0
            End If
        End If
        ZeitToolStripStatusLabel.Text = AbgelaufeneZeit
    End Sub

    ''' <summary>
    ''' Mode 1 starts, 2 toggles between pause and resume, and 3 ends; any other value changes
    ''' nothing. Each mode sets every button itself, and the house button stays locked from Start
    ''' until End.
    ''' </summary>
    Private Sub Zaehler(ByVal Modus As Integer)
        Select Case Modus
            Case 1
                StartZeit = Now
                ZeitLauf = True
                StartButton.Enabled = False
                PauseButton.Enabled = True
                EndeButton.Enabled = True
                HausToolStripButton.Enabled = False
                ZustandLabel.Text = "Prüfzeit läuft!"
                RaumGroupBox.Visible = False
            Case 2
                If Pause = True Then
                    ZeitLauf = True
                    PauseButton.BackColor = Color.LightBlue
                    Pause = False
                    PauseButton.Text = "Pause"
                    StartButton.Enabled = False
                    PauseButton.Enabled = True
                    EndeButton.Enabled = True
                    HausToolStripButton.Enabled = False
                    ZustandLabel.Text = "Prüfzeit läuft!"
                Else
                    ' Pausing also disables End, so only resuming can follow.
                    ZeitLauf = False
                    PauseButton.BackColor = Color.Red
                    Pause = True
                    PauseButton.Text = "Weiter"
                    StartButton.Enabled = False
                    PauseButton.Enabled = True
                    EndeButton.Enabled = False
                    HausToolStripButton.Enabled = False
                    ZustandLabel.Text = "Prüfzeit angehalten!"
                End If

            Case 3
                EndZeit = Now
                ZeitLauf = False
                StartButton.Enabled = True
                PauseButton.Enabled = False
                EndeButton.Enabled = False
                HausToolStripButton.Enabled = True
                ZustandLabel.Text = ""
                ' The room picker, hidden while timing, returns with focus on the building box for
                ' the next room.
                RaumGroupBox.Visible = True
                GebaeudeComboBox.Focus()
                GebaeudeComboBox.Select()
                SAPToolStripLabel.Text = ""
        End Select


    End Sub
    Private Sub HausSetzen()
        Dim HausSetzDS As New ZeitenDataSet()
        Dim HausAb As New haeuserTableAdapter

        HausAb.FillByID(HausSetzDS.haeuser, My.Settings.PHaus)
        ' Needs at least one house row for the saved ID; an empty result makes the indexer fail.
        HausToolStripLabel.Text = HausSetzDS.haeuser(0).haus

        GebaeudeSetzen()
        GebaeudeComboBox.Focus()
        GebaeudeComboBox.Select()
        GebaeudeSetzen()
    End Sub
    Private Sub EtageSetzen()
        Dim EtageDs As New ZeitenDataSet
        Dim EtageAb As New AbfrageEtageTableAdapter

        ' The list is reloaded on each focus, so it reflects the building saved at that moment.
        EtageAb.Fill(EtageDs.AbfrageEtage, HausID, My.Settings.PGebaeude)

        With EtageComboBox
            .DataSource = EtageDs.AbfrageEtage
            .DisplayMember = "etage"
        End With
    End Sub
    Private Sub GebaeudeSetzen()
        Dim GebaeudeDs As New ZeitenDataSet
        Dim GebaeudeAb As New AbfrageGebaeudeTableAdapter

        GebaeudeAb.Fill(GebaeudeDs.AbfrageGebaeude, My.Settings.PHaus)
        With GebaeudeComboBox
            .DataSource = GebaeudeDs.AbfrageGebaeude
            .DisplayMember = "gebaeude"
        End With
    End Sub
    Private Sub RaumSetzen()
        Dim RaumDataSet As New ZeitenDataSet
        Dim RaumDatAd As New AbfrageRaumTableAdapter

        RaumDatAd.Fill(RaumDataSet.AbfrageRaum, HausID, My.Settings.PGebaeude, My.Settings.PEtage)

        With RaumComboBox
            .DataSource = RaumDataSet.AbfrageRaum
            .DisplayMember = "raumnr"
            ' The room handlers cast the bound "id" value to Guid.
            .ValueMember = "id"
        End With
    End Sub

End Class
