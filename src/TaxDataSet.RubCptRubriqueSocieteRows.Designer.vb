Option Strict Off
Option Explicit On

Partial Public Class TaxDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblRubCptRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblRubCpt As TblRubCptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCod_RubNull() As Boolean
            Return Me.IsNull(Me.tableTblRubCpt.Cod_RubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCod_RubNull()
            Me(Me.tableTblRubCpt.Cod_RubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLib_RubNull() As Boolean
            Return Me.IsNull(Me.tableTblRubCpt.Lib_RubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLib_RubNull()
            Me(Me.tableTblRubCpt.Lib_RubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNum_CptNull() As Boolean
            Return Me.IsNull(Me.tableTblRubCpt.Num_CptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNum_CptNull()
            Me(Me.tableTblRubCpt.Num_CptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSens_CptNull() As Boolean
            Return Me.IsNull(Me.tableTblRubCpt.Sens_CptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSens_CptNull()
            Me(Me.tableTblRubCpt.Sens_CptColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TblRubriqueRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblRubrique As TblRubriqueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblRubrique = CType(Me.Table,TblRubriqueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cod_Rub() As String
            Get
                Return CType(Me(Me.tableTblRubrique.Cod_RubColumn),String)
            End Get
            Set
                Me(Me.tableTblRubrique.Cod_RubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lib_Rub() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblRubrique.Lib_RubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lib_Rub' in table 'TblRubrique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblRubrique.Lib_RubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cod_Doc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblRubrique.Cod_DocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Doc' in table 'TblRubrique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblRubrique.Cod_DocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Obs_Rub() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblRubrique.Obs_RubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obs_Rub' in table 'TblRubrique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblRubrique.Obs_RubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fac_Rub() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblRubrique.Fac_RubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fac_Rub' in table 'TblRubrique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblRubrique.Fac_RubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gen_Rub() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblRubrique.Gen_RubColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gen_Rub' in table 'TblRubrique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblRubrique.Gen_RubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Num_Int() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblRubrique.Num_IntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Int' in table 'TblRubrique' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblRubrique.Num_IntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblDocumentRow() As TblDocumentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblDocumentTblRubrique")),TblDocumentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblDocumentTblRubrique"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLib_RubNull() As Boolean
            Return Me.IsNull(Me.tableTblRubrique.Lib_RubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLib_RubNull()
            Me(Me.tableTblRubrique.Lib_RubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCod_DocNull() As Boolean
            Return Me.IsNull(Me.tableTblRubrique.Cod_DocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCod_DocNull()
            Me(Me.tableTblRubrique.Cod_DocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObs_RubNull() As Boolean
            Return Me.IsNull(Me.tableTblRubrique.Obs_RubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObs_RubNull()
            Me(Me.tableTblRubrique.Obs_RubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFac_RubNull() As Boolean
            Return Me.IsNull(Me.tableTblRubrique.Fac_RubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFac_RubNull()
            Me(Me.tableTblRubrique.Fac_RubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGen_RubNull() As Boolean
            Return Me.IsNull(Me.tableTblRubrique.Gen_RubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGen_RubNull()
            Me(Me.tableTblRubrique.Gen_RubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNum_IntNull() As Boolean
            Return Me.IsNull(Me.tableTblRubrique.Num_IntColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNum_IntNull()
            Me(Me.tableTblRubrique.Num_IntColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function GetTblDataRows() As TblDataRow()
            If (Me.Table.ChildRelations("TblRubriqueTblData") Is Nothing) Then
                Return New TblDataRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblRubriqueTblData")),TblDataRow())
            End If
        End Function
    End Class
    
    Partial Public Class TblSocieteRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblSociete As TblSocieteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblSociete = CType(Me.Table,TblSocieteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cod_Soc() As String
            Get
                Return CType(Me(Me.tableTblSociete.Cod_SocColumn),String)
            End Get
            Set
                Me(Me.tableTblSociete.Cod_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lib_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Lib_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lib_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Lib_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Abr_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Abr_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abr_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Abr_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adr_Soc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Adr_Soc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adr_Soc1' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Adr_Soc1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Adr_Soc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Adr_Soc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adr_Soc2' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Adr_Soc2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tel_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Tel_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Tel_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fax_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Fax_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Fax_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mail_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Mail_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mail_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Mail_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Id_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Id_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Id_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Type_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Type_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type_Id' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Type_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Res_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Res_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Res_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Res_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nat_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Nat_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nat_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Nat_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dat_Deb() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Dat_DebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dat_Deb' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Dat_DebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Dat_Fin() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Dat_FinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dat_Fin' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Dat_FinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Act_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Act_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Act_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Act_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Resp_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Resp_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resp_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Resp_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Com_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Com_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Com_Soc' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Com_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'TblSociete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLib_SocNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Lib_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLib_SocNull()
            Me(Me.tableTblSociete.Lib_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAbr_SocNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Abr_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAbr_SocNull()
            Me(Me.tableTblSociete.Abr_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdr_Soc1Null() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Adr_Soc1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdr_Soc1Null()
            Me(Me.tableTblSociete.Adr_Soc1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAdr_Soc2Null() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Adr_Soc2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAdr_Soc2Null()
            Me(Me.tableTblSociete.Adr_Soc2Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
