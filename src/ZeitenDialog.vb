''' <summary>
''' Records how many minutes a test in one room took. The caller sets PZeit, KHaus, KHausID and
''' RaumID before showing the dialog. On load the dialog looks up the room's labels and shows PZeit
''' as the gross time. Every edit to the travel, waiting or count boxes reruns Berechnung, which
''' subtracts travel and waiting time and shows the average per device. OK writes one new zeiten row
''' from the current labels and fields, and the dialog closes only if that write succeeds.
''' </summary>
Public Class ZeitenDialog

    Private _PZeit As Integer
    Private _KHaus As String
    Private _KHausID As Guid
    Private _RaumID As Guid
    ''' <summary>
    ''' Wartezeit, Wegezeit and Anzahl hold the last values parsed by Berechnung, and Speichern
    ''' writes them as they stand.
    ''' </summary>
    Private Wartezeit As Integer = 0
    Private Wegezeit As Integer = 0
    Private Anzahl As Integer = 1
    Private ZeitenDaten As New ZeitenDataSet
    Private ZeitenTable As New ZeitenDataSetTableAdapters.zeitenTableAdapter

    Public Property PZeit() As Integer
        Get
            Return _PZeit
        End Get
        Set(ByVal value As Integer)
            _PZeit = value
        End Set
    End Property
    Public Property KHaus() As String
        Get
            Return _KHaus
        End Get
        Set(ByVal value As String)
            _KHaus = value
        End Set
    End Property
    Public Property KHausID() As Guid
        Get
            Return _KHausID
        End Get
        Set(ByVal value As Guid)
            _KHausID = value
        End Set
    End Property
    Public Property RaumID() As Guid
        Get
            Return _RaumID
        End Get
        Set(ByVal value As Guid)
            _RaumID = value
        End Set
    End Property

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Speichern reports its own errors in a message box; the dialog then stays open, so the
        ' minutes are not lost.
        If Not Speichern() Then Return
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' On a modal form, setting DialogResult closes the dialog, so Cancel writes no row.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub ZeitenDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HausLabel.Text = KHaus

        Dim RaumDaten As New ZeitenDataSet
        Dim RaumTable As New ZeitenDataSetTableAdapters.AbfrageHausIDTableAdapter
        ' The labels below read row 0, so a RaumID with no matching row makes the index throw
        ' during Load.
        RaumTable.Fill(RaumDaten.AbfrageHausID, _RaumID)
        SAPNrLabel.Text = RaumDaten.AbfrageHausID(0).sapnr
        RaumartLabel.Text = RaumDaten.AbfrageHausID(0).raumart

        PZeitLabel.Text = PZeit
        GesamtZeitLabel.Text = PZeit

        ' Setting these texts raises TextChanged, which already runs Berechnung, so the totals are
        ' filled in even before the explicit call below.
        WegeMaskedTextBox.Text = "0"
        WarteMaskedTextBox.Text = "0"
        AnzahlMaskedTextBox.Text = "1"

        AnzahlMaskedTextBox.Focus()
        Berechnung()

    End Sub

    ''' <summary>
    ''' A fresh dataset holding one added row makes Update issue a single insert; any exception is
    ''' shown and turns into False.
    ''' </summary>
    Private Function Speichern() As Boolean
        Dim ZeitenDaten As New ZeitenDataSet
        Dim EintragTabelle As New ZeitenDataSetTableAdapters.zeitenTableAdapter
        Dim ZeitenReihe As ZeitenDataSet.zeitenRow
        Try
            ZeitenReihe = DirectCast(ZeitenDaten.zeiten.NewRow(), ZeitenDataSet.zeitenRow)
            With ZeitenReihe
                .id = Guid.NewGuid
                .datum = Now()
                .raum = _RaumID
                .anzahlgeraete = Anzahl
                ' pruefmin stores the net time from the label, not the gross PZeit passed in.
                .pruefmin = GesamtZeitLabel.Text
                .wartemin = Wartezeit
                .wegemin = Wegezeit
                .grund = GrundTextBox.Text
            End With
            ZeitenDaten.zeiten.Rows.Add(ZeitenReihe)
            EintragTabelle.Update(ZeitenDaten)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Each box is converted on its own, and text that fails to convert falls back to 0 minutes or
    ''' 1 device.
    ''' </summary>
    Private Sub Berechnung()
        Try
            Wegezeit = WegeMaskedTextBox.Text
        Catch ex As Exception
            Wegezeit = 0
        End Try
        Try
            Wartezeit = WarteMaskedTextBox.Text
        Catch ex As Exception
            Wartezeit = 0
        End Try
        Try
            Anzahl = AnzahlMaskedTextBox.Text
        Catch ex As Exception
            Anzahl = 1
        End Try
        ' For example, PZeit 120, travel 15, waiting 5 and 4 devices give a total of 100 and an
        ' average of 25, shown as "25.00".
        GesamtZeitLabel.Text = CInt(PZeitLabel.Text) - Wegezeit - Wartezeit
        Dim schnitt As Double
        ' The / operator divides as Double, so a count of 0 gives infinity instead of an
        ' exception.
        schnitt = CInt(GesamtZeitLabel.Text) / Anzahl
        SchnittLabel.Text = Format(schnitt, "##.00")
    End Sub


    ''' <summary>
    ''' Selecting all text on entry lets a typed value replace the default instead of being appended
    ''' to it.
    ''' </summary>
    Private Sub AnzahlMaskedTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnzahlMaskedTextBox.Enter
        AnzahlMaskedTextBox.SelectAll()
    End Sub

    Private Sub WegeMaskedTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WegeMaskedTextBox.Enter
        WegeMaskedTextBox.SelectAll()
    End Sub

    Private Sub WarteMaskedTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarteMaskedTextBox.Enter
        WarteMaskedTextBox.SelectAll()
    End Sub

    ''' <summary>
    ''' This one handler serves all three input boxes, so any edit recomputes both the total and the
    ''' average.
    ''' </summary>
    Private Sub AnzahlMaskedTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnzahlMaskedTextBox.TextChanged, WarteMaskedTextBox.TextChanged, WegeMaskedTextBox.TextChanged
        Berechnung()
    End Sub

    Private Sub GrundTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GrundTextBox.Enter
        GrundTextBox.SelectAll()
    End Sub
End Class
