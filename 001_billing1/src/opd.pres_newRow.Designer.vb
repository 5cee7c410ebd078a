Partial Public Class opd
    Inherits Global.System.Data.DataSet
    
    Partial Public Class pres_newRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property headerid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.headeridColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'headerid' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.headeridColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property medicine() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.medicineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medicine' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.medicineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dosage() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.dosageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dosage' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.dosageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property frequency() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.frequencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frequency' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.frequencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property intake() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.intakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'intake' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.intakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property duration() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.durationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'duration' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.durationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr2() As Integer
            Get
                Return CType(Me(Me.tablepres_new.Expr2Column),Integer)
            End Get
            Set
                Me(Me.tablepres_new.Expr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property edate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.edateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'edate' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.edateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.pidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pid' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.pidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'name' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mobile() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.mobileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mobile' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.mobileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gender() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.genderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gender' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.genderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property age() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'age' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adress() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.adressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adress' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.adressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr3() As Integer
            Get
                Return CType(Me(Me.tablepres_new.Expr3Column),Integer)
            End Get
            Set
                Me(Me.tablepres_new.Expr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.Expr4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr4' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.Expr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property appointment_id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.appointment_idColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'appointment_id' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.appointment_idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Expr5() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.Expr5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr5' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.Expr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property complaints() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.complaintsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complaints' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.complaintsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vision_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.vision_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vision_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.vision_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vision_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.vision_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vision_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.vision_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iop_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.iop_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iop_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.iop_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iop_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.iop_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iop_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.iop_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property al_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.al_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'al_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.al_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property al_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.al_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'al_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.al_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property k1_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.k1_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k1_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.k1_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property K1_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.K1_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K1_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.K1_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property k2_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.k2_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k2_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.k2_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property K2_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.K2_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'K2_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.K2_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iol_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.iol_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iol_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.iol_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iol_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.iol_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'iol_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.iol_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_sph_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ref_sph_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_sph_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ref_sph_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_sph_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ref_sph_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_sph_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ref_sph_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_cyl_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ref_cyl_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_cyl_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ref_cyl_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_cyl_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ref_cyl_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_cyl_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ref_cyl_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_axis_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ref_axis_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_axis_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ref_axis_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_axis_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ref_axis_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_axis_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ref_axis_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_vn_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ref_vn_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_vn_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ref_vn_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ref_vn_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ref_vn_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ref_vn_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ref_vn_leColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ant_re() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ant_reColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ant_re' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ant_reColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ant_le() As String
            Get
                Try 
                    Return CType(Me(Me.tablepres_new.ant_leColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ant_le' in table 'pres_new' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepres_new.ant_leColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
