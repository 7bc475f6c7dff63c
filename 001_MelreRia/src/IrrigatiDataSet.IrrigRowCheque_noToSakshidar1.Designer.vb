Option Strict Off
Option Explicit On

Partial Public Class IrrigatiDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IrrigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cheque_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.cheque_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cheque_no' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.cheque_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property jama_amt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.jama_amtColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'jama_amt' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.jama_amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Dukan_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Dukan_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dukan_name' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Dukan_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dukan_Add() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.dukan_AddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dukan_Add' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.dukan_AddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.BillNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillNo' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.BillNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property up_adhikari() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.up_adhikariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'up_adhikari' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.up_adhikariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdharCardNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.AdharCardNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdharCardNo' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.AdharCardNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property msp_qty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.msp_qtyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'msp_qty' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.msp_qtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property msp_rate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.msp_rateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'msp_rate' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.msp_rateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Fname() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.FnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fname' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.FnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HName() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.HNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HName' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.HNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCast() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.FCastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCast' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.FCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property gat_no1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.gat_no1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gat_no1' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.gat_no1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property gat_no2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.gat_no2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gat_no2' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.gat_no2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property gat_no3() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.gat_no3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gat_no3' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.gat_no3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Anudan_Amt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Anudan_AmtColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anudan_Amt' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Anudan_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property anaudanaName() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.anaudanaNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'anaudanaName' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.anaudanaNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DistanceofFieldfromWell() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.DistanceofFieldfromWellColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DistanceofFieldfromWell' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.DistanceofFieldfromWellColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Mandal_KrushiAdhi() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Mandal_KrushiAdhiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mandal_KrushiAdhi' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Mandal_KrushiAdhiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Vargvari() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.VargvariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vargvari' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.VargvariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SanchPrakar() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.SanchPrakarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SanchPrakar' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.SanchPrakarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VATP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.VATPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VATP' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.VATPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Bill_Amt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Bill_AmtColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bill_Amt' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Bill_AmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Driper_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Driper_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driper_Type' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Driper_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Driper_per_Plant() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Driper_per_PlantColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Driper_per_Plant' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Driper_per_PlantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scale1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.scale1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scale1' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.scale1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bankBranch() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.bankBranchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bankBranch' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.bankBranchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ifsc() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.IfscColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ifsc' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.IfscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property gat_no4() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.gat_no4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gat_no4' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.gat_no4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property crop_name2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.crop_name2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crop_name2' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.crop_name2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property crop_name3() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.crop_name3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crop_name3' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.crop_name3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property crop_name4() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.crop_name4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crop_name4' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.crop_name4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Varsdar1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Varsdar1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Varsdar1' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Varsdar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Varsdar2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Varsdar2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Varsdar2' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Varsdar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Varsdar3() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Varsdar3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Varsdar3' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Varsdar3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Varsdar4() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Varsdar4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Varsdar4' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Varsdar4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Varsdar5() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Varsdar5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Varsdar5' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Varsdar5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sakshidar1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Sakshidar1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sakshidar1' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Sakshidar1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
