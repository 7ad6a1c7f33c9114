Imports Npgsql

Namespace ZeitenDataSetTableAdapters

    ''' <summary>
    ''' Fills a table of ZeitenDataSet with the rows of a query on the database of the setting
    ''' ZeitenConnectionString.
    ''' </summary>
    Friend Module Abfrage
        ''' <summary>
        ''' Opens its own connection on each call and lets the adapter run the query. Fill returns
        ''' the number of rows it added or refreshed and keeps rows already in the table, so
        ''' clearing is up to the caller.
        ''' </summary>
        Friend Function Fuellen(ByVal tabelle As DataTable, ByVal sql As String, ByVal ParamArray werte() As NpgsqlParameter) As Integer
            Using verbindung As New NpgsqlConnection(My.Settings.ZeitenConnectionString)
                Using adapter As New NpgsqlDataAdapter(sql, verbindung)
                    ' When no parameters are passed, werte is an empty array and nothing is added.
                    ' Names such as "id" match the "@id" placeholders in the query.
                    adapter.SelectCommand.Parameters.AddRange(werte)
                    Return adapter.Fill(tabelle)
                End Using
            End Using
        End Function
    End Module

    Public Class haeuserTableAdapter
        ''' <summary>
        ''' Only Fill and FillByID read this; the Abfrage adapters below never clear their table.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        Public Function Fill(ByVal dataTable As ZeitenDataSet.haeuserDataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Fuellen(dataTable, "SELECT id, haus, kennung FROM haeuser ORDER BY haus")
        End Function

        ''' <summary>
        ''' When no house has this id, this returns 0 and the table stays empty, if it was cleared.
        ''' </summary>
        Public Function FillByID(ByVal dataTable As ZeitenDataSet.haeuserDataTable, ByVal id As Guid) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Fuellen(dataTable, "SELECT id, haus, kennung FROM haeuser WHERE id = @id", New NpgsqlParameter("id", id))
        End Function
    End Class

    Public Class AbfrageGebaeudeTableAdapter
        ''' <summary>
        ''' Together with the floor and room adapters below, this narrows the rooms step by step:
        ''' the buildings of a house, then the floors of one building, then the rooms of one floor.
        ''' DISTINCT lists each building once, however many rooms it has.
        ''' </summary>
        Public Function Fill(ByVal dataTable As ZeitenDataSet.AbfrageGebaeudeDataTable, ByVal haus As Guid) As Integer
            Return Fuellen(dataTable, "SELECT DISTINCT gebaeude FROM raeume WHERE haus = @haus ORDER BY gebaeude",
                           New NpgsqlParameter("haus", haus))
        End Function
    End Class

    Public Class AbfrageEtageTableAdapter
        Public Function Fill(ByVal dataTable As ZeitenDataSet.AbfrageEtageDataTable, ByVal haus As Guid, ByVal gebaeude As String) As Integer
            Return Fuellen(dataTable, "SELECT DISTINCT etage FROM raeume WHERE haus = @haus AND gebaeude = @gebaeude ORDER BY etage",
                           New NpgsqlParameter("haus", haus), New NpgsqlParameter("gebaeude", gebaeude))
        End Function
    End Class

    Public Class AbfrageRaumTableAdapter
        Public Function Fill(ByVal dataTable As ZeitenDataSet.AbfrageRaumDataTable, ByVal haus As Guid, ByVal gebaeude As String, ByVal etage As String) As Integer
            Return Fuellen(dataTable, "SELECT id, haus, gebaeude, etage, raumnr, sapnr, raumart, bemerkung FROM raeume " &
                           "WHERE haus = @haus AND gebaeude = @gebaeude AND etage = @etage ORDER BY raumnr",
                           New NpgsqlParameter("haus", haus), New NpgsqlParameter("gebaeude", gebaeude), New NpgsqlParameter("etage", etage))
        End Function
    End Class

    Public Class AbfrageHausIDTableAdapter
        ''' <summary>
        ''' Finds the room by its own id; the haus column of that row gives the room's house.
        ''' </summary>
        Public Function Fill(ByVal dataTable As ZeitenDataSet.AbfrageHausIDDataTable, ByVal raum As Guid) As Integer
            Return Fuellen(dataTable, "SELECT id, haus, gebaeude, etage, raumnr, sapnr, raumart, bemerkung FROM raeume WHERE id = @raum",
                           New NpgsqlParameter("raum", raum))
        End Function
    End Class

    Public Class zeitenTableAdapter
        ''' <summary>
        ''' Inserts the new rows of the table zeiten.
        ''' </summary>
        Public Function Update(ByVal dataSet As ZeitenDataSet) As Integer
            ' Each name serves as column, parameter name and source column, so it must exist both
            ' in the table zeiten and in the dataset's zeiten table.
            Dim spalten() As String = {"id", "datum", "raum", "anzahlgeraete", "pruefmin", "wartemin", "wegemin", "grund"}
            Using verbindung As New NpgsqlConnection(My.Settings.ZeitenConnectionString)
                Using adapter As New NpgsqlDataAdapter()
                    ' The leading "@" plus the ", @" separator give "VALUES (@id, @datum, ...,
                    ' @grund)", matching the column list.
                    adapter.InsertCommand = New NpgsqlCommand("INSERT INTO zeiten (" & String.Join(", ", spalten) &
                        ") VALUES (@" & String.Join(", @", spalten) & ")", verbindung)
                    For Each spalte As String In spalten
                        adapter.InsertCommand.Parameters.Add(New NpgsqlParameter With {.ParameterName = spalte, .SourceColumn = spalte})
                    Next
                    ' Only an InsertCommand is set, so only added rows can be written; a modified
                    ' or deleted row makes Update throw. Written rows are accepted afterwards, so
                    ' a second call does not insert them again.
                    Return adapter.Update(dataSet, "zeiten")
                End Using
            End Using
        End Function
    End Class
End Namespace
