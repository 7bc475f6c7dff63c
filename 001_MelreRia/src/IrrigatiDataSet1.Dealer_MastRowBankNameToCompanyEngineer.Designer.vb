Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Dealer_MastRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.BankNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankName' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.BankNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Account_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Account_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account_Number' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Account_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IFSC_Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.IFSC_CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IFSC_Code' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.IFSC_CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_pipe60() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_pipe60Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_pipe60' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_pipe60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_lat() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_latColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_lat' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_latColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_Inline() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_InlineColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_Inline' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_InlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_drip() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_dripColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_drip' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_dripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_Fogger() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_FoggerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_Fogger' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_FoggerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_endcap() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_endcapColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_endcap' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_endcapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_gto() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_gtoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_gto' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_gtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_joiner() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_joinerColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_joiner' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_joinerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_microsprink() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_microsprinkColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_microsprink' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_microsprinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_fitting() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_fittingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_fitting' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_fittingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_trnsp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_trnspColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_trnsp' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_trnspColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Dist() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.DistColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dist' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.DistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property upvibhagiyaAdhi() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.upvibhagiyaAdhiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'upvibhagiyaAdhi' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.upvibhagiyaAdhiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MachineCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.MachineCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MachineCode' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.MachineCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Reg_No() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Reg_NoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reg_No' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Reg_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cnt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.cntColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cnt' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.cntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RegOption() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.RegOptionColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegOption' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.RegOptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoofFilesoption() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.NoofFilesoptionColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoofFilesoption' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.NoofFilesoptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cml_sprink_pipe() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.cml_sprink_pipeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cml_sprink_pipe' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.cml_sprink_pipeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cml_Nozzle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.cml_NozzleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cml_Nozzle' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.cml_NozzleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cml_nipple() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.cml_nippleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cml_nipple' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.cml_nippleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property path_option() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.path_optionColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'path_option' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.path_optionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_sprink_pipe_25() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_sprink_pipe_25Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_sprink_pipe_25' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_sprink_pipe_25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_Nozzle() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_NozzleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_Nozzle' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_NozzleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_Rizer_pipe() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_Rizer_pipeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_Rizer_pipe' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_Rizer_pipeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_Bend() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_BendColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_Bend' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_BendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_basebaaton() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_basebaatonColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_basebaaton' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_basebaatonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_EndCap_Sp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_EndCap_SpColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_EndCap_Sp' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_EndCap_SpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_Nipple() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_NippleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_Nipple' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_NippleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property r_Pressureg() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.r_PressuregColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r_Pressureg' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.r_PressuregColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cgstP() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.cgstPColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cgstP' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.cgstPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrintLabel() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.PrintLabelColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintLabel' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.PrintLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property j_Ebuf() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.j_EbufColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'j_Ebuf' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.j_EbufColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyEngineer() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.CompanyEngineerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyEngineer' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.CompanyEngineerColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
