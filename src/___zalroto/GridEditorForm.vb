Imports Stimulsoft.Report
Imports System.Drawing.Printing
Imports Stimulsoft.Report.Dictionary
Imports System.Security.Cryptography
Imports System.Data.OleDb

Namespace ___zalroto
Partial Public NotInheritable Class GridEditorForm
    Inherits Form

    Private Sub hmd(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
        With dka
            .EndEdit()
            Dim rowId As Long = CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value)

            If e.ColumnIndex = .Columns(Placeholder.kia("vQXMZ[VZQK{Z\S^M^KVPQq^RZ")).Index Then
                Connections.jwy(CStr(.Item(Placeholder.kia("vQXMZ[VZQK{Z\S^M^KVPQq^RZ"), e.RowIndex).Value & Placeholder.kia("")), _
                                CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value))

            ElseIf e.ColumnIndex = .Columns(Placeholder.kia("jLZMmZYZMZQ\Z")).Index Then
                Connections.jwz(CStr(.Item(Placeholder.kia("jLZMmZYZMZQ\Z"), e.RowIndex).Value & Placeholder.kia("")), _
                                CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value))

            ElseIf e.ColumnIndex = .Columns(Placeholder.kia("|PLKoZMtVSP")).Index Then
                If BoolConverter.mox(.Item(Placeholder.kia("|PLKoZMtVSP"), e.RowIndex).Value, BoolConverter.mou) Then
                    .Item(Placeholder.kia("|PLKoZMtVSP"), e.RowIndex).Value = _
                        Sentinel147.nzj(.Item(Placeholder.kia("|PLKoZMtVSP"), e.RowIndex).Value, _
                                        Placeholder.kia(ChrW(15)) & AppConstants._registrationCode & Placeholder.kia(""), _
                                        Sentinel147.Token147)
                    Connections.jxa(Sentinel63.nrp(AppConstants.jzy(.Item(Placeholder.kia("|PLKoZMtVSP"), e.RowIndex).Value), Sentinel63.Token63), _
                                    CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value))
                End If

            ElseIf e.ColumnIndex = .Columns(Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ")).Index Then
                Connections.jzt(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                CBool(.Item(Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ"))
                If .Item(Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value = True Then
                    .Item(Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value = False
                    .Item(Placeholder.kia("|PQK^VQLqJKL"), e.RowIndex).Value = False
                    Connections.jzt(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                    Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"))
                    Connections.jzt(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.kia("|PQK^VQLqJKL"), e.RowIndex).Value), _
                                    Placeholder.kia("|PQK^VQLqJKL"))
                End If

            ElseIf e.ColumnIndex = .Columns(Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ")).Index Then
                Connections.jzt(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                CBool(.Item(Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"))
                If .Item(Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value = True Then
                    .Item(Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value = False
                    .Item(Placeholder.kia("|PQK^VQLqJKL"), e.RowIndex).Value = False
                    Connections.jzt(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                    Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ"))
                    Connections.jzt(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.kia("|PQK^VQLqJKL"), e.RowIndex).Value), _
                                    Placeholder.kia("|PQK^VQLqJKL"))
                End If
                .EndEdit()

            ElseIf e.ColumnIndex = .Columns(Placeholder.kia("|PQK^VQLqJKL")).Index Then
                Connections.jzt(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                CBool(.Item(Placeholder.kia("|PQK^VQLqJKL"), e.RowIndex).Value), _
                                Placeholder.kia("|PQK^VQLqJKL"))
                If .Item(Placeholder.kia("|PQK^VQLqJKL"), e.RowIndex).Value = True Then
                    .Item(Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value = False
                    .Item(Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value = False
                    Connections.jzt(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                    Placeholder.kia("|PQK^VQLyMJVK~Q[iZXZK^]SZ"))
                    Connections.jzt(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                    CBool(.Item(Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"), e.RowIndex).Value), _
                                    Placeholder.kia("|PQK^VQL{MVZ[yMJVKL~Q[iZXZK^]SZ"))
                End If
                .EndEdit()

            ElseIf e.ColumnIndex = .Columns(Placeholder.kia("yiqoZM\ZQK^XZ")).Index Then
                Connections.jzu(CLng(.Item(Placeholder.kia("v{"), e.RowIndex).Value), _
                                Sentinel63.nrp(AppConstants.jzy(.Item(Placeholder.kia("yiqoZM\ZQK^XZ"), e.RowIndex).Value), Sentinel63.Token63))
            End If
        End With
    End Sub

End Class
End Namespace
