Partial Public Class CheckbookTrackingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblCheckbookRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidbancNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckbook.idbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidbancNull()
            Me(Me.tableTblCheckbook.idbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatecheckbookNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckbook.datecheckbookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatecheckbookNull()
            Me(Me.tableTblCheckbook.datecheckbookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrcheckNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckbook.nbrcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrcheckNull()
            Me(Me.tableTblCheckbook.nbrcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfirstcheckNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckbook.firstcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfirstcheckNull()
            Me(Me.tableTblCheckbook.firstcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastcheckNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckbook.lastcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastcheckNull()
            Me(Me.tableTblCheckbook.lastcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclotureNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckbook.clotureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclotureNull()
            Me(Me.tableTblCheckbook.clotureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_socNull() As Boolean
            Return Me.IsNull(Me.tableTblCheckbook.cod_socColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_socNull()
            Me(Me.tableTblCheckbook.cod_socColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblCheckRows() As TblCheckRow()
            If (Me.Table.ChildRelations("TblCheckbookTblCheck") Is Nothing) Then
                Return New TblCheckRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblCheckbookTblCheck")),TblCheckRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblLogoRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblLogo As TblLogoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblLogo = CType(Me.Table,TblLogoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTblLogo.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Logo' dans la table 'TblLogo' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblLogo.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableTblLogo.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableTblLogo.LogoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblSocieteRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblSociete As TblSocieteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblSociete = CType(Me.Table,TblSocieteDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_soc() As String
            Get
                Return CType(Me(Me.tableTblSociete.cod_socColumn),String)
            End Get
            Set
                Me(Me.tableTblSociete.cod_socColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lib_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Lib_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Lib_Soc' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Lib_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adr_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Adr_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Adr_Soc' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Adr_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tin() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.TinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tin' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.TinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Tel_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Tel_Soc' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Tel_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Fax_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Fax_Soc' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Fax_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mail_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Mail_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Mail_Soc' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Mail_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resp_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.Resp_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Resp_Soc' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Resp_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTblSociete.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Logo' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLib_SocNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Lib_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLib_SocNull()
            Me(Me.tableTblSociete.Lib_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdr_SocNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Adr_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdr_SocNull()
            Me(Me.tableTblSociete.Adr_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.TinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinNull()
            Me(Me.tableTblSociete.TinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTel_SocNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Tel_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTel_SocNull()
            Me(Me.tableTblSociete.Tel_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_SocNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Fax_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_SocNull()
            Me(Me.tableTblSociete.Fax_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMail_SocNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Mail_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMail_SocNull()
            Me(Me.tableTblSociete.Mail_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResp_SocNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.Resp_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResp_SocNull()
            Me(Me.tableTblSociete.Resp_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableTblSociete.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableTblSociete.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblCheckbookRows() As TblCheckbookRow()
            If (Me.Table.ChildRelations("TblSocieteTblCheckbook") Is Nothing) Then
                Return New TblCheckbookRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblSocieteTblCheckbook")),TblCheckbookRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblCheckRows() As TblCheckRow()
            If (Me.Table.ChildRelations("TblSocieteTblCheck") Is Nothing) Then
                Return New TblCheckRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblSocieteTblCheck")),TblCheckRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetLib_BenifRows() As Lib_BenifRow()
            If (Me.Table.ChildRelations("TblSocieteTblCheck1") Is Nothing) Then
                Return New Lib_BenifRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblSocieteTblCheck1")),Lib_BenifRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblUserRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblUser As TblUserDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblUser = CType(Me.Table,TblUserDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDUser() As Integer
            Get
                Return CType(Me(Me.tableTblUser.IDUserColumn),Integer)
            End Get
            Set
                Me(Me.tableTblUser.IDUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property User_Login() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblUser.User_LoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'User_Login' dans la table 'TblUser' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblUser.User_LoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblUser.PassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Pass' dans la table 'TblUser' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblUser.PassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ty_pe() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblUser.Ty_peColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Ty_pe' dans la table 'TblUser' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblUser.Ty_peColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableTblUser.User_LoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUser_LoginNull()
            Me(Me.tableTblUser.User_LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassNull() As Boolean
            Return Me.IsNull(Me.tableTblUser.PassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassNull()
            Me(Me.tableTblUser.PassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTy_peNull() As Boolean
            Return Me.IsNull(Me.tableTblUser.Ty_peColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTy_peNull()
            Me(Me.tableTblUser.Ty_peColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QueryCheckRow
        Inherits Global.System.Data.DataRow
        
        Private tableQueryCheck As QueryCheckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQueryCheck = CType(Me.Table,QueryCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libcheckbook() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.libcheckbookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libcheckbook' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.libcheckbookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.numcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'numcheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.numcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libbanc() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.libbancColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libbanc' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.libbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.statutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'statut' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.statutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property beneficiaire() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.beneficiaireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'beneficiaire' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.beneficiaireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mntcheck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.mntcheckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mntcheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.mntcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datecheck() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.datecheckColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'datecheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.datecheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property echdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.echdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'echdate' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.echdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcheckbook() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.idcheckbookColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idcheckbook' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.idcheckbookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libbanc_checkbook() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.libbanc_checkbookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libbanc_checkbook' dans la table 'QueryCheck' est DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.libbanc_checkbookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datecheckbook() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.datecheckbookColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'datecheckbook' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.datecheckbookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.nbrcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nbrcheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.nbrcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property firstcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.firstcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'firstcheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.firstcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.lastcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'lastcheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.lastcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cloture() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.clotureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cloture' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.clotureColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
