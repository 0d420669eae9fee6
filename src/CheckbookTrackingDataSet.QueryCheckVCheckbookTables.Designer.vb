Partial Public Class CheckbookTrackingDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QueryCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of QueryCheckRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mntcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datecheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatecheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property echdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnechdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcheckbookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcheckbook
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property libbanc_checkbookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibbanc_checkbook
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datecheckbookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatecheckbook
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property firstcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirstcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lastcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clotureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncloture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_socColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lib_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLib_Soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property scommentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnscomment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As QueryCheckRow
            Get
                Return CType(Me.Rows(index),QueryCheckRow)
            End Get
        End Property
        
        Public Event QueryCheckRowChanging As QueryCheckRowChangeEventHandler
        
        Public Event QueryCheckRowChanged As QueryCheckRowChangeEventHandler
        
        Public Event QueryCheckRowDeleting As QueryCheckRowChangeEventHandler
        
        Public Event QueryCheckRowDeleted As QueryCheckRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQueryCheckRow(ByVal row As QueryCheckRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQueryCheckRow( _
                    ByVal libcheckbook As String,  _
                    ByVal numcheck As String,  _
                    ByVal libbanc As String,  _
                    ByVal statut As String,  _
                    ByVal beneficiaire As String,  _
                    ByVal mntcheck As Decimal,  _
                    ByVal datecheck As Date,  _
                    ByVal echdate As Date,  _
                    ByVal idcheckbook As Integer,  _
                    ByVal libbanc_checkbook As String,  _
                    ByVal datecheckbook As Date,  _
                    ByVal nbrcheck As String,  _
                    ByVal firstcheck As String,  _
                    ByVal lastcheck As String,  _
                    ByVal cloture As String,  _
                    ByVal cod_soc As String,  _
                    ByVal Lib_Soc As String,  _
                    ByVal scomment As String) As QueryCheckRow
            Dim rowQueryCheckRow As QueryCheckRow = CType(Me.NewRow,QueryCheckRow)
            Dim columnValuesArray() As Object = New Object() {libcheckbook, numcheck, libbanc, statut, beneficiaire, mntcheck, datecheck, echdate, idcheckbook, libbanc_checkbook, datecheckbook, nbrcheck, firstcheck, lastcheck, cloture, cod_soc, Lib_Soc, scomment}
            rowQueryCheckRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQueryCheckRow)
            Return rowQueryCheckRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QueryCheckDataTable = CType(MyBase.Clone,QueryCheckDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QueryCheckDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnlibcheckbook = MyBase.Columns("libcheckbook")
            Me.columnnumcheck = MyBase.Columns("numcheck")
            Me.columnlibbanc = MyBase.Columns("libbanc")
            Me.columnstatut = MyBase.Columns("statut")
            Me.columnbeneficiaire = MyBase.Columns("beneficiaire")
            Me.columnmntcheck = MyBase.Columns("mntcheck")
            Me.columndatecheck = MyBase.Columns("datecheck")
            Me.columnechdate = MyBase.Columns("echdate")
            Me.columnidcheckbook = MyBase.Columns("idcheckbook")
            Me.columnlibbanc_checkbook = MyBase.Columns("libbanc_checkbook")
            Me.columndatecheckbook = MyBase.Columns("datecheckbook")
            Me.columnnbrcheck = MyBase.Columns("nbrcheck")
            Me.columnfirstcheck = MyBase.Columns("firstcheck")
            Me.columnlastcheck = MyBase.Columns("lastcheck")
            Me.columncloture = MyBase.Columns("cloture")
            Me.columncod_soc = MyBase.Columns("cod_soc")
            Me.columnLib_Soc = MyBase.Columns("Lib_Soc")
            Me.columnscomment = MyBase.Columns("scomment")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnlibcheckbook = New Global.System.Data.DataColumn("libcheckbook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibcheckbook)
            Me.columnnumcheck = New Global.System.Data.DataColumn("numcheck", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumcheck)
            Me.columnlibbanc = New Global.System.Data.DataColumn("libbanc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibbanc)
            Me.columnstatut = New Global.System.Data.DataColumn("statut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatut)
            Me.columnbeneficiaire = New Global.System.Data.DataColumn("beneficiaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbeneficiaire)
            Me.columnmntcheck = New Global.System.Data.DataColumn("mntcheck", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmntcheck)
            Me.columndatecheck = New Global.System.Data.DataColumn("datecheck", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatecheck)
            Me.columnechdate = New Global.System.Data.DataColumn("echdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnechdate)
            Me.columnidcheckbook = New Global.System.Data.DataColumn("idcheckbook", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcheckbook)
            Me.columnlibbanc_checkbook = New Global.System.Data.DataColumn("libbanc_checkbook", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibbanc_checkbook)
            Me.columndatecheckbook = New Global.System.Data.DataColumn("datecheckbook", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatecheckbook)
            Me.columnnbrcheck = New Global.System.Data.DataColumn("nbrcheck", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrcheck)
            Me.columnfirstcheck = New Global.System.Data.DataColumn("firstcheck", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfirstcheck)
            Me.columnlastcheck = New Global.System.Data.DataColumn("lastcheck", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastcheck)
            Me.columncloture = New Global.System.Data.DataColumn("cloture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncloture)
            Me.columncod_soc = New Global.System.Data.DataColumn("cod_soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_soc)
            Me.columnLib_Soc = New Global.System.Data.DataColumn("Lib_Soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLib_Soc)
            Me.columnscomment = New Global.System.Data.DataColumn("scomment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnscomment)
            Me.columnlibcheckbook.MaxLength = 100
            Me.columnnumcheck.MaxLength = 100
            Me.columnlibbanc.MaxLength = 50
            Me.columnstatut.MaxLength = 20
            Me.columnbeneficiaire.MaxLength = 100
            Me.columnlibbanc_checkbook.MaxLength = 50
            Me.columnnbrcheck.MaxLength = 3
            Me.columnfirstcheck.MaxLength = 20
            Me.columnlastcheck.MaxLength = 20
            Me.columncloture.MaxLength = 3
            Me.columncod_soc.MaxLength = 10
            Me.columnLib_Soc.MaxLength = 255
            Me.columnscomment.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQueryCheckRow() As QueryCheckRow
            Return CType(Me.NewRow,QueryCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QueryCheckRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QueryCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.QueryCheckRowChangedEvent) Is Nothing) Then
                RaiseEvent QueryCheckRowChanged(Me, New QueryCheckRowChangeEvent(CType(e.Row,QueryCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.QueryCheckRowChangingEvent) Is Nothing) Then
                RaiseEvent QueryCheckRowChanging(Me, New QueryCheckRowChangeEvent(CType(e.Row,QueryCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.QueryCheckRowDeletedEvent) Is Nothing) Then
                RaiseEvent QueryCheckRowDeleted(Me, New QueryCheckRowChangeEvent(CType(e.Row,QueryCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.QueryCheckRowDeletingEvent) Is Nothing) Then
                RaiseEvent QueryCheckRowDeleting(Me, New QueryCheckRowChangeEvent(CType(e.Row,QueryCheckRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQueryCheckRow(ByVal row As QueryCheckRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CheckbookTrackingDataSet = New CheckbookTrackingDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "QueryCheckDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class V_CHECKBOOKDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_CHECKBOOKRow)
        
        Private columnidcheckbook As Global.System.Data.DataColumn
        
        Private columnlibcheckbook As Global.System.Data.DataColumn
        
        Private columnidbanc As Global.System.Data.DataColumn
        
        Private columnlibbanc As Global.System.Data.DataColumn
        
        Private columndatecheckbook As Global.System.Data.DataColumn
        
        Private columnnbrcheck As Global.System.Data.DataColumn
        
        Private columnfirstcheck As Global.System.Data.DataColumn
        
        Private columnlastcheck As Global.System.Data.DataColumn
        
        Private columncloture As Global.System.Data.DataColumn
        
        Private columncod_soc As Global.System.Data.DataColumn
        
        Private columnLib_Soc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_CHECKBOOK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcheckbookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcheckbook
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property libcheckbookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibcheckbook
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idbancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbanc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property libbancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibbanc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datecheckbookColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatecheckbook
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property firstcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfirstcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lastcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property clotureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncloture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_socColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lib_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLib_Soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_CHECKBOOKRow
            Get
                Return CType(Me.Rows(index),V_CHECKBOOKRow)
            End Get
        End Property
        
        Public Event V_CHECKBOOKRowChanging As V_CHECKBOOKRowChangeEventHandler
        
        Public Event V_CHECKBOOKRowChanged As V_CHECKBOOKRowChangeEventHandler
        
        Public Event V_CHECKBOOKRowDeleting As V_CHECKBOOKRowChangeEventHandler
        
        Public Event V_CHECKBOOKRowDeleted As V_CHECKBOOKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV_CHECKBOOKRow(ByVal row As V_CHECKBOOKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV_CHECKBOOKRow( _
                    ByVal libcheckbook As String,  _
                    ByVal idbanc As Integer,  _
                    ByVal libbanc As String,  _
                    ByVal datecheckbook As Date,  _
                    ByVal nbrcheck As String,  _
                    ByVal firstcheck As String,  _
                    ByVal lastcheck As String,  _
                    ByVal cloture As String,  _
                    ByVal cod_soc As String,  _
                    ByVal Lib_Soc As String) As V_CHECKBOOKRow
            Dim rowV_CHECKBOOKRow As V_CHECKBOOKRow = CType(Me.NewRow,V_CHECKBOOKRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, libcheckbook, idbanc, libbanc, datecheckbook, nbrcheck, firstcheck, lastcheck, cloture, cod_soc, Lib_Soc}
            rowV_CHECKBOOKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_CHECKBOOKRow)
            Return rowV_CHECKBOOKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_CHECKBOOKDataTable = CType(MyBase.Clone,V_CHECKBOOKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_CHECKBOOKDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcheckbook = MyBase.Columns("idcheckbook")
            Me.columnlibcheckbook = MyBase.Columns("libcheckbook")
            Me.columnidbanc = MyBase.Columns("idbanc")
            Me.columnlibbanc = MyBase.Columns("libbanc")
            Me.columndatecheckbook = MyBase.Columns("datecheckbook")
            Me.columnnbrcheck = MyBase.Columns("nbrcheck")
            Me.columnfirstcheck = MyBase.Columns("firstcheck")
            Me.columnlastcheck = MyBase.Columns("lastcheck")
            Me.columncloture = MyBase.Columns("cloture")
            Me.columncod_soc = MyBase.Columns("cod_soc")
            Me.columnLib_Soc = MyBase.Columns("Lib_Soc")
        End Sub
        
    End Class
    
End Class
