Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class PUFA_per_100gFADataTable
        Inherits Global.System.Data.TypedTableBase(Of PUFA_per_100gFARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns(Placeholder.DecodeText("v{"))
            Me.columnFoodId = MyBase.Columns(Placeholder.DecodeText("yPP[v["))
            Me.columnFoodCode = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC163c = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & vbTab & vbFormFeed & "\"))
            Me.columnFAC164 = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & vbTab & vbVerticalTab))
            Me.columnFAC182 = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbCr))
            Me.columnFAC182cn6 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC183 = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbFormFeed))
            Me.columnFAC183cn3 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC183cn6 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC184 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC184cn3 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC18poly = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & "OPSF"))
            Me.columnFAC202 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC202cn6 = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbCr & "\Q" & vbTab))
            Me.columnFAC203 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC203cn6 = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbFormFeed & "\Q" & vbTab))
            Me.columnFAC204 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC204cn6 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC205 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC205cn3 = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbLf & "\Q" & vbFormFeed))
            Me.columnFAC20poly = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & "OPSF"))
            Me.columnFAC215 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC215cn3 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC222 = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbCr))
            Me.columnFAC222cn6 = MyBase.Columns(Placeholder.DecodeText(""))
            Me.columnFAC223cn6 = MyBase.Columns("FAC223cn6")
            Me.columnFAC224 = MyBase.Columns("FAC224")
            Me.columnFAC224cn6 = MyBase.Columns("FAC224cn6")
            Me.columnFAC225 = MyBase.Columns("FAC225")
            Me.columnFAC225cn3 = MyBase.Columns("FAC225cn3")
            Me.columnFAC226 = MyBase.Columns("FAC226")
            Me.columnFAC226cn3 = MyBase.Columns("FAC226cn3")
            Me.columnFAC22poly = MyBase.Columns("FAC22poly")
            Me.columnPOLYFACtr = MyBase.Columns("POLYFACtr")
            Me.columnUserEntered = MyBase.Columns(Placeholder.DecodeText("jLZMzQKZMZ["))
            Me.columnFAC163cValue = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & vbTab & vbFormFeed & "\i^SJZ"))
            Me.columnFAC164Value = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & vbTab & vbVerticalTab & "i^SJZ"))
            Me.columnFAC182Value = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbCr & "i^SJZ"))
            Me.columnFAC182cn6Value = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbCr & "\Q" & vbTab & "i^SJZ"))
            Me.columnFAC183Value = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbFormFeed & "i^SJZ"))
            Me.columnFAC183cn3Value = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbFormFeed & "\Q" & vbFormFeed & "i^SJZ"))
            Me.columnFAC183cn6Value = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbFormFeed & "\Q" & vbTab & "i^SJZ"))
            Me.columnFAC184Value = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbVerticalTab & "i^SJZ"))
            Me.columnFAC184cn3Value = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & vbVerticalTab & "\Q" & vbFormFeed & "i^SJZ"))
            Me.columnFAC18polyValue = MyBase.Columns(Placeholder.DecodeText("y~|" & ChrW(14) & ChrW(7) & "OPSFi^SJZ"))
            Me.columnFAC202Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbCr & "i^SJZ"))
            Me.columnFAC202cn6Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbCr & "\Q" & vbTab & "i^SJZ"))
            Me.columnFAC203Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbFormFeed & "i^SJZ"))
            Me.columnFAC203cn6Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbFormFeed & "\Q" & vbTab & "i^SJZ"))
            Me.columnFAC204Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbVerticalTab & "i^SJZ"))
            Me.columnFAC204cn6Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbVerticalTab & "\Q" & vbTab & "i^SJZ"))
            Me.columnFAC205Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbLf & "i^SJZ"))
            Me.columnFAC205cn3Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & vbLf & "\Q" & vbFormFeed & "i^SJZ"))
            Me.columnFAC20polyValue = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(15) & "OPSFi^SJZ"))
            Me.columnFAC215Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(14) & vbLf & "i^SJZ"))
            Me.columnFAC215cn3Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & ChrW(14) & vbLf & "\Q" & vbFormFeed & "i^SJZ"))
            Me.columnFAC222Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbCr & "i^SJZ"))
            Me.columnFAC222cn6Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbCr & "\Q" & vbTab & "i^SJZ"))
            Me.columnFAC223cn6Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbFormFeed & "\Q" & vbTab & "i^SJZ"))
            Me.columnFAC224Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbVerticalTab & "i^SJZ"))
            Me.columnFAC224cn6Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbVerticalTab & "\Q" & vbTab & "i^SJZ"))
            Me.columnFAC225Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbLf & "i^SJZ"))
            Me.columnFAC225cn3Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbLf & "\Q" & vbFormFeed & "i^SJZ"))
            Me.columnFAC226Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbTab & "i^SJZ"))
            Me.columnFAC226cn3Value = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & vbTab & "\Q" & vbFormFeed & "i^SJZ"))
            Me.columnFAC22polyValue = MyBase.Columns(Placeholder.DecodeText("y~|" & vbCr & vbCr & "OPSFi^SJZ"))
            Me.columnPOLYFACtrValue = MyBase.Columns(Placeholder.DecodeText("opsfy~|KMi^SJZ"))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPUFA_per_100gFARow() As PUFA_per_100gFARow
            Return CType(Me.NewRow,PUFA_per_100gFARow)
        End Function
    End Class
    
End Class
End Namespace
