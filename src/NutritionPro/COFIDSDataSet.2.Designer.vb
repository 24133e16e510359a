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
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("y^\KPML"))) Is Nothing) Then
                Me.Tables.Add(New FactorsDataTable(ds.Tables(___zalroto.MessageResolver.kia("y^\KPML"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("yPP["))) Is Nothing) Then
                Me.Tables.Add(New FoodDataTable(ds.Tables(___zalroto.MessageResolver.kia("yPP["))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("yPP[`xMPJOL"))) Is Nothing) Then
                Me.Tables.Add(New Food_GroupsDataTable(ds.Tables(___zalroto.MessageResolver.kia("yPP[`xMPJOL"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("vQPMX^QV\L"))) Is Nothing) Then
                Me.Tables.Add(New InorganicsDataTable(ds.Tables(___zalroto.MessageResolver.kia("vQPMX^QV\L"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia(""))) Is Nothing) Then
                Me.Tables.Add(New LabellingDataTable(ds.Tables(___zalroto.MessageResolver.kia(""))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("rjy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "y~"))) Is Nothing) Then
                Me.Tables.Add(New MUFA_per_100FADataTable(ds.Tables(___zalroto.MessageResolver.kia("rjy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "y~"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("rjy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))) Is Nothing) Then
                Me.Tables.Add(New MUFA_per_100gFoodDataTable(ds.Tables(___zalroto.MessageResolver.kia("rjy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia(""))) Is Nothing) Then
                Me.Tables.Add(New Nutrient_FootnotesDataTable(ds.Tables(___zalroto.MessageResolver.kia("qJKMVZQK`yPPKQPKZL"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("py~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))) Is Nothing) Then
                Me.Tables.Add(New OFA_per_100gFoodDataTable(ds.Tables(___zalroto.MessageResolver.kia("py~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("pMX^QV\`~\V[L"))) Is Nothing) Then
                Me.Tables.Add(New Organic_AcidsDataTable(ds.Tables(___zalroto.MessageResolver.kia("pMX^QV\`~\V[L"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia(""))) Is Nothing) Then
                Me.Tables.Add(New PhytosterolsDataTable(ds.Tables(___zalroto.MessageResolver.kia(""))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("oMPGVR^KZL"))) Is Nothing) Then
                Me.Tables.Add(New ProximatesDataTable(ds.Tables(___zalroto.MessageResolver.kia("oMPGVR^KZL"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("ojy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "Xy~"))) Is Nothing) Then
                Me.Tables.Add(New PUFA_per_100gFADataTable(ds.Tables(___zalroto.MessageResolver.kia("ojy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "Xy~"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("ojy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))) Is Nothing) Then
                Me.Tables.Add(New PUFA_per_100gFoodDataTable(ds.Tables(___zalroto.MessageResolver.kia("ojy~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("ly~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "Xy~"))) Is Nothing) Then
                Me.Tables.Add(New SFA_per_100gFADataTable(ds.Tables(___zalroto.MessageResolver.kia("ly~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "Xy~"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("ly~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))) Is Nothing) Then
                Me.Tables.Add(New SFA_per_100gFoodDataTable(ds.Tables(___zalroto.MessageResolver.kia("ly~`OZM`" & ChrW(14) & ChrW(15) & ChrW(15) & "XyPP["))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("iVK^RVQ`yM^\KVPQL"))) Is Nothing) Then
                Me.Tables.Add(New Vitamin_FractionsDataTable(ds.Tables(___zalroto.MessageResolver.kia("iVK^RVQ`yM^\KVPQL"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("iVK^RVQL"))) Is Nothing) Then
                Me.Tables.Add(New VitaminsDataTable(ds.Tables(___zalroto.MessageResolver.kia("iVK^RVQL"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("NMFyPP[sVLK"))) Is Nothing) Then
                Me.Tables.Add(New qryFoodListDataTable(ds.Tables(___zalroto.MessageResolver.kia("NMFyPP[sVLK"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("|PRO^QF"))) Is Nothing) Then
                Me.Tables.Add(New CompanyDataTable(ds.Tables(___zalroto.MessageResolver.kia("|PRO^QF"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia(""))) Is Nothing) Then
                Me.Tables.Add(New Supplemental_Food_InformationDataTable(ds.Tables(___zalroto.MessageResolver.kia(""))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia(""))) Is Nothing) Then
                Me.Tables.Add(New VersionDataTable(ds.Tables(___zalroto.MessageResolver.kia(""))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("~SSZMXZQL"))) Is Nothing) Then
                Me.Tables.Add(New AllergensDataTable(ds.Tables(___zalroto.MessageResolver.kia(""))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("yPP[`~SSZMXZQ`sVQT"))) Is Nothing) Then
                Me.Tables.Add(New Food_Allergen_LinkDataTable(ds.Tables(___zalroto.MessageResolver.kia(""))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("rZ^K|JKL"))) Is Nothing) Then
                Me.Tables.Add(New MeatCutsDataTable(ds.Tables(___zalroto.MessageResolver.kia("rZ^K|JKL"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("xZQZMV\`~[IV\Z"))) Is Nothing) Then
                Me.Tables.Add(New Generic_AdviceDataTable(ds.Tables(___zalroto.MessageResolver.kia("xZQZMV\`~[IV\Z"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("RZ^K"))) Is Nothing) Then
                Me.Tables.Add(New meatDataTable(ds.Tables(___zalroto.MessageResolver.kia("RZ^K"))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("NMFyPP[sVLK" & ChrW(14)))) Is Nothing) Then
                Me.Tables.Add(New qryFoodList1DataTable(ds.Tables(___zalroto.MessageResolver.kia("NMFyPP[sVLK" & ChrW(14)))))
            End If
            If (Not (ds.Tables(___zalroto.MessageResolver.kia("NMFyPP[sVLK" & ChrW(13)))) Is Nothing) Then
                Me.Tables.Add(New qryFoodList2DataTable(ds.Tables(___zalroto.MessageResolver.kia("NMFyPP[sVLK" & ChrW(13)))))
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
