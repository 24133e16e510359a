Namespace NutritionPro
Partial Public Class COFIDSDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProximatesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProximatesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProximatesRow(ByVal _parentFoodRowBy_CA9F7BC7_35C6_4B9A_9424_7EF9097A50C9_ As FoodRow, ByVal FoodCode As String, ByVal WATER As String, ByVal TOTNIT As String, ByVal PROT As String, ByVal FAT As String, ByVal CHO As String, ByVal KCALS As String, ByVal KJ As String, ByVal STAR As String, ByVal OLIGO As String, ByVal TOTSUG As String, ByVal GLUC As String, ByVal GALACT As String, ByVal FRUCT As String, ByVal SUCR As String, ByVal MALT As String, ByVal LACT As String, ByVal ALCO As String, ByVal ENGFIB As String, ByVal AOACFIB As String, ByVal SATFAC As String, ByVal SATFOD As String, ByVal TOTn3PFAC As String, ByVal TOTn6PFAC As String, ByVal TOTn6PFOD As String, ByVal TOTn3PFOD As String, ByVal MONOFACc As String, ByVal MONOFODc As String, ByVal MONOFAC As String, ByVal MONOFOD As String, ByVal POLYFAC As String, ByVal POLYFACc As String, ByVal POLYFODc As String, ByVal POLYFOD As String, ByVal SATFACx6 As String, ByVal SATFODx6 As String, ByVal FACTRANS As String, ByVal TOTBRFAC As String, ByVal TOTBRFOD As String, ByVal FODTRANS As String, ByVal CHOL As String, ByVal UserEntered As Boolean, ByVal WATERValue As Decimal, ByVal TOTNITValue As Decimal, ByVal PROTValue As Decimal, ByVal FATValue As Decimal, ByVal CHOValue As Decimal, ByVal KCALSValue As Decimal, ByVal KJValue As Decimal, ByVal STARValue As Decimal, ByVal OLIGOValue As Decimal, ByVal TOTSUGValue As Decimal, ByVal GLUCValue As Decimal, ByVal GALACTValue As Decimal, ByVal FRUCTValue As Decimal, ByVal SUCRValue As Decimal, ByVal MALTValue As Decimal, ByVal LACTValue As Decimal, ByVal ALCOValue As Decimal, ByVal ENGFIBValue As Decimal, ByVal AOACFIBValue As Decimal, ByVal SATFACValue As Decimal, ByVal SATFODValue As Decimal, ByVal TOTn3PFACValue As Decimal, ByVal TOTn6PFACValue As Decimal, ByVal TOTn6PFODValue As Decimal, ByVal TOTn3PFODValue As Decimal, ByVal MONOFACcValue As Decimal, ByVal MONOFODcValue As Decimal, ByVal MONOFACValue As Decimal, ByVal MONOFODValue As Decimal, ByVal POLYFACValue As Decimal, ByVal POLYFACcValue As Decimal, ByVal POLYFODcValue As Decimal, ByVal POLYFODValue As Decimal, ByVal SATFACx6Value As Decimal, ByVal SATFODx6Value As Decimal, ByVal FACTRANSValue As Decimal, ByVal TOTBRFACValue As Decimal, ByVal TOTBRFODValue As Decimal, ByVal FODTRANSValue As Decimal, ByVal CHOLValue As Decimal) As ProximatesRow
            Dim rowProximatesRow As ProximatesRow = CType(Me.NewRow,ProximatesRow)
            Dim columnValuesArray() As Object = New Object() { _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                Nothing, Nothing, Nothing, Nothing}
            If (Not (_parentFoodRowBy_CA9F7BC7_35C6_4B9A_9424_7EF9097A50C9_) Is Nothing) Then
                columnValuesArray(1) = _parentFoodRowBy_CA9F7BC7_35C6_4B9A_9424_7EF9097A50C9_(0)
            End If
            columnValuesArray(2) = FoodCode
            columnValuesArray(3) = WATER
            columnValuesArray(4) = TOTNIT
            columnValuesArray(5) = PROT
            columnValuesArray(6) = FAT
            columnValuesArray(7) = CHO
            columnValuesArray(8) = KCALS
            columnValuesArray(9) = KJ
            columnValuesArray(10) = STAR
            columnValuesArray(11) = OLIGO
            columnValuesArray(12) = TOTSUG
            columnValuesArray(13) = GLUC
            columnValuesArray(14) = GALACT
            columnValuesArray(15) = FRUCT
            columnValuesArray(16) = SUCR
            columnValuesArray(17) = MALT
            columnValuesArray(18) = LACT
            columnValuesArray(19) = ALCO
            columnValuesArray(20) = ENGFIB
            columnValuesArray(21) = AOACFIB
            columnValuesArray(22) = SATFAC
            columnValuesArray(23) = SATFOD
            columnValuesArray(24) = TOTn3PFAC
            columnValuesArray(25) = TOTn6PFAC
            columnValuesArray(26) = TOTn6PFOD
            columnValuesArray(27) = TOTn3PFOD
            columnValuesArray(28) = MONOFACc
            columnValuesArray(29) = MONOFODc
            columnValuesArray(30) = MONOFAC
            columnValuesArray(31) = MONOFOD
            columnValuesArray(32) = POLYFAC
            columnValuesArray(33) = POLYFACc
            columnValuesArray(34) = POLYFODc
            columnValuesArray(35) = POLYFOD
            columnValuesArray(36) = SATFACx6
            columnValuesArray(37) = SATFODx6
            columnValuesArray(38) = FACTRANS
            columnValuesArray(39) = TOTBRFAC
            columnValuesArray(40) = TOTBRFOD
            columnValuesArray(41) = FODTRANS
            columnValuesArray(42) = CHOL
            columnValuesArray(43) = UserEntered
            columnValuesArray(44) = WATERValue
            columnValuesArray(45) = TOTNITValue
            columnValuesArray(46) = PROTValue
            columnValuesArray(47) = FATValue
            columnValuesArray(48) = CHOValue
            columnValuesArray(49) = KCALSValue
            columnValuesArray(50) = KJValue
            columnValuesArray(51) = STARValue
            columnValuesArray(52) = OLIGOValue
            columnValuesArray(53) = TOTSUGValue
            columnValuesArray(54) = GLUCValue
            columnValuesArray(55) = GALACTValue
            columnValuesArray(56) = FRUCTValue
            columnValuesArray(57) = SUCRValue
            columnValuesArray(58) = MALTValue
            columnValuesArray(59) = LACTValue
            columnValuesArray(60) = ALCOValue
            columnValuesArray(61) = ENGFIBValue
            columnValuesArray(62) = AOACFIBValue
            columnValuesArray(63) = SATFACValue
            columnValuesArray(64) = SATFODValue
            columnValuesArray(65) = TOTn3PFACValue
            columnValuesArray(66) = TOTn6PFACValue
            columnValuesArray(67) = TOTn6PFODValue
            columnValuesArray(68) = TOTn3PFODValue
            columnValuesArray(69) = MONOFACcValue
            columnValuesArray(70) = MONOFODcValue
            columnValuesArray(71) = MONOFACValue
            columnValuesArray(72) = MONOFODValue
            columnValuesArray(73) = POLYFACValue
            columnValuesArray(74) = POLYFACcValue
            columnValuesArray(75) = POLYFODcValue
            columnValuesArray(76) = POLYFODValue
            columnValuesArray(77) = SATFACx6Value
            columnValuesArray(78) = SATFODx6Value
            columnValuesArray(79) = FACTRANSValue
            columnValuesArray(80) = TOTBRFACValue
            columnValuesArray(81) = TOTBRFODValue
            columnValuesArray(82) = FODTRANSValue
            columnValuesArray(83) = CHOLValue
            rowProximatesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProximatesRow)
            Return rowProximatesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As ProximatesRow
            Return CType(Me.Rows.Find(New Object() {ID}),ProximatesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProximatesDataTable = CType(MyBase.Clone,ProximatesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProximatesDataTable()
        End Function
        
    End Class
    
End Class
End Namespace
