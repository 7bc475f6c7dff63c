Partial Public Class IrrigatiDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Dealer_MastRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Jurisdiction() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.JurisdictionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jurisdiction' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.JurisdictionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OwnerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.OwnerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerName' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.OwnerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MyEmailId() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.MyEmailIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MyEmailId' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.MyEmailIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property emailidP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.emailidPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailidP' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.emailidPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CompanyEmailId() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.CompanyEmailIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyEmailId' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.CompanyEmailIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OfficerEmailId() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.OfficerEmailIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OfficerEmailId' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.OfficerEmailIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Sr_No() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Sr_NoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sr_No' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Sr_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Firm_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Firm_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firm_Name' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Firm_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DefaultSMSoff() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.DefaultSMSoffColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultSMSoff' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.DefaultSMSoffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scheme() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.schemeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scheme' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.schemeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstChargeOn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.InstChargeOnColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstChargeOn' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.InstChargeOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstCharge() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.InstChargeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstCharge' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.InstChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property discFilterCML() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.discFilterCMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'discFilterCML' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.discFilterCMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SandFilterCML() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.SandFilterCMLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SandFilterCML' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.SandFilterCMLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sgstp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.sgstpColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sgstp' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.sgstpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dealerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.dealerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dealerCode' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.dealerCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CDKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.CDKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CDKey' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.CDKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MobNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.MobNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobNo' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.MobNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Account_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Account_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Account_Name' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Account_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PokraPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.PokraPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PokraPath' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.PokraPathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Extra2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Extra2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extra2' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Extra2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Extra3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Extra3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extra3' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Extra3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Extra4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Extra4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extra4' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Extra4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Extra5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Extra5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extra5' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Extra5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Extra6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Extra6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extra6' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Extra6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Extra7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.Extra7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extra7' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.Extra7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OrderNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.OrderNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrderNo' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.OrderNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property mac_add() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.mac_addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mac_add' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.mac_addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property folder_loc() As String
            Get
                Try 
                    Return CType(Me(Me.tableDealer_Mast.folder_locColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'folder_loc' in table 'Dealer_Mast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDealer_Mast.folder_locColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsD_AddNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.D_AddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetD_AddNull()
            Me(Me.tableDealer_Mast.D_AddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCompany_NameNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.Company_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCompany_NameNull()
            Me(Me.tableDealer_Mast.Company_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsmlpNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.mlpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetmlpNull()
            Me(Me.tableDealer_Mast.mlpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssmlpNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.smlpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetsmlpNull()
            Me(Me.tableDealer_Mast.smlpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IslateralNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.lateralColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetlateralNull()
            Me(Me.tableDealer_Mast.lateralColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isscreen_filtNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.screen_filtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setscreen_filtNull()
            Me(Me.tableDealer_Mast.screen_filtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsdrrepersNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.drrepersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetdrrepersNull()
            Me(Me.tableDealer_Mast.drrepersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGST_noNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.GST_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGST_noNull()
            Me(Me.tableDealer_Mast.GST_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Iscst_noNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.cst_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setcst_noNull()
            Me(Me.tableDealer_Mast.cst_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsG_F_EbufNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.G_F_EbufColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetG_F_EbufNull()
            Me(Me.tableDealer_Mast.G_F_EbufColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEbztNull() As Boolean
            Return Me.IsNull(Me.tableDealer_Mast.EbztColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEbztNull()
            Me(Me.tableDealer_Mast.EbztColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
