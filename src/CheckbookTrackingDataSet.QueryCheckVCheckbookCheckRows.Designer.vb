Option Strict Off
Option Explicit On

Partial Public Class CheckbookTrackingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QueryCheckRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.cod_socColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cod_soc' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.cod_socColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lib_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.Lib_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Lib_Soc' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.Lib_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property scomment() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.scommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'scomment' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.scommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslibcheckbookNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.libcheckbookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlibcheckbookNull()
            Me(Me.tableQueryCheck.libcheckbookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumcheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.numcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumcheckNull()
            Me(Me.tableQueryCheck.numcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslibbancNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.libbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlibbancNull()
            Me(Me.tableQueryCheck.libbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsstatutNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.statutColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetstatutNull()
            Me(Me.tableQueryCheck.statutColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbeneficiaireNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.beneficiaireColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbeneficiaireNull()
            Me(Me.tableQueryCheck.beneficiaireColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmntcheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.mntcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmntcheckNull()
            Me(Me.tableQueryCheck.mntcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatecheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.datecheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatecheckNull()
            Me(Me.tableQueryCheck.datecheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsechdateNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.echdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetechdateNull()
            Me(Me.tableQueryCheck.echdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcheckbookNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.idcheckbookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcheckbookNull()
            Me(Me.tableQueryCheck.idcheckbookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islibbanc_checkbookNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.libbanc_checkbookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlibbanc_checkbookNull()
            Me(Me.tableQueryCheck.libbanc_checkbookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatecheckbookNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.datecheckbookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatecheckbookNull()
            Me(Me.tableQueryCheck.datecheckbookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrcheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.nbrcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrcheckNull()
            Me(Me.tableQueryCheck.nbrcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfirstcheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.firstcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfirstcheckNull()
            Me(Me.tableQueryCheck.firstcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastcheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.lastcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastcheckNull()
            Me(Me.tableQueryCheck.lastcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclotureNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.clotureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclotureNull()
            Me(Me.tableQueryCheck.clotureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_socNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.cod_socColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_socNull()
            Me(Me.tableQueryCheck.cod_socColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLib_SocNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.Lib_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLib_SocNull()
            Me(Me.tableQueryCheck.Lib_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsscommentNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.scommentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetscommentNull()
            Me(Me.tableQueryCheck.scommentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V_CHECKBOOKRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_CHECKBOOK As V_CHECKBOOKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_CHECKBOOK = CType(Me.Table,V_CHECKBOOKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcheckbook() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.idcheckbookColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idcheckbook' dans la table 'V_CHECKBOOK' est DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.idcheckbookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libcheckbook() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.libcheckbookColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libcheckbook' dans la table 'V_CHECKBOOK' est DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.libcheckbookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbanc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.idbancColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idbanc' dans la table 'V_CHECKBOOK' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.idbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libbanc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.libbancColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libbanc' dans la table 'V_CHECKBOOK' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.libbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datecheckbook() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.datecheckbookColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'datecheckbook' dans la table 'V_CHECKBOOK' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.datecheckbookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.nbrcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nbrcheck' dans la table 'V_CHECKBOOK' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.nbrcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property firstcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.firstcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'firstcheck' dans la table 'V_CHECKBOOK' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.firstcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.lastcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'lastcheck' dans la table 'V_CHECKBOOK' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.lastcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cloture() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.clotureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cloture' dans la table 'V_CHECKBOOK' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.clotureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.cod_socColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cod_soc' dans la table 'V_CHECKBOOK' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.cod_socColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lib_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_CHECKBOOK.Lib_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Lib_Soc' dans la table 'V_CHECKBOOK' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_CHECKBOOK.Lib_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcheckbookNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.idcheckbookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcheckbookNull()
            Me(Me.tableV_CHECKBOOK.idcheckbookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslibcheckbookNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.libcheckbookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlibcheckbookNull()
            Me(Me.tableV_CHECKBOOK.libcheckbookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidbancNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.idbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidbancNull()
            Me(Me.tableV_CHECKBOOK.idbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslibbancNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.libbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlibbancNull()
            Me(Me.tableV_CHECKBOOK.libbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatecheckbookNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.datecheckbookColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatecheckbookNull()
            Me(Me.tableV_CHECKBOOK.datecheckbookColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrcheckNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.nbrcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrcheckNull()
            Me(Me.tableV_CHECKBOOK.nbrcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfirstcheckNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.firstcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfirstcheckNull()
            Me(Me.tableV_CHECKBOOK.firstcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastcheckNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.lastcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastcheckNull()
            Me(Me.tableV_CHECKBOOK.lastcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsclotureNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.clotureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetclotureNull()
            Me(Me.tableV_CHECKBOOK.clotureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_socNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.cod_socColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_socNull()
            Me(Me.tableV_CHECKBOOK.cod_socColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLib_SocNull() As Boolean
            Return Me.IsNull(Me.tableV_CHECKBOOK.Lib_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLib_SocNull()
            Me(Me.tableV_CHECKBOOK.Lib_SocColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblCheckRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblCheck As TblCheckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblCheck = CType(Me.Table,TblCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcheckbook() As Integer
            Get
                Return CType(Me(Me.tableTblCheck.idcheckbookColumn),Integer)
            End Get
            Set
                Me(Me.tableTblCheck.idcheckbookColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numcheck() As String
            Get
                Return CType(Me(Me.tableTblCheck.numcheckColumn),String)
            End Get
            Set
                Me(Me.tableTblCheck.numcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libbanc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.libbancColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libbanc' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.libbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statut() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.statutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'statut' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.statutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property beneficiaire() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.beneficiaireColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'beneficiaire' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.beneficiaireColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mntcheck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.mntcheckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mntcheck' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.mntcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datecheck() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.datecheckColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'datecheck' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.datecheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property echdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.echdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'echdate' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.echdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.cod_socColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cod_soc' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.cod_socColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property scomment() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.scommentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'scomment' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.scommentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblCheckbookRow() As TblCheckbookRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblCheckbookTblCheck")),TblCheckbookRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblCheckbookTblCheck"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblSocieteRow() As TblSocieteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblSocieteTblCheck")),TblSocieteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblSocieteTblCheck"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslibbancNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.libbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlibbancNull()
            Me(Me.tableTblCheck.libbancColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
