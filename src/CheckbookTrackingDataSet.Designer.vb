Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CheckbookTrackingDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class CheckbookTrackingDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTblBanc As TblBancDataTable
    
    Private tableTblCheckbook As TblCheckbookDataTable
    
    Private tableTblLogo As TblLogoDataTable
    
    Private tableTblSociete As TblSocieteDataTable
    
    Private tableTblUser As TblUserDataTable
    
    Private tableQueryCheck As QueryCheckDataTable
    
    Private tableV_CHECKBOOK As V_CHECKBOOKDataTable
    
    Private tableTblCheck As TblCheckDataTable
    
    Private tableV_CHECKBOOK_LIB As V_CHECKBOOK_LIBDataTable
    
    Private tableLib_Benif As Lib_BenifDataTable
    
    Private tableTblStatut As TblStatutDataTable
    
    Private relationTblBancTblCheckbook As Global.System.Data.DataRelation
    
    Private relationTblCheckbookTblCheck As Global.System.Data.DataRelation
    
    Private relationTblSocieteTblCheckbook As Global.System.Data.DataRelation
    
    Private relationTblSocieteTblCheck As Global.System.Data.DataRelation
    
    Private relationTblSocieteTblCheck1 As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TblBanc")) Is Nothing) Then
                MyBase.Tables.Add(New TblBancDataTable(ds.Tables("TblBanc")))
            End If
            If (Not (ds.Tables("TblCheckbook")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckbookDataTable(ds.Tables("TblCheckbook")))
            End If
            If (Not (ds.Tables("TblLogo")) Is Nothing) Then
                MyBase.Tables.Add(New TblLogoDataTable(ds.Tables("TblLogo")))
            End If
            If (Not (ds.Tables("TblSociete")) Is Nothing) Then
                MyBase.Tables.Add(New TblSocieteDataTable(ds.Tables("TblSociete")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("QueryCheck")) Is Nothing) Then
                MyBase.Tables.Add(New QueryCheckDataTable(ds.Tables("QueryCheck")))
            End If
            If (Not (ds.Tables("V_CHECKBOOK")) Is Nothing) Then
                MyBase.Tables.Add(New V_CHECKBOOKDataTable(ds.Tables("V_CHECKBOOK")))
            End If
            If (Not (ds.Tables("TblCheck")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckDataTable(ds.Tables("TblCheck")))
            End If
            If (Not (ds.Tables("V_CHECKBOOK_LIB")) Is Nothing) Then
                MyBase.Tables.Add(New V_CHECKBOOK_LIBDataTable(ds.Tables("V_CHECKBOOK_LIB")))
            End If
            If (Not (ds.Tables("Lib_Benif")) Is Nothing) Then
                MyBase.Tables.Add(New Lib_BenifDataTable(ds.Tables("Lib_Benif")))
            End If
            If (Not (ds.Tables("TblStatut")) Is Nothing) Then
                MyBase.Tables.Add(New TblStatutDataTable(ds.Tables("TblStatut")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblBanc() As TblBancDataTable
        Get
            Return Me.tableTblBanc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCheckbook() As TblCheckbookDataTable
        Get
            Return Me.tableTblCheckbook
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblLogo() As TblLogoDataTable
        Get
            Return Me.tableTblLogo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblSociete() As TblSocieteDataTable
        Get
            Return Me.tableTblSociete
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblUser() As TblUserDataTable
        Get
            Return Me.tableTblUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QueryCheck() As QueryCheckDataTable
        Get
            Return Me.tableQueryCheck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_CHECKBOOK() As V_CHECKBOOKDataTable
        Get
            Return Me.tableV_CHECKBOOK
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCheck() As TblCheckDataTable
        Get
            Return Me.tableTblCheck
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_CHECKBOOK_LIB() As V_CHECKBOOK_LIBDataTable
        Get
            Return Me.tableV_CHECKBOOK_LIB
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lib_Benif() As Lib_BenifDataTable
        Get
            Return Me.tableLib_Benif
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblStatut() As TblStatutDataTable
        Get
            Return Me.tableTblStatut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As CheckbookTrackingDataSet = CType(MyBase.Clone,CheckbookTrackingDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TblBanc")) Is Nothing) Then
                MyBase.Tables.Add(New TblBancDataTable(ds.Tables("TblBanc")))
            End If
            If (Not (ds.Tables("TblCheckbook")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckbookDataTable(ds.Tables("TblCheckbook")))
            End If
            If (Not (ds.Tables("TblLogo")) Is Nothing) Then
                MyBase.Tables.Add(New TblLogoDataTable(ds.Tables("TblLogo")))
            End If
            If (Not (ds.Tables("TblSociete")) Is Nothing) Then
                MyBase.Tables.Add(New TblSocieteDataTable(ds.Tables("TblSociete")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("QueryCheck")) Is Nothing) Then
                MyBase.Tables.Add(New QueryCheckDataTable(ds.Tables("QueryCheck")))
            End If
            If (Not (ds.Tables("V_CHECKBOOK")) Is Nothing) Then
                MyBase.Tables.Add(New V_CHECKBOOKDataTable(ds.Tables("V_CHECKBOOK")))
            End If
            If (Not (ds.Tables("TblCheck")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckDataTable(ds.Tables("TblCheck")))
            End If
            If (Not (ds.Tables("V_CHECKBOOK_LIB")) Is Nothing) Then
                MyBase.Tables.Add(New V_CHECKBOOK_LIBDataTable(ds.Tables("V_CHECKBOOK_LIB")))
            End If
            If (Not (ds.Tables("Lib_Benif")) Is Nothing) Then
                MyBase.Tables.Add(New Lib_BenifDataTable(ds.Tables("Lib_Benif")))
            End If
            If (Not (ds.Tables("TblStatut")) Is Nothing) Then
                MyBase.Tables.Add(New TblStatutDataTable(ds.Tables("TblStatut")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTblBanc = CType(MyBase.Tables("TblBanc"),TblBancDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblBanc) Is Nothing) Then
                Me.tableTblBanc.InitVars
            End If
        End If
        Me.tableTblCheckbook = CType(MyBase.Tables("TblCheckbook"),TblCheckbookDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCheckbook) Is Nothing) Then
                Me.tableTblCheckbook.InitVars
            End If
        End If
        Me.tableTblLogo = CType(MyBase.Tables("TblLogo"),TblLogoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblLogo) Is Nothing) Then
                Me.tableTblLogo.InitVars
            End If
        End If
        Me.tableTblSociete = CType(MyBase.Tables("TblSociete"),TblSocieteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblSociete) Is Nothing) Then
                Me.tableTblSociete.InitVars
            End If
        End If
        Me.tableTblUser = CType(MyBase.Tables("TblUser"),TblUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblUser) Is Nothing) Then
                Me.tableTblUser.InitVars
            End If
        End If
        Me.tableQueryCheck = CType(MyBase.Tables("QueryCheck"),QueryCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQueryCheck) Is Nothing) Then
                Me.tableQueryCheck.InitVars
            End If
        End If
        Me.tableV_CHECKBOOK = CType(MyBase.Tables("V_CHECKBOOK"),V_CHECKBOOKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_CHECKBOOK) Is Nothing) Then
                Me.tableV_CHECKBOOK.InitVars
            End If
        End If
        Me.tableTblCheck = CType(MyBase.Tables("TblCheck"),TblCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCheck) Is Nothing) Then
                Me.tableTblCheck.InitVars
            End If
        End If
        Me.tableV_CHECKBOOK_LIB = CType(MyBase.Tables("V_CHECKBOOK_LIB"),V_CHECKBOOK_LIBDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_CHECKBOOK_LIB) Is Nothing) Then
                Me.tableV_CHECKBOOK_LIB.InitVars
            End If
        End If
        Me.tableLib_Benif = CType(MyBase.Tables("Lib_Benif"),Lib_BenifDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLib_Benif) Is Nothing) Then
                Me.tableLib_Benif.InitVars
            End If
        End If
        Me.tableTblStatut = CType(MyBase.Tables("TblStatut"),TblStatutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblStatut) Is Nothing) Then
                Me.tableTblStatut.InitVars
            End If
        End If
        Me.relationTblBancTblCheckbook = Me.Relations("TblBancTblCheckbook")
        Me.relationTblCheckbookTblCheck = Me.Relations("TblCheckbookTblCheck")
        Me.relationTblSocieteTblCheckbook = Me.Relations("TblSocieteTblCheckbook")
        Me.relationTblSocieteTblCheck = Me.Relations("TblSocieteTblCheck")
        Me.relationTblSocieteTblCheck1 = Me.Relations("TblSocieteTblCheck1")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CheckbookTrackingDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CheckbookTrackingDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTblBanc = New TblBancDataTable()
        MyBase.Tables.Add(Me.tableTblBanc)
        Me.tableTblCheckbook = New TblCheckbookDataTable()
        MyBase.Tables.Add(Me.tableTblCheckbook)
        Me.tableTblLogo = New TblLogoDataTable()
        MyBase.Tables.Add(Me.tableTblLogo)
        Me.tableTblSociete = New TblSocieteDataTable()
        MyBase.Tables.Add(Me.tableTblSociete)
        Me.tableTblUser = New TblUserDataTable()
        MyBase.Tables.Add(Me.tableTblUser)
        Me.tableQueryCheck = New QueryCheckDataTable()
        MyBase.Tables.Add(Me.tableQueryCheck)
        Me.tableV_CHECKBOOK = New V_CHECKBOOKDataTable()
        MyBase.Tables.Add(Me.tableV_CHECKBOOK)
        Me.tableTblCheck = New TblCheckDataTable()
        MyBase.Tables.Add(Me.tableTblCheck)
        Me.tableV_CHECKBOOK_LIB = New V_CHECKBOOK_LIBDataTable()
        MyBase.Tables.Add(Me.tableV_CHECKBOOK_LIB)
        Me.tableLib_Benif = New Lib_BenifDataTable()
        MyBase.Tables.Add(Me.tableLib_Benif)
        Me.tableTblStatut = New TblStatutDataTable()
        MyBase.Tables.Add(Me.tableTblStatut)
        Me.relationTblBancTblCheckbook = New Global.System.Data.DataRelation("TblBancTblCheckbook", New Global.System.Data.DataColumn() {Me.tableTblBanc.idbancColumn}, New Global.System.Data.DataColumn() {Me.tableTblCheckbook.idbancColumn}, false)
        Me.Relations.Add(Me.relationTblBancTblCheckbook)
        Me.relationTblCheckbookTblCheck = New Global.System.Data.DataRelation("TblCheckbookTblCheck", New Global.System.Data.DataColumn() {Me.tableTblCheckbook.idcheckbookColumn}, New Global.System.Data.DataColumn() {Me.tableTblCheck.idcheckbookColumn}, false)
        Me.Relations.Add(Me.relationTblCheckbookTblCheck)
        Me.relationTblSocieteTblCheckbook = New Global.System.Data.DataRelation("TblSocieteTblCheckbook", New Global.System.Data.DataColumn() {Me.tableTblSociete.cod_socColumn}, New Global.System.Data.DataColumn() {Me.tableTblCheckbook.cod_socColumn}, false)
        Me.Relations.Add(Me.relationTblSocieteTblCheckbook)
        Me.relationTblSocieteTblCheck = New Global.System.Data.DataRelation("TblSocieteTblCheck", New Global.System.Data.DataColumn() {Me.tableTblSociete.cod_socColumn}, New Global.System.Data.DataColumn() {Me.tableTblCheck.cod_socColumn}, false)
        Me.Relations.Add(Me.relationTblSocieteTblCheck)
        Me.relationTblSocieteTblCheck1 = New Global.System.Data.DataRelation("TblSocieteTblCheck1", New Global.System.Data.DataColumn() {Me.tableTblSociete.cod_socColumn}, New Global.System.Data.DataColumn() {Me.tableLib_Benif.cod_socColumn}, false)
        Me.Relations.Add(Me.relationTblSocieteTblCheck1)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblBanc() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCheckbook() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblLogo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblSociete() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQueryCheck() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV_CHECKBOOK() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCheck() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV_CHECKBOOK_LIB() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeLib_Benif() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblStatut() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As CheckbookTrackingDataSet = New CheckbookTrackingDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblBancDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblBancRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblBanc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
