Option Strict Off
Option Explicit On

Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Report2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field10() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field10' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field11() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field11' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field12() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field12' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field13() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field13' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field14() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field14' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field15() As String
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field15' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field16() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field16Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field16' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field17() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field17Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field17' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field18() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field18Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field18' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field19() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field19Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field19' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field20() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field20Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field20' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field21() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field21Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field21' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field22() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field22Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field22' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field23() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field23Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field23' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field24() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field24Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field24' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field25() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field25Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field25' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field26() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field26Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field26' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field27() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field27Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field27' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field28() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field28Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field28' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field29() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field29Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field29' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field30() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field30Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field30' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field31() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field31Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field31' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field32() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field32Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field32' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field33() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field33Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field33' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field34() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field34Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field34' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field35() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field35Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field35' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field36() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field36Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field36' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field37() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field37Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field37' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field38() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field38Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field38' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field39() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field39Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field39' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableReport2.SNColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SN' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.SNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field40() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field40Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field40' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field41() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field41Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field41' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field42() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field42Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field42' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field43() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field43Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field43' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field44() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field44Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field44' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field45() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field45Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field45' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field46() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field46Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field46' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field46Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field47() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field47Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field47' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field47Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field48() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field48Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field48' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field48Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Field49() As Single
            Get
                Try 
                    Return CType(Me(Me.tableReport2.Field49Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Field49' in table 'Report2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReport2.Field49Column) = value
            End Set
        End Property
        
    End Class
    
End Class
