Namespace ___zalroto
''' <summary>
''' A food's reference-intake percentages: DataGridForm.ShowOrHide fills the amounts and
''' percentages of dxD against the reference intakes this window reads from the Limits database
''' when it is made, one row each, in the Limits database's order.
''' </summary>
Partial Public NotInheritable Class ChildForm2

    Public Sub New()
        InitializeComponent()
        LoadReferenceIntakes()
    End Sub

    Private Sub LoadReferenceIntakes()
        Dim reader As OleDb.OleDbDataReader

        reader = Connections.ExecuteReader("SELECT Nutrient, Unit, ReferenceIntake FROM Reference_Intakes ORDER BY ID",
                                           My.Settings.LimitsConnectionString)
        dxD.Rows.Clear()
        Do While reader.Read()
            dxD.Rows.Add(reader(0), reader(1), Nothing, reader(2), Nothing)
        Loop
        reader.Close()
    End Sub

End Class
End Namespace
