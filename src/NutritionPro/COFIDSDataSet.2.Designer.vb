Namespace NutritionPro
Partial Public NotInheritable Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(Placeholder.DecodeText("y^\KPML"))) Is Nothing) Then
                Me.Tables.Add(New FactorsDataTable(ds.Tables(Placeholder.DecodeText("y^\KPML"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("yPP["))) Is Nothing) Then
                Me.Tables.Add(New FoodDataTable(ds.Tables(Placeholder.DecodeText("yPP["))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("yPP[`xMPJOL"))) Is Nothing) Then
                Me.Tables.Add(New Food_GroupsDataTable(ds.Tables(Placeholder.DecodeText("yPP[`xMPJOL"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("vQPMX^QV\L"))) Is Nothing) Then
                Me.Tables.Add(New InorganicsDataTable(ds.Tables(Placeholder.DecodeText("vQPMX^QV\L"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText(""))) Is Nothing) Then
                Me.Tables.Add(New LabellingDataTable(ds.Tables(Placeholder.DecodeText(""))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("rjy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "y~"))) Is Nothing) Then
                Me.Tables.Add(New MUFA_per_100FADataTable(ds.Tables(Placeholder.DecodeText("rjy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "y~"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("rjy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))) Is Nothing) Then
                Me.Tables.Add(New MUFA_per_100gFoodDataTable(ds.Tables(Placeholder.DecodeText("rjy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText(""))) Is Nothing) Then
                Me.Tables.Add(New Nutrient_FootnotesDataTable(ds.Tables(Placeholder.DecodeText("qJKMVZQK`yPPKQPKZL"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("py~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))) Is Nothing) Then
                Me.Tables.Add(New OFA_per_100gFoodDataTable(ds.Tables(Placeholder.DecodeText("py~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("pMX^QV\`~\V[L"))) Is Nothing) Then
                Me.Tables.Add(New Organic_AcidsDataTable(ds.Tables(Placeholder.DecodeText("pMX^QV\`~\V[L"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText(""))) Is Nothing) Then
                Me.Tables.Add(New PhytosterolsDataTable(ds.Tables(Placeholder.DecodeText(""))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("oMPGVR^KZL"))) Is Nothing) Then
                Me.Tables.Add(New ProximatesDataTable(ds.Tables(Placeholder.DecodeText("oMPGVR^KZL"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("ojy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "Xy~"))) Is Nothing) Then
                Me.Tables.Add(New PUFA_per_100gFADataTable(ds.Tables(Placeholder.DecodeText("ojy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "Xy~"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("ojy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))) Is Nothing) Then
                Me.Tables.Add(New PUFA_per_100gFoodDataTable(ds.Tables(Placeholder.DecodeText("ojy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("ly~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "Xy~"))) Is Nothing) Then
                Me.Tables.Add(New SFA_per_100gFADataTable(ds.Tables(Placeholder.DecodeText("ly~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "Xy~"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("ly~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))) Is Nothing) Then
                Me.Tables.Add(New SFA_per_100gFoodDataTable(ds.Tables(Placeholder.DecodeText("ly~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("iVK^RVQ`yM^\KVPQL"))) Is Nothing) Then
                Me.Tables.Add(New Vitamin_FractionsDataTable(ds.Tables(Placeholder.DecodeText("iVK^RVQ`yM^\KVPQL"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("iVK^RVQL"))) Is Nothing) Then
                Me.Tables.Add(New VitaminsDataTable(ds.Tables(Placeholder.DecodeText("iVK^RVQL"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("NMFyPP[sVLK"))) Is Nothing) Then
                Me.Tables.Add(New qryFoodListDataTable(ds.Tables(Placeholder.DecodeText("NMFyPP[sVLK"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("|PRO^QF"))) Is Nothing) Then
                Me.Tables.Add(New CompanyDataTable(ds.Tables(Placeholder.DecodeText("|PRO^QF"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText(""))) Is Nothing) Then
                Me.Tables.Add(New Supplemental_Food_InformationDataTable(ds.Tables(Placeholder.DecodeText(""))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText(""))) Is Nothing) Then
                Me.Tables.Add(New VersionDataTable(ds.Tables(Placeholder.DecodeText(""))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("~SSZMXZQL"))) Is Nothing) Then
                Me.Tables.Add(New AllergensDataTable(ds.Tables(Placeholder.DecodeText(""))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("yPP[`~SSZMXZQ`sVQT"))) Is Nothing) Then
                Me.Tables.Add(New Food_Allergen_LinkDataTable(ds.Tables(Placeholder.DecodeText(""))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("rZ^K|JKL"))) Is Nothing) Then
                Me.Tables.Add(New MeatCutsDataTable(ds.Tables(Placeholder.DecodeText("rZ^K|JKL"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("xZQZMV\`~[IV\Z"))) Is Nothing) Then
                Me.Tables.Add(New Generic_AdviceDataTable(ds.Tables(Placeholder.DecodeText("xZQZMV\`~[IV\Z"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("RZ^K"))) Is Nothing) Then
                Me.Tables.Add(New meatDataTable(ds.Tables(Placeholder.DecodeText("RZ^K"))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("NMFyPP[sVLK" & ChrW(14)))) Is Nothing) Then
                Me.Tables.Add(New qryFoodList1DataTable(ds.Tables(Placeholder.DecodeText("NMFyPP[sVLK" & ChrW(14)))))
            End If
            If (Not (ds.Tables(Placeholder.DecodeText("NMFyPP[sVLK" & ChrW(13)))) Is Nothing) Then
                Me.Tables.Add(New qryFoodList2DataTable(ds.Tables(Placeholder.DecodeText("NMFyPP[sVLK" & ChrW(13)))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
End Class
End Namespace
