Option Strict Off
Option Explicit On

Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Report2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Report2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField40
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField41
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField42
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField43
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField44
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField45
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField46
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField47
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField48
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field49Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField49
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Field50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnField50
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As Report2Row
            Get
                Return CType(Me.Rows(index),Report2Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddReport2Row(ByVal row As Report2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddReport2Row( _
                    ByVal Dt As Date,  _
                    ByVal Field1 As String,  _
                    ByVal Field2 As String,  _
                    ByVal Field3 As String,  _
                    ByVal Field4 As String,  _
                    ByVal Field5 As String,  _
                    ByVal Field6 As String,  _
                    ByVal Field7 As String,  _
                    ByVal Field8 As String,  _
                    ByVal Field9 As String,  _
                    ByVal Field10 As String,  _
                    ByVal Field11 As String,  _
                    ByVal Field12 As String,  _
                    ByVal Field13 As String,  _
                    ByVal Field14 As String,  _
                    ByVal Field15 As String,  _
                    ByVal Field16 As Single,  _
                    ByVal Field17 As Single,  _
                    ByVal Field18 As Single,  _
                    ByVal Field19 As Single,  _
                    ByVal Field20 As Single,  _
                    ByVal Field21 As Single,  _
                    ByVal Field22 As Single,  _
                    ByVal Field23 As Single,  _
                    ByVal Field24 As Single,  _
                    ByVal Field25 As Single,  _
                    ByVal Field26 As Single,  _
                    ByVal Field27 As Single,  _
                    ByVal Field28 As Single,  _
                    ByVal Field29 As Single,  _
                    ByVal Field30 As Single,  _
                    ByVal Field31 As Single,  _
                    ByVal Field32 As Single,  _
                    ByVal Field33 As Single,  _
                    ByVal Field34 As Single,  _
                    ByVal Field35 As Single,  _
                    ByVal Field36 As Single,  _
                    ByVal Field37 As Single,  _
                    ByVal Field38 As Single,  _
                    ByVal Field39 As Single,  _
                    ByVal SN As Integer,  _
                    ByVal Field40 As Single,  _
                    ByVal Field41 As Single,  _
                    ByVal Field42 As Single,  _
                    ByVal Field43 As Single,  _
                    ByVal Field44 As Single,  _
                    ByVal Field45 As Single,  _
                    ByVal Field46 As Single,  _
                    ByVal Field47 As Single,  _
                    ByVal Field48 As Single,  _
                    ByVal Field49 As Single,  _
                    ByVal Field50 As Single) As Report2Row
            Dim rowReport2Row As Report2Row = CType(Me.NewRow,Report2Row)
            Dim columnValuesArray() As Object = New Object() {Dt, Field1, Field2, Field3, Field4, Field5, Field6, Field7, Field8, Field9, Field10, Field11, Field12, Field13, Field14, Field15, Field16, Field17, Field18, Field19, Field20, Field21, Field22, Field23, Field24, Field25, Field26, Field27, Field28, Field29, Field30, Field31, Field32, Field33, Field34, Field35, Field36, Field37, Field38, Field39, SN, Field40, Field41, Field42, Field43, Field44, Field45, Field46, Field47, Field48, Field49, Field50}
            rowReport2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowReport2Row)
            Return rowReport2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Report2DataTable = CType(MyBase.Clone,Report2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Report2DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDt = MyBase.Columns("Dt")
            Me.columnField1 = MyBase.Columns("Field1")
            Me.columnField2 = MyBase.Columns("Field2")
            Me.columnField3 = MyBase.Columns("Field3")
            Me.columnField4 = MyBase.Columns("Field4")
            Me.columnField5 = MyBase.Columns("Field5")
            Me.columnField6 = MyBase.Columns("Field6")
            Me.columnField7 = MyBase.Columns("Field7")
            Me.columnField8 = MyBase.Columns("Field8")
            Me.columnField9 = MyBase.Columns("Field9")
            Me.columnField10 = MyBase.Columns("Field10")
            Me.columnField11 = MyBase.Columns("Field11")
            Me.columnField12 = MyBase.Columns("Field12")
            Me.columnField13 = MyBase.Columns("Field13")
            Me.columnField14 = MyBase.Columns("Field14")
            Me.columnField15 = MyBase.Columns("Field15")
            Me.columnField16 = MyBase.Columns("Field16")
            Me.columnField17 = MyBase.Columns("Field17")
            Me.columnField18 = MyBase.Columns("Field18")
            Me.columnField19 = MyBase.Columns("Field19")
            Me.columnField20 = MyBase.Columns("Field20")
            Me.columnField21 = MyBase.Columns("Field21")
            Me.columnField22 = MyBase.Columns("Field22")
            Me.columnField23 = MyBase.Columns("Field23")
            Me.columnField24 = MyBase.Columns("Field24")
            Me.columnField25 = MyBase.Columns("Field25")
            Me.columnField26 = MyBase.Columns("Field26")
            Me.columnField27 = MyBase.Columns("Field27")
            Me.columnField28 = MyBase.Columns("Field28")
            Me.columnField29 = MyBase.Columns("Field29")
            Me.columnField30 = MyBase.Columns("Field30")
            Me.columnField31 = MyBase.Columns("Field31")
            Me.columnField32 = MyBase.Columns("Field32")
            Me.columnField33 = MyBase.Columns("Field33")
            Me.columnField34 = MyBase.Columns("Field34")
            Me.columnField35 = MyBase.Columns("Field35")
            Me.columnField36 = MyBase.Columns("Field36")
            Me.columnField37 = MyBase.Columns("Field37")
            Me.columnField38 = MyBase.Columns("Field38")
            Me.columnField39 = MyBase.Columns("Field39")
            Me.columnSN = MyBase.Columns("SN")
            Me.columnField40 = MyBase.Columns("Field40")
            Me.columnField41 = MyBase.Columns("Field41")
            Me.columnField42 = MyBase.Columns("Field42")
            Me.columnField43 = MyBase.Columns("Field43")
            Me.columnField44 = MyBase.Columns("Field44")
            Me.columnField45 = MyBase.Columns("Field45")
            Me.columnField46 = MyBase.Columns("Field46")
            Me.columnField47 = MyBase.Columns("Field47")
            Me.columnField48 = MyBase.Columns("Field48")
            Me.columnField49 = MyBase.Columns("Field49")
            Me.columnField50 = MyBase.Columns("Field50")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDt = New Global.System.Data.DataColumn("Dt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDt)
            Me.columnField1 = New Global.System.Data.DataColumn("Field1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField1)
            Me.columnField2 = New Global.System.Data.DataColumn("Field2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField2)
            Me.columnField3 = New Global.System.Data.DataColumn("Field3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField3)
            Me.columnField4 = New Global.System.Data.DataColumn("Field4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField4)
            Me.columnField5 = New Global.System.Data.DataColumn("Field5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField5)
            Me.columnField6 = New Global.System.Data.DataColumn("Field6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField6)
            Me.columnField7 = New Global.System.Data.DataColumn("Field7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField7)
            Me.columnField8 = New Global.System.Data.DataColumn("Field8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField8)
            Me.columnField9 = New Global.System.Data.DataColumn("Field9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField9)
            Me.columnField10 = New Global.System.Data.DataColumn("Field10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField10)
            Me.columnField11 = New Global.System.Data.DataColumn("Field11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField11)
            Me.columnField12 = New Global.System.Data.DataColumn("Field12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField12)
            Me.columnField13 = New Global.System.Data.DataColumn("Field13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField13)
            Me.columnField14 = New Global.System.Data.DataColumn("Field14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField14)
            Me.columnField15 = New Global.System.Data.DataColumn("Field15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField15)
            Me.columnField16 = New Global.System.Data.DataColumn("Field16", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField16)
            Me.columnField17 = New Global.System.Data.DataColumn("Field17", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField17)
            Me.columnField18 = New Global.System.Data.DataColumn("Field18", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField18)
            Me.columnField19 = New Global.System.Data.DataColumn("Field19", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField19)
            Me.columnField20 = New Global.System.Data.DataColumn("Field20", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField20)
            Me.columnField21 = New Global.System.Data.DataColumn("Field21", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField21)
            Me.columnField22 = New Global.System.Data.DataColumn("Field22", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField22)
            Me.columnField23 = New Global.System.Data.DataColumn("Field23", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField23)
            Me.columnField24 = New Global.System.Data.DataColumn("Field24", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField24)
            Me.columnField25 = New Global.System.Data.DataColumn("Field25", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField25)
            Me.columnField26 = New Global.System.Data.DataColumn("Field26", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField26)
            Me.columnField27 = New Global.System.Data.DataColumn("Field27", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField27)
            Me.columnField28 = New Global.System.Data.DataColumn("Field28", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField28)
            Me.columnField29 = New Global.System.Data.DataColumn("Field29", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField29)
            Me.columnField30 = New Global.System.Data.DataColumn("Field30", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField30)
            Me.columnField31 = New Global.System.Data.DataColumn("Field31", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField31)
            Me.columnField32 = New Global.System.Data.DataColumn("Field32", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField32)
            Me.columnField33 = New Global.System.Data.DataColumn("Field33", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField33)
            Me.columnField34 = New Global.System.Data.DataColumn("Field34", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField34)
            Me.columnField35 = New Global.System.Data.DataColumn("Field35", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField35)
            Me.columnField36 = New Global.System.Data.DataColumn("Field36", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField36)
            Me.columnField37 = New Global.System.Data.DataColumn("Field37", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField37)
            Me.columnField38 = New Global.System.Data.DataColumn("Field38", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField38)
            Me.columnField39 = New Global.System.Data.DataColumn("Field39", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField39)
            Me.columnSN = New Global.System.Data.DataColumn("SN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSN)
            Me.columnField40 = New Global.System.Data.DataColumn("Field40", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField40)
            Me.columnField41 = New Global.System.Data.DataColumn("Field41", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField41)
            Me.columnField42 = New Global.System.Data.DataColumn("Field42", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField42)
            Me.columnField43 = New Global.System.Data.DataColumn("Field43", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField43)
            Me.columnField44 = New Global.System.Data.DataColumn("Field44", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField44)
            Me.columnField45 = New Global.System.Data.DataColumn("Field45", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField45)
            Me.columnField46 = New Global.System.Data.DataColumn("Field46", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField46)
            Me.columnField47 = New Global.System.Data.DataColumn("Field47", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField47)
            Me.columnField48 = New Global.System.Data.DataColumn("Field48", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField48)
            Me.columnField49 = New Global.System.Data.DataColumn("Field49", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField49)
            Me.columnField50 = New Global.System.Data.DataColumn("Field50", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnField50)
            Me.columnField1.MaxLength = 50
            Me.columnField2.MaxLength = 180
            Me.columnField3.MaxLength = 50
            Me.columnField4.MaxLength = 50
            Me.columnField5.MaxLength = 50
            Me.columnField6.MaxLength = 50
            Me.columnField7.MaxLength = 50
            Me.columnField8.MaxLength = 50
            Me.columnField9.MaxLength = 50
            Me.columnField10.MaxLength = 50
            Me.columnField11.MaxLength = 50
            Me.columnField12.MaxLength = 50
            Me.columnField13.MaxLength = 50
            Me.columnField14.MaxLength = 50
            Me.columnField15.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewReport2Row() As Report2Row
            Return CType(Me.NewRow,Report2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Report2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Report2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Report2RowChangedEvent) Is Nothing) Then
                RaiseEvent Report2RowChanged(Me, New Report2RowChangeEvent(CType(e.Row,Report2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Report2RowChangingEvent) Is Nothing) Then
                RaiseEvent Report2RowChanging(Me, New Report2RowChangeEvent(CType(e.Row,Report2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Report2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Report2RowDeleted(Me, New Report2RowChangeEvent(CType(e.Row,Report2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Report2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Report2RowDeleting(Me, New Report2RowChangeEvent(CType(e.Row,Report2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveReport2Row(ByVal row As Report2Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
