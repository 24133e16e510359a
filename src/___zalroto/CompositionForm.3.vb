Namespace ___zalroto
Partial Public NotInheritable Class CompositionForm
    Inherits Form

    Friend Sub BuildResultsGrid()
        Dim sql As String
        Dim reader As OleDb.OleDbDataReader

        With cpY
            .SuspendLayout()
            .Rows.Clear()
            .Rows.Add(11)

            .Item(0, 0).Value = Placeholder.kia("")
            .Item(0, 1).Value = Placeholder.kia("yPP[" & ChrW(31) & "q^RZ")
            .Item(0, 2).Value = Placeholder.kia("{ZL\MVOKVPQ")
            .Item(0, 3).Value = Placeholder.kia("xMPJO")
            .Item(0, 4).Value = Placeholder.kia("|PQLK^QK")
            .Item(0, 5).Value = Placeholder.kia("oMZIVPJL")
            .Item(0, 6).Value = Placeholder.kia("")
            .Item(0, 7).Value = Placeholder.kia("yPPKQPKZ")
            .Item(0, 8).Value = Placeholder.kia("jLZM" & ChrW(31) & "zQKZMZ[")
            .Rows(8).Visible = False
            .Item(0, 9).Value = Placeholder.kia("vQXMZ[VZQK" & ChrW(31) & "{Z\S^M^KVPQ")
            .Item(0, 10).Value = Placeholder.kia("pMVXVQ")
            .Rows(9).Visible = False
            .Rows(10).Visible = False
        End With

        sql = Placeholder.kia("lzsz|k" & ChrW(31) & "yPP[" & ChrW(17) & "v{" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "{ZL\MVOKVPQ" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "yPP[|P[Z" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "yPP[q^RZ" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "yPP[xMPJO" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "|PQLK^QK" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "oMZIVPJL" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "|PRRZQKL" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "{ZL\MVOKVPQyPPKQPKZ" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "jLZMzQKZMZ[" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "vQXMZ[VZQK{Z\S^M^KVPQq^RZ" & ChrW(19) & ChrW(31) & "yPP[" & ChrW(17) & "pMVXVQ" & ChrW(31) & "ympr" & ChrW(31) & "yPP[" & ChrW(31) & "hwzmz" & ChrW(31) & ChrW(23) & ChrW(23) & ChrW(23) & "yPP[" & ChrW(17) & "v{" & ChrW(22) & ChrW(31) & "vQ" & ChrW(31) & ChrW(23)) & cuf & Placeholder.kia("")

        reader = Connections.jwf(sql, CStr(My.Settings(Placeholder.kia("|pyv{l|PQQZ\KVPQlKMVQX"))))

        If reader.HasRows Then
            While reader.Read()
                With Me.cpY
                    .Item(1, 0).Value = reader(Placeholder.kia("")).ToString()
                    .Item(1, 1).Value = reader(Placeholder.kia("yPP[q^RZ")).ToString()
                    .Item(1, 2).Value = reader(Placeholder.kia("{ZL\MVOKVPQ")).ToString()
                    .Item(1, 3).Value = reader(Placeholder.kia("yPP[xMPJO")).ToString()
                    .Item(1, 4).Value = reader(Placeholder.kia("|PQLK^QK")).ToString()
                    .Item(1, 5).Value = reader(Placeholder.kia("oMZIVPJL")).ToString()
                    .Item(1, 6).Value = reader(Placeholder.kia("")).ToString()
                    .Item(1, 7).Value = reader(Placeholder.kia("{ZL\MVOKVPQyPPKQPKZ")).ToString()
                    .Item(1, 8).Value = reader(Placeholder.kia("jLZMzQKZMZ[")).ToString()
                    .Item(1, 9).Value = reader(Placeholder.kia("vQXMZ[VZQK{Z\S^M^KVPQq^RZ")).ToString()
                    .Item(1, 10).Value = reader(Placeholder.kia("pMVXVQ")).ToString()
                End With
            End While
        End If

        reader.Close()
        cpY.ResumeLayout()

        _isLoading = False
        _isLoaded = True
    End Sub

End Class
End Namespace
