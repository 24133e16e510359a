Namespace ___zalroto
''' <summary>
''' The ingredient picker of the recipe window (MainForm.ShowDetails): lists the COFIDS foods, finds
''' them by name and hands the chosen one back through FoodChosen; cJK is the replace mode, in which
''' the picker closes once a food is chosen.
''' </summary>
Partial Public NotInheritable Class DialogForm
    Inherits Form

    Friend cJK As Boolean

    Public Event FoodChosen(ByVal sender As Object, ByVal e As FoodItemEventArgs)

    ''' <summary>Lists the foods whose name holds the given text, by name.</summary>
    Private Sub ListFoods(ByVal text As String)
        Dim connection As New System.Data.OleDb.OleDbConnection(My.Settings.COFIDSConnectionString)
        dgvFoods.Rows.Clear()
        connection.Open()
        Try
            Dim command As New System.Data.OleDb.OleDbCommand("SELECT " & Connections.Column("v{") & ", " & Connections.Column("yPP[|P[Z") & ", " & Connections.Column("yPP[q^RZ") & ", " &
                                                              Connections.Column("yPP[xMPJO") & ", MeatContent FROM Food WHERE " & Connections.Column("yPP[q^RZ") & " LIKE ? ORDER BY " & Connections.Column("yPP[q^RZ"), connection)
            command.Parameters.AddWithValue("?", "%" & text & "%")
            Dim reader As System.Data.OleDb.OleDbDataReader = command.ExecuteReader(CommandBehavior.Default)
            While reader.Read()
                dgvFoods.Rows.Add(reader(Placeholder.DecodeText("v{")), reader(Placeholder.DecodeText("yPP[|P[Z")), reader(Placeholder.DecodeText("yPP[q^RZ")),
                                  reader(Placeholder.DecodeText("yPP[xMPJO")), reader("MeatContent"))
            End While
            reader.Close()
        Finally
            connection.Close()
        End Try
    End Sub

    ''' <summary>Hands the current food back to the recipe window.</summary>
    Private Sub ChooseFood()
        If dgvFoods.CurrentRow Is Nothing Then Return
        With dgvFoods.CurrentRow
            RaiseEvent FoodChosen(Me, New FoodItemEventArgs(CLng(.Cells(0).Value), CStr(.Cells(3).Value & ""), CStr(.Cells(1).Value & ""),
                                                            CStr(.Cells(2).Value & ""), cJK, CDec(Val(CStr(.Cells(4).Value & "")))))
        End With
        If cJK Then
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub DialogForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ListFoods(String.Empty)
    End Sub

    Private Sub FindTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FindTextBox.TextChanged
        ListFoods(FindTextBox.Text)
    End Sub

    Private Sub dgvFoods_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles dgvFoods.CellDoubleClick
        If e.RowIndex >= 0 Then ChooseFood()
    End Sub

    Private Sub cJU_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cJU.Click
        ChooseFood()
    End Sub

End Class
End Namespace
