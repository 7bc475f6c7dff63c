Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("IrrigatiDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableBill As BillDataTable
    
    Private tableCashPmnt As CashPmntDataTable
    
    Private tableDealer_Mast As Dealer_MastDataTable
    
    Private tabledefault_company_master As default_company_masterDataTable
    
    Private tabledefault_company_trans As default_company_transDataTable
    
    Private tabledefault_item_master As default_item_masterDataTable
    
    Private tabledefault_item_trans As default_item_transDataTable
    
    Private tabledefault_rates_master As default_rates_masterDataTable
    
    Private tabledefault_rates_trans As default_rates_transDataTable
    
    Private tableExp_Mast As Exp_MastDataTable
    
    Private tableExtra_Rcpt As Extra_RcptDataTable
    
    Private tableGraphControls As GraphControlsDataTable
    
    Private tableIrrig As IrrigDataTable
    
    Private tablePayment_Mast As Payment_MastDataTable
    
    Private tablePlotDetails As PlotDetailsDataTable
    
    Private tableReport As ReportDataTable
    
    Private tableReport2 As Report2DataTable
    
    Private tablesentemail As sentemailDataTable
    
    Private tableUser_M As User_MDataTable
    
    Private tableVarasdar_Mast As Varasdar_MastDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Bill")) Is Nothing) Then
                MyBase.Tables.Add(New BillDataTable(ds.Tables("Bill")))
            End If
            If (Not (ds.Tables("CashPmnt")) Is Nothing) Then
                MyBase.Tables.Add(New CashPmntDataTable(ds.Tables("CashPmnt")))
            End If
            If (Not (ds.Tables("Dealer_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Dealer_MastDataTable(ds.Tables("Dealer_Mast")))
            End If
            If (Not (ds.Tables("default_company_master")) Is Nothing) Then
                MyBase.Tables.Add(New default_company_masterDataTable(ds.Tables("default_company_master")))
            End If
            If (Not (ds.Tables("default_company_trans")) Is Nothing) Then
                MyBase.Tables.Add(New default_company_transDataTable(ds.Tables("default_company_trans")))
            End If
            If (Not (ds.Tables("default_item_master")) Is Nothing) Then
                MyBase.Tables.Add(New default_item_masterDataTable(ds.Tables("default_item_master")))
            End If
            If (Not (ds.Tables("default_item_trans")) Is Nothing) Then
                MyBase.Tables.Add(New default_item_transDataTable(ds.Tables("default_item_trans")))
            End If
            If (Not (ds.Tables("default_rates_master")) Is Nothing) Then
                MyBase.Tables.Add(New default_rates_masterDataTable(ds.Tables("default_rates_master")))
            End If
            If (Not (ds.Tables("default_rates_trans")) Is Nothing) Then
                MyBase.Tables.Add(New default_rates_transDataTable(ds.Tables("default_rates_trans")))
            End If
            If (Not (ds.Tables("Exp_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Exp_MastDataTable(ds.Tables("Exp_Mast")))
            End If
            If (Not (ds.Tables("Extra_Rcpt")) Is Nothing) Then
                MyBase.Tables.Add(New Extra_RcptDataTable(ds.Tables("Extra_Rcpt")))
            End If
            If (Not (ds.Tables("GraphControls")) Is Nothing) Then
                MyBase.Tables.Add(New GraphControlsDataTable(ds.Tables("GraphControls")))
            End If
            If (Not (ds.Tables("Irrig")) Is Nothing) Then
                MyBase.Tables.Add(New IrrigDataTable(ds.Tables("Irrig")))
            End If
            If (Not (ds.Tables("Payment_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Payment_MastDataTable(ds.Tables("Payment_Mast")))
            End If
            If (Not (ds.Tables("PlotDetails")) Is Nothing) Then
                MyBase.Tables.Add(New PlotDetailsDataTable(ds.Tables("PlotDetails")))
            End If
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("Report2")) Is Nothing) Then
                MyBase.Tables.Add(New Report2DataTable(ds.Tables("Report2")))
            End If
            If (Not (ds.Tables("sentemail")) Is Nothing) Then
                MyBase.Tables.Add(New sentemailDataTable(ds.Tables("sentemail")))
            End If
            If (Not (ds.Tables("User_M")) Is Nothing) Then
                MyBase.Tables.Add(New User_MDataTable(ds.Tables("User_M")))
            End If
            If (Not (ds.Tables("Varasdar_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Varasdar_MastDataTable(ds.Tables("Varasdar_Mast")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bill() As BillDataTable
        Get
            Return Me.tableBill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CashPmnt() As CashPmntDataTable
        Get
            Return Me.tableCashPmnt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Dealer_Mast() As Dealer_MastDataTable
        Get
            Return Me.tableDealer_Mast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property default_company_master() As default_company_masterDataTable
        Get
            Return Me.tabledefault_company_master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property default_company_trans() As default_company_transDataTable
        Get
            Return Me.tabledefault_company_trans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property default_item_master() As default_item_masterDataTable
        Get
            Return Me.tabledefault_item_master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property default_item_trans() As default_item_transDataTable
        Get
            Return Me.tabledefault_item_trans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property default_rates_master() As default_rates_masterDataTable
        Get
            Return Me.tabledefault_rates_master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property default_rates_trans() As default_rates_transDataTable
        Get
            Return Me.tabledefault_rates_trans
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Exp_Mast() As Exp_MastDataTable
        Get
            Return Me.tableExp_Mast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Extra_Rcpt() As Extra_RcptDataTable
        Get
            Return Me.tableExtra_Rcpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GraphControls() As GraphControlsDataTable
        Get
            Return Me.tableGraphControls
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Irrig() As IrrigDataTable
        Get
            Return Me.tableIrrig
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Payment_Mast() As Payment_MastDataTable
        Get
            Return Me.tablePayment_Mast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlotDetails() As PlotDetailsDataTable
        Get
            Return Me.tablePlotDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Report() As ReportDataTable
        Get
            Return Me.tableReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Report2() As Report2DataTable
        Get
            Return Me.tableReport2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property sentemail() As sentemailDataTable
        Get
            Return Me.tablesentemail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property User_M() As User_MDataTable
        Get
            Return Me.tableUser_M
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Varasdar_Mast() As Varasdar_MastDataTable
        Get
            Return Me.tableVarasdar_Mast
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As IrrigatiDataSet1 = CType(MyBase.Clone,IrrigatiDataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Bill")) Is Nothing) Then
                MyBase.Tables.Add(New BillDataTable(ds.Tables("Bill")))
            End If
            If (Not (ds.Tables("CashPmnt")) Is Nothing) Then
                MyBase.Tables.Add(New CashPmntDataTable(ds.Tables("CashPmnt")))
            End If
            If (Not (ds.Tables("Dealer_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Dealer_MastDataTable(ds.Tables("Dealer_Mast")))
            End If
            If (Not (ds.Tables("default_company_master")) Is Nothing) Then
                MyBase.Tables.Add(New default_company_masterDataTable(ds.Tables("default_company_master")))
            End If
            If (Not (ds.Tables("default_company_trans")) Is Nothing) Then
                MyBase.Tables.Add(New default_company_transDataTable(ds.Tables("default_company_trans")))
            End If
            If (Not (ds.Tables("default_item_master")) Is Nothing) Then
                MyBase.Tables.Add(New default_item_masterDataTable(ds.Tables("default_item_master")))
            End If
            If (Not (ds.Tables("default_item_trans")) Is Nothing) Then
                MyBase.Tables.Add(New default_item_transDataTable(ds.Tables("default_item_trans")))
            End If
            If (Not (ds.Tables("default_rates_master")) Is Nothing) Then
                MyBase.Tables.Add(New default_rates_masterDataTable(ds.Tables("default_rates_master")))
            End If
            If (Not (ds.Tables("default_rates_trans")) Is Nothing) Then
                MyBase.Tables.Add(New default_rates_transDataTable(ds.Tables("default_rates_trans")))
            End If
            If (Not (ds.Tables("Exp_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Exp_MastDataTable(ds.Tables("Exp_Mast")))
            End If
            If (Not (ds.Tables("Extra_Rcpt")) Is Nothing) Then
                MyBase.Tables.Add(New Extra_RcptDataTable(ds.Tables("Extra_Rcpt")))
            End If
            If (Not (ds.Tables("GraphControls")) Is Nothing) Then
                MyBase.Tables.Add(New GraphControlsDataTable(ds.Tables("GraphControls")))
            End If
            If (Not (ds.Tables("Irrig")) Is Nothing) Then
                MyBase.Tables.Add(New IrrigDataTable(ds.Tables("Irrig")))
            End If
            If (Not (ds.Tables("Payment_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Payment_MastDataTable(ds.Tables("Payment_Mast")))
            End If
            If (Not (ds.Tables("PlotDetails")) Is Nothing) Then
                MyBase.Tables.Add(New PlotDetailsDataTable(ds.Tables("PlotDetails")))
            End If
            If (Not (ds.Tables("Report")) Is Nothing) Then
                MyBase.Tables.Add(New ReportDataTable(ds.Tables("Report")))
            End If
            If (Not (ds.Tables("Report2")) Is Nothing) Then
                MyBase.Tables.Add(New Report2DataTable(ds.Tables("Report2")))
            End If
            If (Not (ds.Tables("sentemail")) Is Nothing) Then
                MyBase.Tables.Add(New sentemailDataTable(ds.Tables("sentemail")))
            End If
            If (Not (ds.Tables("User_M")) Is Nothing) Then
                MyBase.Tables.Add(New User_MDataTable(ds.Tables("User_M")))
            End If
            If (Not (ds.Tables("Varasdar_Mast")) Is Nothing) Then
                MyBase.Tables.Add(New Varasdar_MastDataTable(ds.Tables("Varasdar_Mast")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBill = CType(MyBase.Tables("Bill"),BillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBill) Is Nothing) Then
                Me.tableBill.InitVars
            End If
        End If
        Me.tableCashPmnt = CType(MyBase.Tables("CashPmnt"),CashPmntDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCashPmnt) Is Nothing) Then
                Me.tableCashPmnt.InitVars
            End If
        End If
        Me.tableDealer_Mast = CType(MyBase.Tables("Dealer_Mast"),Dealer_MastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDealer_Mast) Is Nothing) Then
                Me.tableDealer_Mast.InitVars
            End If
        End If
        Me.tabledefault_company_master = CType(MyBase.Tables("default_company_master"),default_company_masterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefault_company_master) Is Nothing) Then
                Me.tabledefault_company_master.InitVars
            End If
        End If
        Me.tabledefault_company_trans = CType(MyBase.Tables("default_company_trans"),default_company_transDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefault_company_trans) Is Nothing) Then
                Me.tabledefault_company_trans.InitVars
            End If
        End If
        Me.tabledefault_item_master = CType(MyBase.Tables("default_item_master"),default_item_masterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefault_item_master) Is Nothing) Then
                Me.tabledefault_item_master.InitVars
            End If
        End If
        Me.tabledefault_item_trans = CType(MyBase.Tables("default_item_trans"),default_item_transDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefault_item_trans) Is Nothing) Then
                Me.tabledefault_item_trans.InitVars
            End If
        End If
        Me.tabledefault_rates_master = CType(MyBase.Tables("default_rates_master"),default_rates_masterDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefault_rates_master) Is Nothing) Then
                Me.tabledefault_rates_master.InitVars
            End If
        End If
        Me.tabledefault_rates_trans = CType(MyBase.Tables("default_rates_trans"),default_rates_transDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledefault_rates_trans) Is Nothing) Then
                Me.tabledefault_rates_trans.InitVars
            End If
        End If
        Me.tableExp_Mast = CType(MyBase.Tables("Exp_Mast"),Exp_MastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExp_Mast) Is Nothing) Then
                Me.tableExp_Mast.InitVars
            End If
        End If
        Me.tableExtra_Rcpt = CType(MyBase.Tables("Extra_Rcpt"),Extra_RcptDataTable)
        If (initTable = true) Then
            If (Not (Me.tableExtra_Rcpt) Is Nothing) Then
                Me.tableExtra_Rcpt.InitVars
            End If
        End If
        Me.tableGraphControls = CType(MyBase.Tables("GraphControls"),GraphControlsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGraphControls) Is Nothing) Then
                Me.tableGraphControls.InitVars
            End If
        End If
        Me.tableIrrig = CType(MyBase.Tables("Irrig"),IrrigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIrrig) Is Nothing) Then
                Me.tableIrrig.InitVars
            End If
        End If
        Me.tablePayment_Mast = CType(MyBase.Tables("Payment_Mast"),Payment_MastDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayment_Mast) Is Nothing) Then
                Me.tablePayment_Mast.InitVars
            End If
        End If
        Me.tablePlotDetails = CType(MyBase.Tables("PlotDetails"),PlotDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlotDetails) Is Nothing) Then
                Me.tablePlotDetails.InitVars
            End If
        End If
        Me.tableReport = CType(MyBase.Tables("Report"),ReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReport) Is Nothing) Then
                Me.tableReport.InitVars
            End If
        End If
        Me.tableReport2 = CType(MyBase.Tables("Report2"),Report2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableReport2) Is Nothing) Then
                Me.tableReport2.InitVars
            End If
        End If
        Me.tablesentemail = CType(MyBase.Tables("sentemail"),sentemailDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesentemail) Is Nothing) Then
                Me.tablesentemail.InitVars
            End If
        End If
        Me.tableUser_M = CType(MyBase.Tables("User_M"),User_MDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser_M) Is Nothing) Then
                Me.tableUser_M.InitVars
            End If
        End If
        Me.tableVarasdar_Mast = CType(MyBase.Tables("Varasdar_Mast"),Varasdar_MastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVarasdar_Mast) Is Nothing) Then
                Me.tableVarasdar_Mast.InitVars
            End If
        End If
    End Sub
    
End Class
