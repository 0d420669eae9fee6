Option Strict Off
Option Explicit On

Partial Public Class CheckbookTrackingDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V_CHECKBOOK_LIBDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_CHECKBOOK_LIBRow)
        
        Private columnidcheckbook As Global.System.Data.DataColumn
        
        Private columnSLIB As Global.System.Data.DataColumn
        
        Private columncod_soc As Global.System.Data.DataColumn
        
        Private columnlibbanc As Global.System.Data.DataColumn
        
        Private columnANNEE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_CHECKBOOK_LIB"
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
        Public ReadOnly Property SLIBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLIB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_socColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property libbancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibbanc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ANNEEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnANNEE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_CHECKBOOK_LIBRow
            Get
                Return CType(Me.Rows(index),V_CHECKBOOK_LIBRow)
            End Get
        End Property
        
        Public Event V_CHECKBOOK_LIBRowChanging As V_CHECKBOOK_LIBRowChangeEventHandler
        
        Public Event V_CHECKBOOK_LIBRowChanged As V_CHECKBOOK_LIBRowChangeEventHandler
        
        Public Event V_CHECKBOOK_LIBRowDeleting As V_CHECKBOOK_LIBRowChangeEventHandler
        
        Public Event V_CHECKBOOK_LIBRowDeleted As V_CHECKBOOK_LIBRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV_CHECKBOOK_LIBRow(ByVal row As V_CHECKBOOK_LIBRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV_CHECKBOOK_LIBRow(ByVal SLIB As String, ByVal cod_soc As String, ByVal libbanc As String, ByVal ANNEE As Short) As V_CHECKBOOK_LIBRow
            Dim rowV_CHECKBOOK_LIBRow As V_CHECKBOOK_LIBRow = CType(Me.NewRow,V_CHECKBOOK_LIBRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SLIB, cod_soc, libbanc, ANNEE}
            rowV_CHECKBOOK_LIBRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_CHECKBOOK_LIBRow)
            Return rowV_CHECKBOOK_LIBRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidcheckbook(ByVal idcheckbook As Integer) As V_CHECKBOOK_LIBRow
            Return CType(Me.Rows.Find(New Object() {idcheckbook}),V_CHECKBOOK_LIBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_CHECKBOOK_LIBDataTable = CType(MyBase.Clone,V_CHECKBOOK_LIBDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_CHECKBOOK_LIBDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcheckbook = MyBase.Columns("idcheckbook")
            Me.columnSLIB = MyBase.Columns("SLIB")
            Me.columncod_soc = MyBase.Columns("cod_soc")
            Me.columnlibbanc = MyBase.Columns("libbanc")
            Me.columnANNEE = MyBase.Columns("ANNEE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcheckbook = New Global.System.Data.DataColumn("idcheckbook", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcheckbook)
            Me.columnSLIB = New Global.System.Data.DataColumn("SLIB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLIB)
            Me.columncod_soc = New Global.System.Data.DataColumn("cod_soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_soc)
            Me.columnlibbanc = New Global.System.Data.DataColumn("libbanc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibbanc)
            Me.columnANNEE = New Global.System.Data.DataColumn("ANNEE", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnANNEE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcheckbook}, true))
            Me.columnidcheckbook.AutoIncrement = true
            Me.columnidcheckbook.AutoIncrementSeed = -1
            Me.columnidcheckbook.AutoIncrementStep = -1
            Me.columnidcheckbook.AllowDBNull = false
            Me.columnidcheckbook.Unique = true
            Me.columnSLIB.ReadOnly = true
            Me.columnSLIB.MaxLength = 255
            Me.columncod_soc.MaxLength = 255
            Me.columnlibbanc.MaxLength = 50
            Me.columnANNEE.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewV_CHECKBOOK_LIBRow() As V_CHECKBOOK_LIBRow
            Return CType(Me.NewRow,V_CHECKBOOK_LIBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_CHECKBOOK_LIBRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_CHECKBOOK_LIBRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.V_CHECKBOOK_LIBRowChangedEvent) Is Nothing) Then
                RaiseEvent V_CHECKBOOK_LIBRowChanged(Me, New V_CHECKBOOK_LIBRowChangeEvent(CType(e.Row,V_CHECKBOOK_LIBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.V_CHECKBOOK_LIBRowChangingEvent) Is Nothing) Then
                RaiseEvent V_CHECKBOOK_LIBRowChanging(Me, New V_CHECKBOOK_LIBRowChangeEvent(CType(e.Row,V_CHECKBOOK_LIBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.V_CHECKBOOK_LIBRowDeletedEvent) Is Nothing) Then
                RaiseEvent V_CHECKBOOK_LIBRowDeleted(Me, New V_CHECKBOOK_LIBRowChangeEvent(CType(e.Row,V_CHECKBOOK_LIBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.V_CHECKBOOK_LIBRowDeletingEvent) Is Nothing) Then
                RaiseEvent V_CHECKBOOK_LIBRowDeleting(Me, New V_CHECKBOOK_LIBRowChangeEvent(CType(e.Row,V_CHECKBOOK_LIBRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveV_CHECKBOOK_LIBRow(ByVal row As V_CHECKBOOK_LIBRow)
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
            attribute2.FixedValue = "V_CHECKBOOK_LIBDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Lib_BenifDataTable
        Inherits Global.System.Data.TypedTableBase(Of Lib_BenifRow)
        
        Private columnbeneficiaire As Global.System.Data.DataColumn
        
        Private columncod_soc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Lib_Benif"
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
        Public ReadOnly Property beneficiaireColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbeneficiaire
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_socColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_soc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Lib_BenifRow
            Get
                Return CType(Me.Rows(index),Lib_BenifRow)
            End Get
        End Property
        
        Public Event Lib_BenifRowChanging As Lib_BenifRowChangeEventHandler
        
        Public Event Lib_BenifRowChanged As Lib_BenifRowChangeEventHandler
        
        Public Event Lib_BenifRowDeleting As Lib_BenifRowChangeEventHandler
        
        Public Event Lib_BenifRowDeleted As Lib_BenifRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLib_BenifRow(ByVal row As Lib_BenifRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLib_BenifRow(ByVal beneficiaire As String, ByVal parentTblSocieteRowByTblSocieteTblCheck1 As TblSocieteRow) As Lib_BenifRow
            Dim rowLib_BenifRow As Lib_BenifRow = CType(Me.NewRow,Lib_BenifRow)
            Dim columnValuesArray() As Object = New Object() {beneficiaire, Nothing}
            If (Not (parentTblSocieteRowByTblSocieteTblCheck1) Is Nothing) Then
                columnValuesArray(1) = parentTblSocieteRowByTblSocieteTblCheck1(0)
            End If
            rowLib_BenifRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLib_BenifRow)
            Return rowLib_BenifRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Lib_BenifDataTable = CType(MyBase.Clone,Lib_BenifDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Lib_BenifDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnbeneficiaire = MyBase.Columns("beneficiaire")
            Me.columncod_soc = MyBase.Columns("cod_soc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnbeneficiaire = New Global.System.Data.DataColumn("beneficiaire", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbeneficiaire)
            Me.columncod_soc = New Global.System.Data.DataColumn("cod_soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_soc)
            Me.columnbeneficiaire.MaxLength = 100
            Me.columncod_soc.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLib_BenifRow() As Lib_BenifRow
            Return CType(Me.NewRow,Lib_BenifRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Lib_BenifRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Lib_BenifRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Lib_BenifRowChangedEvent) Is Nothing) Then
                RaiseEvent Lib_BenifRowChanged(Me, New Lib_BenifRowChangeEvent(CType(e.Row,Lib_BenifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Lib_BenifRowChangingEvent) Is Nothing) Then
                RaiseEvent Lib_BenifRowChanging(Me, New Lib_BenifRowChangeEvent(CType(e.Row,Lib_BenifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Lib_BenifRowDeletedEvent) Is Nothing) Then
                RaiseEvent Lib_BenifRowDeleted(Me, New Lib_BenifRowChangeEvent(CType(e.Row,Lib_BenifRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Lib_BenifRowDeletingEvent) Is Nothing) Then
                RaiseEvent Lib_BenifRowDeleting(Me, New Lib_BenifRowChangeEvent(CType(e.Row,Lib_BenifRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
