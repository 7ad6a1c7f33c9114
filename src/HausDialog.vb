''' <summary>
''' Lets the user pick a house from a combo box bound to the filled haeuser table, then returns the
''' chosen value through HausGUID after OK; Cancel leaves it unchanged.
''' </summary>
Public Class HausDialog

    ''' <summary>
    ''' Untyped, so it is an Object that stays Nothing until OK or the setter stores a value.
    ''' </summary>
    Private _HausGUID

    Public Property HausGUID() As Guid
        Get
            ' When unset, the getter returns the default Guid instead of converting Nothing.
            If _HausGUID Is Nothing Then
                Return Nothing
            End If

            Return CType(_HausGUID, Guid)
        End Get
        Set(ByVal value As Guid)
            _HausGUID = value
        End Set
    End Property

    ' Schaltfläche "OK"
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' This only runs on OK, so HausGUID reflects the selected house.
        _HausGUID = HausComboBox.SelectedValue
        Me.Close()
    End Sub

    ' Schaltfläche "Abbrechen"
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub HausDialog_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.HaeuserTableAdapter.Fill(Me.ZeitenDataSet.haeuser)
        ' Rows filled after binding leave the box unselected under Mono while it shows the first house.
        HausComboBox.SelectedIndex = HaeuserBindingSource.Position

    End Sub
End Class
