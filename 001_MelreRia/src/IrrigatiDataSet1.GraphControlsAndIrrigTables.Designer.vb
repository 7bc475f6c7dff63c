Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GraphControlsDataTable
        Inherits Global.System.Data.TypedTableBase(Of GraphControlsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GraphControlsRowChanging(Me, New GraphControlsRowChangeEvent(CType(e.Row,GraphControlsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GraphControlsRowDeleted(Me, New GraphControlsRowChangeEvent(CType(e.Row,GraphControlsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GraphControlsRowDeleting(Me, New GraphControlsRowChangeEvent(CType(e.Row,GraphControlsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveGraphControlsRow(ByVal row As GraphControlsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IrrigatiDataSet1 = New IrrigatiDataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GraphControlsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class IrrigDataTable
        Inherits Global.System.Data.TypedTableBase(Of IrrigRow)
        
        Private columnBill_No As Global.System.Data.DataColumn
        
        Private columnfarmer_name As Global.System.Data.DataColumn
        
        Private columnIDate As Global.System.Data.DataColumn
        
        Private columnVillage As Global.System.Data.DataColumn
        
        Private columntaluka As Global.System.Data.DataColumn
        
        Private columndist As Global.System.Data.DataColumn
        
        Private columngat_no As Global.System.Data.DataColumn
        
        Private columnShivar As Global.System.Data.DataColumn
        
        Private columntot_farm_area As Global.System.Data.DataColumn
        
        Private columntot_areaunder_drip_irr As Global.System.Data.DataColumn
        
        Private columntot_gat_area As Global.System.Data.DataColumn
        
        Private columncomp_name As Global.System.Data.DataColumn
        
        Private columncrop_name As Global.System.Data.DataColumn
        
        Private columnIyear As Global.System.Data.DataColumn
        
        Private columnfbank As Global.System.Data.DataColumn
        
        Private columnac_no As Global.System.Data.DataColumn
        
        Private columntypeofsoil As Global.System.Data.DataColumn
        
        Private columnlength As Global.System.Data.DataColumn
        
        Private columnwidth As Global.System.Data.DataColumn
        
        Private columnpl_per_row As Global.System.Data.DataColumn
        
        Private columnno_of_row As Global.System.Data.DataColumn
        
        Private columncrop_age As Global.System.Data.DataColumn
        
        Private columnwater_source As Global.System.Data.DataColumn
        
        Private columnel_eng As Global.System.Data.DataColumn
        
        Private columnamt As Global.System.Data.DataColumn
        
        Private columnlag1 As Global.System.Data.DataColumn
        
        Private columnlag2 As Global.System.Data.DataColumn
        
        Private columnplant_tot As Global.System.Data.DataColumn
        
        Private columnirr_st_date As Global.System.Data.DataColumn
        
        Private columnwater_depth As Global.System.Data.DataColumn
        
        Private columndrawdown As Global.System.Data.DataColumn
        
        Private columnOutletheight As Global.System.Data.DataColumn
        
        Private columnwater_avail As Global.System.Data.DataColumn
        
        Private columninterval_get_water As Global.System.Data.DataColumn
        
        Private columnintgetw_const As Global.System.Data.DataColumn
        
        Private columnoutlet_size As Global.System.Data.DataColumn
        
        Private columndriper_disc As Global.System.Data.DataColumn
        
        Private columninline_gr As Global.System.Data.DataColumn
        
        Private columnReceipt_no As Global.System.Data.DataColumn
        
        Private columncash_Cred As Global.System.Data.DataColumn
        
        Private columncheque_no As Global.System.Data.DataColumn
        
        Private columnjama_amt As Global.System.Data.DataColumn
        
        Private columnDukan_name As Global.System.Data.DataColumn
        
        Private columndukan_Add As Global.System.Data.DataColumn
        
        Private columnBillNo As Global.System.Data.DataColumn
        
        Private columnup_adhikari As Global.System.Data.DataColumn
        
        Private columnAdharCardNo As Global.System.Data.DataColumn
        
        Private columnmsp_qty As Global.System.Data.DataColumn
        
        Private columnmsp_rate As Global.System.Data.DataColumn
        
        Private columnFname As Global.System.Data.DataColumn
        
        Private columnHName As Global.System.Data.DataColumn
        
        Private columnFCast As Global.System.Data.DataColumn
        
        Private columngat_no1 As Global.System.Data.DataColumn
        
        Private columngat_no2 As Global.System.Data.DataColumn
        
        Private columngat_no3 As Global.System.Data.DataColumn
        
        Private columnAnudan_Amt As Global.System.Data.DataColumn
        
        Private columnanaudanaName As Global.System.Data.DataColumn
        
        Private columnDistanceofFieldfromWell As Global.System.Data.DataColumn
        
        Private columnMandal_KrushiAdhi As Global.System.Data.DataColumn
        
        Private columnVargvari As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnSanchPrakar As Global.System.Data.DataColumn
        
        Private columnVATP As Global.System.Data.DataColumn
        
        Private columnBill_Amt As Global.System.Data.DataColumn
        
        Private columnDriper_Type As Global.System.Data.DataColumn
        
        Private columnDriper_per_Plant As Global.System.Data.DataColumn
        
        Private columnscale1 As Global.System.Data.DataColumn
        
        Private columnbankBranch As Global.System.Data.DataColumn
        
        Private columnIfsc As Global.System.Data.DataColumn
        
        Private columngat_no4 As Global.System.Data.DataColumn
        
        Private columncrop_name2 As Global.System.Data.DataColumn
        
        Private columncrop_name3 As Global.System.Data.DataColumn
        
        Private columncrop_name4 As Global.System.Data.DataColumn
        
        Private columnVarsdar1 As Global.System.Data.DataColumn
        
        Private columnVarsdar2 As Global.System.Data.DataColumn
        
        Private columnVarsdar3 As Global.System.Data.DataColumn
        
        Private columnVarsdar4 As Global.System.Data.DataColumn
        
        Private columnVarsdar5 As Global.System.Data.DataColumn
        
        Private columnSakshidar1 As Global.System.Data.DataColumn
        
        Private columnSakshidar2 As Global.System.Data.DataColumn
        
        Private columnVihirMalak As Global.System.Data.DataColumn
        
        Private columnpipenofrom As Global.System.Data.DataColumn
        
        Private columnpipenoto As Global.System.Data.DataColumn
        
        Private columnrisernofrom As Global.System.Data.DataColumn
        
        Private columnrisernoto As Global.System.Data.DataColumn
        
        Private columnProjectType As Global.System.Data.DataColumn
        
        Private columnFarmerMobile As Global.System.Data.DataColumn
        
        Private columnDriper_Type2 As Global.System.Data.DataColumn
        
        Private columnDriper_per_Plant2 As Global.System.Data.DataColumn
        
        Private columnscale2 As Global.System.Data.DataColumn
        
        Private columnDriper_Type3 As Global.System.Data.DataColumn
        
        Private columnDriper_per_Plant3 As Global.System.Data.DataColumn
        
        Private columnscale3 As Global.System.Data.DataColumn
        
        Private columnDriper_Type4 As Global.System.Data.DataColumn
        
        Private columnDriper_per_Plant4 As Global.System.Data.DataColumn
        
        Private columnscale4 As Global.System.Data.DataColumn
        
        Private columnApplDate As Global.System.Data.DataColumn
        
        Private columnDCDate As Global.System.Data.DataColumn
        
        Private columnQuotDate As Global.System.Data.DataColumn
        
        Private columnRcptDate As Global.System.Data.DataColumn
        
        Private columnApplicationId As Global.System.Data.DataColumn
        
        Private columnBenificiaryId As Global.System.Data.DataColumn
        
        Private columnInst_Charges As Global.System.Data.DataColumn
        
        Private columnInstChOn As Global.System.Data.DataColumn
        
        Private columnYojna As Global.System.Data.DataColumn
        
        Private columnnonisiOn As Global.System.Data.DataColumn
        
        Private columnPur_Party As Global.System.Data.DataColumn
        
        Private columnPur_Party_GSTN As Global.System.Data.DataColumn
        
        Private columnPur_SprinklerSet As Global.System.Data.DataColumn
        
        Private columndiscp As Global.System.Data.DataColumn
        
        Private columndisc As Global.System.Data.DataColumn
        
        Private columnmainitem As Global.System.Data.DataColumn
        
        Private columnPurvaSammati_Date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Irrig"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Bill_NoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBill_No
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property farmer_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfarmer_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property VillageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVillage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property talukaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaluka
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property distColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndist
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gat_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngat_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ShivarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShivar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_farm_areaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_farm_area
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_areaunder_drip_irrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_areaunder_drip_irr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property tot_gat_areaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot_gat_area
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property comp_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomp_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property crop_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrop_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property IyearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIyear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property fbankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfbank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ac_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnac_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property typeofsoilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntypeofsoil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property widthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property pl_per_rowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpl_per_row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property no_of_rowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnno_of_row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property crop_ageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncrop_age
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property water_sourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwater_source
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property el_engColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnel_eng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lag1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlag1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property lag2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlag2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property plant_totColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnplant_tot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property irr_st_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnirr_st_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property water_depthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwater_depth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property drawdownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndrawdown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OutletheightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutletheight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property water_availColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnwater_avail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property interval_get_waterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninterval_get_water
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property intgetw_constColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnintgetw_const
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property outlet_sizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnoutlet_size
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property driper_discColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndriper_disc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property inline_grColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninline_gr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Receipt_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceipt_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cash_CredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncash_Cred
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property cheque_noColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncheque_no
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property jama_amtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjama_amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Dukan_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDukan_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property dukan_AddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndukan_Add
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BillNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property up_adhikariColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnup_adhikari
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdharCardNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdharCardNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property msp_qtyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmsp_qty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property msp_rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmsp_rate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FCastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gat_no1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngat_no1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gat_no2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngat_no2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property gat_no3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columngat_no3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Anudan_AmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnudan_Amt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property anaudanaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanaudanaName
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrrigRowChanging As IrrigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrrigRowChanged As IrrigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrrigRowDeleting As IrrigRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event IrrigRowDeleted As IrrigRowChangeEventHandler
        
    End Class
    
End Class
