' Fills a two-column information grid with eleven fixed label rows and the matching values from a
' database query. Column 0 gets decoded label text and column 1 gets the fields of the query's
' result, matched by row index. The query text is built from decoded pieces around the value of
' cuf, and the connection string comes from My.Settings.
Namespace ___zalroto
Partial Public NotInheritable Class CompositionForm
    Inherits Form

    Friend Sub BuildResultsGrid()
        Dim sql As String
        Dim reader As OleDb.OleDbDataReader

        With dgvInformation
            ' Layout stays suspended until ResumeLayout at the end, so adding and filling rows
            ' does not relayout the grid for each change.
            .SuspendLayout()
            .Rows.Clear()
            ' After the clear, this yields exactly rows 0 through 10, the indices that both the
            ' label and value assignments rely on.
            .Rows.Add(11)

            .Item(0, 0).Value = Placeholder.DecodeText("")
            .Item(0, 1).Value = Placeholder.DecodeText("yPP[" & ChrW(31) & "q^RZ")
            .Item(0, 2).Value = Placeholder.DecodeText("{ZL\MVOKVPQ")
            .Item(0, 3).Value = Placeholder.DecodeText("xMPJO")
            .Item(0, 4).Value = Placeholder.DecodeText("|PQLK^QK")
            .Item(0, 5).Value = Placeholder.DecodeText("oMZIVPJL")
            .Item(0, 6).Value = Placeholder.DecodeText("")
            .Item(0, 7).Value = Placeholder.DecodeText("yPPKQPKZ")
            .Item(0, 8).Value = Placeholder.DecodeText("jLZM" & ChrW(31) & "zQKZMZ[")
            ' Hidden rows 8, 9 and 10 are still labelled and filled, so the row-to-field mapping
            ' stays the same whether or not a row is shown.
            .Rows(8).Visible = False
            .Item(0, 9).Value = Placeholder.DecodeText("vQXMZ[VZQK" & ChrW(31) & "{Z\S^M^KVPQ")
            .Item(0, 10).Value = Placeholder.DecodeText("pMVXVQ")
            .Rows(9).Visible = False
            .Rows(10).Visible = False
        End With

        ' The value of cuf is inserted into the query text as is, between two decoded pieces.
        sql = Placeholder.DecodeText("lzsz|k" & ChrW(31) & "yPP[" & ChrW(17) & "v{" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "{ZL\MVOKVPQ" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "yPP[|P[Z" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "yPP[q^RZ" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "yPP[xMPJO" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "|PQLK^QK" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "oMZIVPJL" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "|PRRZQKL" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "{ZL\MVOKVPQyPPKQPKZ" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "jLZMzQKZMZ[" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "vQXMZ[VZQK{Z\S^M^KVPQq^RZ" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "pMVXVQ" & ChrW(31) & "ympr" & ChrW(31) & "yPP[" & ChrW(31) & "hwzmz" & ChrW(31) & ChrW(23) & ChrW(23) & ChrW(23) & "yPP[" & ChrW(17) & "v{" & ChrW(22) & ChrW(31) & "vQ" & ChrW(31) & ChrW(23)) & cuf & Placeholder.DecodeText("")

        ' The settings value is passed through CStr, so it reaches ExecuteReader as a string.
        reader = Connections.ExecuteReader(sql, CStr(My.Settings(Placeholder.DecodeText("|pyv{l|PQQZ\KVPQlKMVQX"))))

        If reader.HasRows Then
            ' Each row read overwrites the same eleven cells in column 1, so with several rows the
            ' last one read remains. With no rows, column 1 stays empty.
            While reader.Read()
                With Me.dgvInformation
                    .Item(1, 0).Value = reader(Placeholder.DecodeText("")).ToString()
                    .Item(1, 1).Value = reader(Placeholder.DecodeText("yPP[q^RZ")).ToString()
                    .Item(1, 2).Value = reader(Placeholder.DecodeText("{ZL\MVOKVPQ")).ToString()
                    .Item(1, 3).Value = reader(Placeholder.DecodeText("yPP[xMPJO")).ToString()
                    .Item(1, 4).Value = reader(Placeholder.DecodeText("|PQLK^QK")).ToString()
                    .Item(1, 5).Value = reader(Placeholder.DecodeText("oMZIVPJL")).ToString()
                    .Item(1, 6).Value = reader(Placeholder.DecodeText("")).ToString()
                    .Item(1, 7).Value = reader(Placeholder.DecodeText("{ZL\MVOKVPQyPPKQPKZ")).ToString()
                    .Item(1, 8).Value = reader(Placeholder.DecodeText("jLZMzQKZMZ[")).ToString()
                    .Item(1, 9).Value = reader(Placeholder.DecodeText("vQXMZ[VZQK{Z\S^M^KVPQq^RZ")).ToString()
                    .Item(1, 10).Value = reader(Placeholder.DecodeText("pMVXVQ")).ToString()
                End With
            End While
        End If

        reader.Close()
        dgvInformation.ResumeLayout()

        ' Both flags change only after the grid is filled and the reader is closed.
        _isLoading = False
        _isLoaded = True
    End Sub

End Class
End Namespace
