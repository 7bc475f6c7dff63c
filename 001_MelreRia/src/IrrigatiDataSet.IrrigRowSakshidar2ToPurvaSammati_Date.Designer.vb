Option Strict Off
Option Explicit On

Partial Public Class IrrigatiDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrrigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sakshidar2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Sakshidar2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sakshidar2' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Sakshidar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VihirMalak() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.VihirMalakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VihirMalak' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.VihirMalakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pipenofrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.pipenofromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pipenofrom' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.pipenofromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pipenoto() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.pipenotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pipenoto' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.pipenotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property risernofrom() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.risernofromColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'risernofrom' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.risernofromColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property risernoto() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.risernotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'risernoto' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.risernotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProjectType() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.ProjectTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectType' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.ProjectTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FarmerMobile() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.FarmerMobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FarmerMobile' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.FarmerMobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Driper_Type2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Driper_Type2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driper_Type2' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Driper_Type2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Driper_per_Plant2() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Driper_per_Plant2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driper_per_Plant2' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Driper_per_Plant2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scale2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.scale2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scale2' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.scale2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Driper_Type3() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Driper_Type3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driper_Type3' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Driper_Type3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Driper_per_Plant3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Driper_per_Plant3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driper_per_Plant3' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Driper_per_Plant3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scale3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.scale3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scale3' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.scale3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Driper_Type4() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Driper_Type4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driper_Type4' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Driper_Type4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Driper_per_Plant4() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Driper_per_Plant4Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driper_per_Plant4' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Driper_per_Plant4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scale4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.scale4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scale4' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.scale4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.ApplDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplDate' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.ApplDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DCDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.DCDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DCDate' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.DCDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QuotDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.QuotDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QuotDate' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.QuotDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RcptDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.RcptDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcptDate' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.RcptDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ApplicationId() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.ApplicationIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplicationId' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.ApplicationIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BenificiaryId() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.BenificiaryIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BenificiaryId' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.BenificiaryIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Inst_Charges() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Inst_ChargesColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inst_Charges' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Inst_ChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstChOn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.InstChOnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstChOn' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.InstChOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Yojna() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.YojnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yojna' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.YojnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nonisiOn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.nonisiOnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nonisiOn' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.nonisiOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pur_Party() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Pur_PartyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pur_Party' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Pur_PartyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pur_Party_GSTN() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Pur_Party_GSTNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pur_Party_GSTN' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Pur_Party_GSTNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Pur_SprinklerSet() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Pur_SprinklerSetColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pur_SprinklerSet' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Pur_SprinklerSetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property discp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.discpColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discp' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.discpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property disc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.discColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'disc' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.discColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mainitem() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.mainitemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mainitem' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.mainitemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurvaSammati_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.PurvaSammati_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurvaSammati_No' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.PurvaSammati_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PurvaSammati_Date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.PurvaSammati_DateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurvaSammati_Date' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.PurvaSammati_DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isfarmer_nameNull() As Boolean
            Return Me.IsNull(Me.tableIrrig.farmer_nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setfarmer_nameNull()
            Me(Me.tableIrrig.farmer_nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIDateNull() As Boolean
            Return Me.IsNull(Me.tableIrrig.IDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIDateNull()
            Me(Me.tableIrrig.IDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVillageNull() As Boolean
            Return Me.IsNull(Me.tableIrrig.VillageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVillageNull()
            Me(Me.tableIrrig.VillageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstalukaNull() As Boolean
            Return Me.IsNull(Me.tableIrrig.talukaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettalukaNull()
            Me(Me.tableIrrig.talukaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdistNull() As Boolean
            Return Me.IsNull(Me.tableIrrig.distColumn)
        End Function
        
    End Class
    
End Class
