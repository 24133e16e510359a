' Keeps a grid of food records in step with storage. On load it fills the grid from every row of
' the Food table, and a cell handler saves each edited cell through Connections, using a different
' call for each column that can change. Every save is keyed by the row's id cell, so the grid's
' columns must be named as the fields they hold. Three boolean columns act as a mutually exclusive
' group: setting one clears the other two in the grid and saves all three. One text column is
' transformed with the registration code before it is written back and stored.
Imports Stimulsoft.Report
Imports System.Drawing.Printing
Imports Stimulsoft.Report.Dictionary
Imports System.Security.Cryptography
Imports System.Data.OleDb

Namespace ___zalroto
Partial Public NotInheritable Class GridEditorForm
    Inherits Form

    ''' <summary>
    ''' Runs for a cell event on the grid. It first commits the pending edit so the cell values read
    ''' below are the edited ones. It then picks one save call by comparing the event's column index
    ''' with each known column's index. Columns with no branch are not saved here.
    ''' </summary>
    Private Sub hmd(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        With dka
            .EndEdit()
            Dim rowId As Long = CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value)

            ' Each of these columns sends its row id and cell value to its own Connections method:
            ' jwy here, jwz in the next branch.
            If e.ColumnIndex = .Columns(Placeholder.DecodeText("vQXMZ[VZQK{Z\S^M^KVPQq^RZ")).Index Then
                Connections.jwy(CStr(.Item(Placeholder.DecodeText("vQXMZ[VZQK{Z\S^M^KVPQq^RZ"), e.RowIndex).Value & Placeholder.DecodeText("")), _
                                CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value))

            ElseIf e.ColumnIndex = .Columns(Placeholder.DecodeText("jLZMmZYZMZQ\Z")).Index Then
                Connections.jwz(CStr(.Item(Placeholder.DecodeText("jLZMmZYZMZQ\Z"), e.RowIndex).Value & Placeholder.DecodeText("")), _
                                CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value))

            ElseIf e.ColumnIndex = .Columns(Placeholder.DecodeText("|PLKoZMtVSP")).Index Then
                ' Only when BoolConverter.mox accepts the cell value with mou is anything done;
                ' otherwise the edit stays in the grid and is not saved. The value is passed
                ' through Sentinel147.nzj with the registration code and Token147 and written back
                ' to the cell. It is then passed through AppConstants.jzy and Sentinel63.nrp
                ' before jxa stores it.
                If BoolConverter.mox(.Item(Placeholder.DecodeText("|PLKoZMtVSP"), e.RowIndex).Value, BoolConverter.mou) Then
                    .Item(Placeholder.DecodeText("|PLKoZMtVSP"), e.RowIndex).Value = _
                        Sentinel147.nzj(.Item(Placeholder.DecodeText("|PLKoZMtVSP"), e.RowIndex).Value, _
                                        Placeholder.DecodeText(ChrW(15)) & AppConstants._registrationCode & Placeholder.DecodeText(""), _
                                        Sentinel147.Token147)
                    Connections.jxa(Sentinel63.nrp(AppConstants.jzy(.Item(Placeholder.DecodeText("|PLKoZMtVSP"), e.RowIndex).Value), Sentinel63.Token63), _
                                    CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value))
                End If

            ElseIf e.ColumnIndex = .Columns(Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ")).Index Then
                ' Saves the new flag under its own column name, the third argument, whatever its
                ' value. The clean-up below only runs when the flag was switched on.
                Connections.jzt(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                CBool(.Item(Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ"))
                ' For example, ticking this column in a row where another of the three was ticked
                ' sets the other two to False and saves them as well. After this the ticked column
                ' is the only True one of the three in that row.
                If .Item(Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value = True Then
                    .Item(Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value = False
                    .Item(Placeholder.DecodeText("|PQK^VQLqJKL"), e.RowIndex).Value = False
                    Connections.jzt(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                    Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"))
                    Connections.jzt(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.DecodeText("|PQK^VQLqJKL"), e.RowIndex).Value), _
                                    Placeholder.DecodeText("|PQK^VQLqJKL"))
                End If

            ElseIf e.ColumnIndex = .Columns(Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ")).Index Then
                Connections.jzt(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                CBool(.Item(Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"))
                If .Item(Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value = True Then
                    .Item(Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value = False
                    .Item(Placeholder.DecodeText("|PQK^VQLqJKL"), e.RowIndex).Value = False
                    Connections.jzt(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                    Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ"))
                    Connections.jzt(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.DecodeText("|PQK^VQLqJKL"), e.RowIndex).Value), _
                                    Placeholder.DecodeText("|PQK^VQLqJKL"))
                End If
                ' Commits again after the programmatic changes to the sibling cells.
                .EndEdit()

            ElseIf e.ColumnIndex = .Columns(Placeholder.DecodeText("|PQK^VQLqJKL")).Index Then
                Connections.jzt(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                CBool(.Item(Placeholder.DecodeText("|PQK^VQLqJKL"), e.RowIndex).Value), _
                                Placeholder.DecodeText("|PQK^VQLqJKL"))
                If .Item(Placeholder.DecodeText("|PQK^VQLqJKL"), e.RowIndex).Value = True Then
                    .Item(Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value = False
                    .Item(Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value = False
                    Connections.jzt(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                    Placeholder.DecodeText("|PQK^VQLyMJVK~Q[iZXZK^]SZ"))
                    Connections.jzt(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                    Placeholder.DecodeText("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"))
                End If
                .EndEdit()

            ElseIf e.ColumnIndex = .Columns(Placeholder.DecodeText("yiqoZM\ZQK^XZ")).Index Then
                ' Stored through the same jzy and Sentinel63.nrp chain as the column above, but
                ' without the mox check, so every edit to this column is saved.
                Connections.jzu(CLng(.Item(Placeholder.DecodeText("v{"), e.RowIndex).Value), _
                                Sentinel63.nrp(AppConstants.jzy(.Item(Placeholder.DecodeText("yiqoZM\ZQK^XZ"), e.RowIndex).Value), Sentinel63.Token63))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Adds one grid row per Food record and fills each cell by looking up the field named like the
    ''' grid column. A column whose name has no matching field makes the reader's name lookup throw.
    ''' </summary>
    Private Sub GridEditorForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim reader As OleDbDataReader = Connections.ExecuteReader("SELECT * FROM Food", My.Settings.COFIDSConnectionString)
        Do While reader.Read()
            Dim row As Integer = dka.Rows.Add()
            For Each column As DataGridViewColumn In dka.Columns
                dka.Item(column.Index, row).Value = reader(column.Name)
            Next
        Loop
        ' Closes the reader once every record has been copied.
        reader.Close()
    End Sub

End Class
End Namespace
