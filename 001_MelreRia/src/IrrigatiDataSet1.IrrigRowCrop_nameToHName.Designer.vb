Option Strict Off
Option Explicit On

Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IrrigRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property crop_name() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.crop_nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crop_name' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.crop_nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iyear() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.IyearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iyear' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.IyearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fbank() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.fbankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fbank' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.fbankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ac_no() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.ac_noColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ac_no' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.ac_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property typeofsoil() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.typeofsoilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'typeofsoil' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.typeofsoilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property length() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.lengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'length' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.lengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property width() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.widthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'width' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.widthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property pl_per_row() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.pl_per_rowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pl_per_row' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.pl_per_rowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property no_of_row() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.no_of_rowColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'no_of_row' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.no_of_rowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property crop_age() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.crop_ageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crop_age' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.crop_ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property water_source() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.water_sourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'water_source' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.water_sourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property el_eng() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.el_engColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'el_eng' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.el_engColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property amt() As Double
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.amtColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'amt' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.amtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lag1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.lag1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lag1' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.lag1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lag2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.lag2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lag2' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.lag2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property plant_tot() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.plant_totColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'plant_tot' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.plant_totColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property irr_st_date() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.irr_st_dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'irr_st_date' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.irr_st_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property water_depth() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.water_depthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'water_depth' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.water_depthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property drawdown() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.drawdownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'drawdown' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.drawdownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Outletheight() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.OutletheightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Outletheight' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.OutletheightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property water_avail() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.water_availColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'water_avail' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.water_availColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property interval_get_water() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.interval_get_waterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interval_get_water' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.interval_get_waterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property intgetw_const() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.intgetw_constColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intgetw_const' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.intgetw_constColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property outlet_size() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.outlet_sizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'outlet_size' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.outlet_sizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property driper_disc() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.driper_discColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'driper_disc' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.driper_discColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property inline_gr() As String
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.inline_grColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'inline_gr' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.inline_grColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Receipt_no() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.Receipt_noColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Receipt_no' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.Receipt_noColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cash_Cred() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableIrrig.cash_CredColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cash_Cred' in table 'Irrig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIrrig.cash_CredColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
