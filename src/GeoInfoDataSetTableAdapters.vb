Imports System.Data.OleDb

Namespace GeoInfoDataSetTableAdapters

    ''' <summary>
    ''' Fills GeoInfoDataSet's qryRefGeoInfo table from the saved query of the same name.
    ''' </summary>
    Public Class qryRefGeoInfoTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' When True, Fill empties the table before loading; when False, fetched rows are added to
        ''' what the table already holds.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        Public Function Fill(ByVal dataTable As GeoInfoDataSet.qryRefGeoInfoDataTable) As Integer
            Dim oleConn As New OleDbConnection(GetDorletorConnectionString())
            Dim oleCmd As New OleDbCommand("qryRefGeoInfo", oleConn)
            ' With StoredProcedure, the command text is taken as the name of the saved query to
            ' run, not as SQL text.
            oleCmd.CommandType = CommandType.StoredProcedure
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' Fill opens the closed connection, reads, and closes it again; the number of rows it
            ' adds becomes this function's return value.
            Fill = New OleDbDataAdapter(oleCmd).Fill(dataTable)
            oleConn.Dispose()
        End Function

    End Class

End Namespace
