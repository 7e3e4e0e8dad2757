Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("CaldaFen"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class CaldaFen
    Inherits Global.System.Data.DataSet
    
    Private tableFatturaDettaglio As FatturaDettaglioDataTable
    
    Private tableFatture As FattureDataTable
    
    Private _relation_8804FF2F_0EA9_482F_8588_124E92D2DDD7_ As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("FatturaDettaglio")) Is Nothing) Then
                MyBase.Tables.Add(New FatturaDettaglioDataTable(ds.Tables("FatturaDettaglio")))
            End If
            If (Not (ds.Tables("Fatture")) Is Nothing) Then
                MyBase.Tables.Add(New FattureDataTable(ds.Tables("Fatture")))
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
    Public ReadOnly Property FatturaDettaglio() As FatturaDettaglioDataTable
        Get
            Return Me.tableFatturaDettaglio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fatture() As FattureDataTable
        Get
            Return Me.tableFatture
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
        Dim cln As CaldaFen = CType(MyBase.Clone,CaldaFen)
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
            If (Not (ds.Tables("FatturaDettaglio")) Is Nothing) Then
                MyBase.Tables.Add(New FatturaDettaglioDataTable(ds.Tables("FatturaDettaglio")))
            End If
            If (Not (ds.Tables("Fatture")) Is Nothing) Then
                MyBase.Tables.Add(New FattureDataTable(ds.Tables("Fatture")))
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
        Me.tableFatturaDettaglio = CType(MyBase.Tables("FatturaDettaglio"),FatturaDettaglioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFatturaDettaglio) Is Nothing) Then
                Me.tableFatturaDettaglio.InitVars
            End If
        End If
        Me.tableFatture = CType(MyBase.Tables("Fatture"),FattureDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFatture) Is Nothing) Then
                Me.tableFatture.InitVars
            End If
        End If
        Me._relation_8804FF2F_0EA9_482F_8588_124E92D2DDD7_ = Me.Relations("{8804FF2F-0EA9-482F-8588-124E92D2DDD7}")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "CaldaFen"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/CaldaFen.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFatturaDettaglio = New FatturaDettaglioDataTable()
        MyBase.Tables.Add(Me.tableFatturaDettaglio)
        Me.tableFatture = New FattureDataTable()
        MyBase.Tables.Add(Me.tableFatture)
        Me._relation_8804FF2F_0EA9_482F_8588_124E92D2DDD7_ = New Global.System.Data.DataRelation("{8804FF2F-0EA9-482F-8588-124E92D2DDD7}", New Global.System.Data.DataColumn() {Me.tableFatture.IDColumn}, New Global.System.Data.DataColumn() {Me.tableFatturaDettaglio.IdFatturaColumn}, false)
        Me.Relations.Add(Me._relation_8804FF2F_0EA9_482F_8588_124E92D2DDD7_)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFatturaDettaglio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFatture() As Boolean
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
        Dim ds As CaldaFen = New CaldaFen()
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
    
    Public Delegate Sub FatturaDettaglioRowChangeEventHandler(ByVal sender As Object, ByVal e As FatturaDettaglioRowChangeEvent)
    
    Public Delegate Sub FattureRowChangeEventHandler(ByVal sender As Object, ByVal e As FattureRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FatturaDettaglioDataTable
        Inherits Global.System.Data.TypedTableBase(Of FatturaDettaglioRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnIdFattura As Global.System.Data.DataColumn
        
        Private columnIdArticolo As Global.System.Data.DataColumn
        
        Private columnMonoprezzo As Global.System.Data.DataColumn
        
        Private columnArticolo As Global.System.Data.DataColumn
        
        Private columnBollini As Global.System.Data.DataColumn
        
        Private columnPezzi As Global.System.Data.DataColumn
        
        Private columnCapi As Global.System.Data.DataColumn
        
        Private columnImportoUnitario As Global.System.Data.DataColumn
        
        Private columnImponibile As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnImportoIVA As Global.System.Data.DataColumn
        
        Private columnTOTALE As Global.System.Data.DataColumn
        
        Private columnConsegnato As Global.System.Data.DataColumn
        
        Private columnDataConsegna As Global.System.Data.DataColumn
        
        Private columnNota As Global.System.Data.DataColumn
        
        Private columnNonRitirato As Global.System.Data.DataColumn
        
        Private columnDataInserimento As Global.System.Data.DataColumn
        
        Private columnOraInserimento As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnScontato As Global.System.Data.DataColumn
        
        Private columnSconto As Global.System.Data.DataColumn
        
        Private columnNewI As Global.System.Data.DataColumn
        
        Private columnNONF As Global.System.Data.DataColumn
        
        Private columnGancio As Global.System.Data.DataColumn
        
        Private columnEvidenza As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FatturaDettaglio"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdFatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdFattura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonoprezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonoprezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArticoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BolliniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBollini
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PezziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPezzi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CapiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportoUnitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoUnitario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImponibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImponibile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportoIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsegnatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsegnato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NonRitiratoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNonRitirato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataInserimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInserimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OraInserimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOraInserimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScontatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScontato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NewIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NONFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNONF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GancioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGancio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EvidenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEvidenza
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FatturaDettaglioRow
            Get
                Return CType(Me.Rows(index),FatturaDettaglioRow)
            End Get
        End Property
        
        Public Event FatturaDettaglioRowChanging As FatturaDettaglioRowChangeEventHandler
        
        Public Event FatturaDettaglioRowChanged As FatturaDettaglioRowChangeEventHandler
        
        Public Event FatturaDettaglioRowDeleting As FatturaDettaglioRowChangeEventHandler
        
        Public Event FatturaDettaglioRowDeleted As FatturaDettaglioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFatturaDettaglioRow(ByVal row As FatturaDettaglioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFatturaDettaglioRow( _
                    ByVal id As Integer,  _
                    ByVal _parentFattureRowBy_8804FF2F_0EA9_482F_8588_124E92D2DDD7_ As FattureRow,  _
                    ByVal IdArticolo As Integer,  _
                    ByVal Monoprezzo As Boolean,  _
                    ByVal Articolo As String,  _
                    ByVal Bollini As Integer,  _
                    ByVal Pezzi As Integer,  _
                    ByVal Capi As Integer,  _
                    ByVal ImportoUnitario As Double,  _
                    ByVal Imponibile As Double,  _
                    ByVal IVA As Double,  _
                    ByVal ImportoIVA As Double,  _
                    ByVal TOTALE As Double,  _
                    ByVal Consegnato As Boolean,  _
                    ByVal DataConsegna As Date,  _
                    ByVal Nota As String,  _
                    ByVal NonRitirato As Boolean,  _
                    ByVal DataInserimento As Date,  _
                    ByVal OraInserimento As Date,  _
                    ByVal Status As String,  _
                    ByVal Scontato As Boolean,  _
                    ByVal Sconto As Double,  _
                    ByVal NewI As Double,  _
                    ByVal NONF As Double,  _
                    ByVal Gancio As String,  _
                    ByVal Evidenza As Boolean) As FatturaDettaglioRow
            Dim rowFatturaDettaglioRow As FatturaDettaglioRow = CType(Me.NewRow,FatturaDettaglioRow)
            Dim columnValuesArray() As Object = New Object() {id, Nothing, IdArticolo, Monoprezzo, Articolo, Bollini, Pezzi, Capi, ImportoUnitario, Imponibile, IVA, ImportoIVA, TOTALE, Consegnato, DataConsegna, Nota, NonRitirato, DataInserimento, OraInserimento, Status, Scontato, Sconto, NewI, NONF, Gancio, Evidenza}
            If (Not (_parentFattureRowBy_8804FF2F_0EA9_482F_8588_124E92D2DDD7_) Is Nothing) Then
                columnValuesArray(1) = _parentFattureRowBy_8804FF2F_0EA9_482F_8588_124E92D2DDD7_(0)
            End If
            rowFatturaDettaglioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFatturaDettaglioRow)
            Return rowFatturaDettaglioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As FatturaDettaglioRow
            Return CType(Me.Rows.Find(New Object() {id}),FatturaDettaglioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FatturaDettaglioDataTable = CType(MyBase.Clone,FatturaDettaglioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FatturaDettaglioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnIdFattura = MyBase.Columns("IdFattura")
            Me.columnIdArticolo = MyBase.Columns("IdArticolo")
            Me.columnMonoprezzo = MyBase.Columns("Monoprezzo")
            Me.columnArticolo = MyBase.Columns("Articolo")
            Me.columnBollini = MyBase.Columns("Bollini")
            Me.columnPezzi = MyBase.Columns("Pezzi")
            Me.columnCapi = MyBase.Columns("Capi")
            Me.columnImportoUnitario = MyBase.Columns("ImportoUnitario")
            Me.columnImponibile = MyBase.Columns("Imponibile")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnImportoIVA = MyBase.Columns("ImportoIVA")
            Me.columnTOTALE = MyBase.Columns("TOTALE")
            Me.columnConsegnato = MyBase.Columns("Consegnato")
            Me.columnDataConsegna = MyBase.Columns("DataConsegna")
            Me.columnNota = MyBase.Columns("Nota")
            Me.columnNonRitirato = MyBase.Columns("NonRitirato")
            Me.columnDataInserimento = MyBase.Columns("DataInserimento")
            Me.columnOraInserimento = MyBase.Columns("OraInserimento")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnScontato = MyBase.Columns("Scontato")
            Me.columnSconto = MyBase.Columns("Sconto")
            Me.columnNewI = MyBase.Columns("NewI")
            Me.columnNONF = MyBase.Columns("NONF")
            Me.columnGancio = MyBase.Columns("Gancio")
            Me.columnEvidenza = MyBase.Columns("Evidenza")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnIdFattura = New Global.System.Data.DataColumn("IdFattura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdFattura)
            Me.columnIdArticolo = New Global.System.Data.DataColumn("IdArticolo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdArticolo)
            Me.columnMonoprezzo = New Global.System.Data.DataColumn("Monoprezzo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonoprezzo)
            Me.columnArticolo = New Global.System.Data.DataColumn("Articolo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticolo)
            Me.columnBollini = New Global.System.Data.DataColumn("Bollini", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBollini)
            Me.columnPezzi = New Global.System.Data.DataColumn("Pezzi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPezzi)
            Me.columnCapi = New Global.System.Data.DataColumn("Capi", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapi)
            Me.columnImportoUnitario = New Global.System.Data.DataColumn("ImportoUnitario", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoUnitario)
            Me.columnImponibile = New Global.System.Data.DataColumn("Imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibile)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnImportoIVA = New Global.System.Data.DataColumn("ImportoIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoIVA)
            Me.columnTOTALE = New Global.System.Data.DataColumn("TOTALE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALE)
            Me.columnConsegnato = New Global.System.Data.DataColumn("Consegnato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsegnato)
            Me.columnDataConsegna = New Global.System.Data.DataColumn("DataConsegna", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataConsegna)
            Me.columnNota = New Global.System.Data.DataColumn("Nota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota)
            Me.columnNonRitirato = New Global.System.Data.DataColumn("NonRitirato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNonRitirato)
            Me.columnDataInserimento = New Global.System.Data.DataColumn("DataInserimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInserimento)
            Me.columnOraInserimento = New Global.System.Data.DataColumn("OraInserimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOraInserimento)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnScontato = New Global.System.Data.DataColumn("Scontato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScontato)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnNewI = New Global.System.Data.DataColumn("NewI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewI)
            Me.columnNONF = New Global.System.Data.DataColumn("NONF", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNONF)
            Me.columnGancio = New Global.System.Data.DataColumn("Gancio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGancio)
            Me.columnEvidenza = New Global.System.Data.DataColumn("Evidenza", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEvidenza)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columnArticolo.MaxLength = 50
            Me.columnNota.MaxLength = 50
            Me.columnStatus.MaxLength = 1
            Me.columnGancio.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFatturaDettaglioRow() As FatturaDettaglioRow
            Return CType(Me.NewRow,FatturaDettaglioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FatturaDettaglioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FatturaDettaglioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FatturaDettaglioRowChangedEvent) Is Nothing) Then
                RaiseEvent FatturaDettaglioRowChanged(Me, New FatturaDettaglioRowChangeEvent(CType(e.Row,FatturaDettaglioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FatturaDettaglioRowChangingEvent) Is Nothing) Then
                RaiseEvent FatturaDettaglioRowChanging(Me, New FatturaDettaglioRowChangeEvent(CType(e.Row,FatturaDettaglioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FatturaDettaglioRowDeletedEvent) Is Nothing) Then
                RaiseEvent FatturaDettaglioRowDeleted(Me, New FatturaDettaglioRowChangeEvent(CType(e.Row,FatturaDettaglioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FatturaDettaglioRowDeletingEvent) Is Nothing) Then
                RaiseEvent FatturaDettaglioRowDeleting(Me, New FatturaDettaglioRowChangeEvent(CType(e.Row,FatturaDettaglioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFatturaDettaglioRow(ByVal row As FatturaDettaglioRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CaldaFen = New CaldaFen()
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
            attribute2.FixedValue = "FatturaDettaglioDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FattureDataTable
        Inherits Global.System.Data.TypedTableBase(Of FattureRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnIdCliente As Global.System.Data.DataColumn
        
        Private columnNominativo As Global.System.Data.DataColumn
        
        Private columndataFattura As Global.System.Data.DataColumn
        
        Private columnRicevutaFiscale As Global.System.Data.DataColumn
        
        Private columnNumeroXAB As Global.System.Data.DataColumn
        
        Private columnFattura As Global.System.Data.DataColumn
        
        Private columnMeseConsegna As Global.System.Data.DataColumn
        
        Private columnDataConsegna As Global.System.Data.DataColumn
        
        Private columnDataRitiro As Global.System.Data.DataColumn
        
        Private columnNumeroBolla As Global.System.Data.DataColumn
        
        Private columnMonoprezzo As Global.System.Data.DataColumn
        
        Private columnImponibile As Global.System.Data.DataColumn
        
        Private columnSconto As Global.System.Data.DataColumn
        
        Private columnTotaleScontato As Global.System.Data.DataColumn
        
        Private columnIVA As Global.System.Data.DataColumn
        
        Private columnImportoIVA As Global.System.Data.DataColumn
        
        Private columnTOTALE As Global.System.Data.DataColumn
        
        Private columnIncassato As Global.System.Data.DataColumn
        
        Private columnDataIncasso As Global.System.Data.DataColumn
        
        Private columnFatturaEmessa As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnGestione As Global.System.Data.DataColumn
        
        Private columnConsegnato As Global.System.Data.DataColumn
        
        Private columnConsParziale As Global.System.Data.DataColumn
        
        Private columnConsegnaAlCliente As Global.System.Data.DataColumn
        
        Private columnDeposito As Global.System.Data.DataColumn
        
        Private columnStagione As Global.System.Data.DataColumn
        
        Private columnDataInserimento As Global.System.Data.DataColumn
        
        Private columnOraInserimento As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnNewI As Global.System.Data.DataColumn
        
        Private columnNONB As Global.System.Data.DataColumn
        
        Private columnConsegnaData As Global.System.Data.DataColumn
        
        Private columnRistampa As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Fatture"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NominativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNominativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dataFatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndataFattura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RicevutaFiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRicevutaFiscale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroXABColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroXAB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFattura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeseConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeseConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataConsegnaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataConsegna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataRitiroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataRitiro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroBollaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroBolla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MonoprezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonoprezzo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImponibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImponibile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSconto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotaleScontatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleScontato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImportoIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportoIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IncassatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIncassato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataIncassoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataIncasso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FatturaEmessaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFatturaEmessa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GestioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGestione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsegnatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsegnato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsParzialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsParziale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsegnaAlClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsegnaAlCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StagioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStagione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataInserimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataInserimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OraInserimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOraInserimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NewIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NONBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNONB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsegnaDataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsegnaData
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RistampaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRistampa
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FattureRow
            Get
                Return CType(Me.Rows(index),FattureRow)
            End Get
        End Property
        
        Public Event FattureRowChanging As FattureRowChangeEventHandler
        
        Public Event FattureRowChanged As FattureRowChangeEventHandler
        
        Public Event FattureRowDeleting As FattureRowChangeEventHandler
        
        Public Event FattureRowDeleted As FattureRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFattureRow(ByVal row As FattureRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFattureRow( _
                    ByVal ID As Integer,  _
                    ByVal IdCliente As Integer,  _
                    ByVal Nominativo As String,  _
                    ByVal dataFattura As String,  _
                    ByVal RicevutaFiscale As Integer,  _
                    ByVal NumeroXAB As String,  _
                    ByVal Fattura As Integer,  _
                    ByVal MeseConsegna As Integer,  _
                    ByVal DataConsegna As String,  _
                    ByVal DataRitiro As String,  _
                    ByVal NumeroBolla As Double,  _
                    ByVal Monoprezzo As Boolean,  _
                    ByVal Imponibile As Double,  _
                    ByVal Sconto As Double,  _
                    ByVal TotaleScontato As Double,  _
                    ByVal IVA As Double,  _
                    ByVal ImportoIVA As Double,  _
                    ByVal TOTALE As Double,  _
                    ByVal Incassato As Boolean,  _
                    ByVal DataIncasso As String,  _
                    ByVal FatturaEmessa As Boolean,  _
                    ByVal Note As String,  _
                    ByVal Gestione As String,  _
                    ByVal Consegnato As Boolean,  _
                    ByVal ConsParziale As String,  _
                    ByVal ConsegnaAlCliente As Boolean,  _
                    ByVal Deposito As Boolean,  _
                    ByVal Stagione As String,  _
                    ByVal DataInserimento As Date,  _
                    ByVal OraInserimento As Date,  _
                    ByVal Status As String,  _
                    ByVal NewI As Double,  _
                    ByVal NONB As Double,  _
                    ByVal ConsegnaData As Date,  _
                    ByVal Ristampa As Boolean) As FattureRow
            Dim rowFattureRow As FattureRow = CType(Me.NewRow,FattureRow)
            Dim columnValuesArray() As Object = New Object() {ID, IdCliente, Nominativo, dataFattura, RicevutaFiscale, NumeroXAB, Fattura, MeseConsegna, DataConsegna, DataRitiro, NumeroBolla, Monoprezzo, Imponibile, Sconto, TotaleScontato, IVA, ImportoIVA, TOTALE, Incassato, DataIncasso, FatturaEmessa, Note, Gestione, Consegnato, ConsParziale, ConsegnaAlCliente, Deposito, Stagione, DataInserimento, OraInserimento, Status, NewI, NONB, ConsegnaData, Ristampa}
            rowFattureRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFattureRow)
            Return rowFattureRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As FattureRow
            Return CType(Me.Rows.Find(New Object() {ID}),FattureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FattureDataTable = CType(MyBase.Clone,FattureDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FattureDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnIdCliente = MyBase.Columns("IdCliente")
            Me.columnNominativo = MyBase.Columns("Nominativo")
            Me.columndataFattura = MyBase.Columns("dataFattura")
            Me.columnRicevutaFiscale = MyBase.Columns("RicevutaFiscale")
            Me.columnNumeroXAB = MyBase.Columns("NumeroXAB")
            Me.columnFattura = MyBase.Columns("Fattura")
            Me.columnMeseConsegna = MyBase.Columns("MeseConsegna")
            Me.columnDataConsegna = MyBase.Columns("DataConsegna")
            Me.columnDataRitiro = MyBase.Columns("DataRitiro")
            Me.columnNumeroBolla = MyBase.Columns("NumeroBolla")
            Me.columnMonoprezzo = MyBase.Columns("Monoprezzo")
            Me.columnImponibile = MyBase.Columns("Imponibile")
            Me.columnSconto = MyBase.Columns("Sconto")
            Me.columnTotaleScontato = MyBase.Columns("TotaleScontato")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnImportoIVA = MyBase.Columns("ImportoIVA")
            Me.columnTOTALE = MyBase.Columns("TOTALE")
            Me.columnIncassato = MyBase.Columns("Incassato")
            Me.columnDataIncasso = MyBase.Columns("DataIncasso")
            Me.columnFatturaEmessa = MyBase.Columns("FatturaEmessa")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnGestione = MyBase.Columns("Gestione")
            Me.columnConsegnato = MyBase.Columns("Consegnato")
            Me.columnConsParziale = MyBase.Columns("ConsParziale")
            Me.columnConsegnaAlCliente = MyBase.Columns("ConsegnaAlCliente")
            Me.columnDeposito = MyBase.Columns("Deposito")
            Me.columnStagione = MyBase.Columns("Stagione")
            Me.columnDataInserimento = MyBase.Columns("DataInserimento")
            Me.columnOraInserimento = MyBase.Columns("OraInserimento")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnNewI = MyBase.Columns("NewI")
            Me.columnNONB = MyBase.Columns("NONB")
            Me.columnConsegnaData = MyBase.Columns("ConsegnaData")
            Me.columnRistampa = MyBase.Columns("Ristampa")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnIdCliente = New Global.System.Data.DataColumn("IdCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdCliente)
            Me.columnNominativo = New Global.System.Data.DataColumn("Nominativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo)
            Me.columndataFattura = New Global.System.Data.DataColumn("dataFattura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndataFattura)
            Me.columnRicevutaFiscale = New Global.System.Data.DataColumn("RicevutaFiscale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRicevutaFiscale)
            Me.columnNumeroXAB = New Global.System.Data.DataColumn("NumeroXAB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroXAB)
            Me.columnFattura = New Global.System.Data.DataColumn("Fattura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFattura)
            Me.columnMeseConsegna = New Global.System.Data.DataColumn("MeseConsegna", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeseConsegna)
            Me.columnDataConsegna = New Global.System.Data.DataColumn("DataConsegna", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataConsegna)
            Me.columnDataRitiro = New Global.System.Data.DataColumn("DataRitiro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataRitiro)
            Me.columnNumeroBolla = New Global.System.Data.DataColumn("NumeroBolla", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroBolla)
            Me.columnMonoprezzo = New Global.System.Data.DataColumn("Monoprezzo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonoprezzo)
            Me.columnImponibile = New Global.System.Data.DataColumn("Imponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImponibile)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnTotaleScontato = New Global.System.Data.DataColumn("TotaleScontato", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleScontato)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnImportoIVA = New Global.System.Data.DataColumn("ImportoIVA", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportoIVA)
            Me.columnTOTALE = New Global.System.Data.DataColumn("TOTALE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALE)
            Me.columnIncassato = New Global.System.Data.DataColumn("Incassato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncassato)
            Me.columnDataIncasso = New Global.System.Data.DataColumn("DataIncasso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataIncasso)
            Me.columnFatturaEmessa = New Global.System.Data.DataColumn("FatturaEmessa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFatturaEmessa)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnGestione = New Global.System.Data.DataColumn("Gestione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGestione)
            Me.columnConsegnato = New Global.System.Data.DataColumn("Consegnato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsegnato)
            Me.columnConsParziale = New Global.System.Data.DataColumn("ConsParziale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsParziale)
            Me.columnConsegnaAlCliente = New Global.System.Data.DataColumn("ConsegnaAlCliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsegnaAlCliente)
            Me.columnDeposito = New Global.System.Data.DataColumn("Deposito", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposito)
            Me.columnStagione = New Global.System.Data.DataColumn("Stagione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStagione)
            Me.columnDataInserimento = New Global.System.Data.DataColumn("DataInserimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataInserimento)
            Me.columnOraInserimento = New Global.System.Data.DataColumn("OraInserimento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOraInserimento)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnNewI = New Global.System.Data.DataColumn("NewI", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNewI)
            Me.columnNONB = New Global.System.Data.DataColumn("NONB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNONB)
            Me.columnConsegnaData = New Global.System.Data.DataColumn("ConsegnaData", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsegnaData)
            Me.columnRistampa = New Global.System.Data.DataColumn("Ristampa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRistampa)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnNominativo.MaxLength = 50
            Me.columndataFattura.MaxLength = 12
            Me.columnNumeroXAB.MaxLength = 50
            Me.columnDataConsegna.MaxLength = 10
            Me.columnDataRitiro.MaxLength = 10
            Me.columnDataIncasso.MaxLength = 50
            Me.columnNote.MaxLength = 536870910
            Me.columnGestione.MaxLength = 4
            Me.columnConsParziale.MaxLength = 250
            Me.columnStagione.MaxLength = 50
            Me.columnStatus.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFattureRow() As FattureRow
            Return CType(Me.NewRow,FattureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FattureRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FattureRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FattureRowChangedEvent) Is Nothing) Then
                RaiseEvent FattureRowChanged(Me, New FattureRowChangeEvent(CType(e.Row,FattureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FattureRowChangingEvent) Is Nothing) Then
                RaiseEvent FattureRowChanging(Me, New FattureRowChangeEvent(CType(e.Row,FattureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FattureRowDeletedEvent) Is Nothing) Then
                RaiseEvent FattureRowDeleted(Me, New FattureRowChangeEvent(CType(e.Row,FattureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FattureRowDeletingEvent) Is Nothing) Then
                RaiseEvent FattureRowDeleting(Me, New FattureRowChangeEvent(CType(e.Row,FattureRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFattureRow(ByVal row As FattureRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CaldaFen = New CaldaFen()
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
            attribute2.FixedValue = "FattureDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FatturaDettaglioRow
        Inherits Global.System.Data.DataRow
        
        Private tableFatturaDettaglio As FatturaDettaglioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFatturaDettaglio = CType(Me.Table,FatturaDettaglioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableFatturaDettaglio.idColumn),Integer)
            End Get
            Set
                Me(Me.tableFatturaDettaglio.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdFattura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.IdFatturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdFattura' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.IdFatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdArticolo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.IdArticoloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdArticolo' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.IdArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monoprezzo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.MonoprezzoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Monoprezzo' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.MonoprezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Articolo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.ArticoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Articolo' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.ArticoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bollini() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.BolliniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bollini' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.BolliniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pezzi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.PezziColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Pezzi' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.PezziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Capi() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.CapiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Capi' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.CapiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportoUnitario() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.ImportoUnitarioColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoUnitario' nella tabella 'FatturaDettaglio' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.ImportoUnitarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.ImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imponibile' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.ImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.IVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IVA' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportoIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.ImportoIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoIVA' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.ImportoIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.TOTALEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TOTALE' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.TOTALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consegnato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.ConsegnatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Consegnato' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.ConsegnatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataConsegna() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.DataConsegnaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.DataConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nota() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.NotaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nota' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.NotaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NonRitirato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.NonRitiratoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NonRitirato' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.NonRitiratoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInserimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.DataInserimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInserimento' nella tabella 'FatturaDettaglio' è DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.DataInserimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OraInserimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.OraInserimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OraInserimento' nella tabella 'FatturaDettaglio' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.OraInserimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Status' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Scontato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.ScontatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scontato' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.ScontatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.ScontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.ScontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NewI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.NewIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NewI' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.NewIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NONF() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.NONFColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NONF' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.NONFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gancio() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.GancioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gancio' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.GancioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Evidenza() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatturaDettaglio.EvidenzaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Evidenza' nella tabella 'FatturaDettaglio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatturaDettaglio.EvidenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FattureRow() As FattureRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("{8804FF2F-0EA9-482F-8588-124E92D2DDD7}")),FattureRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("{8804FF2F-0EA9-482F-8588-124E92D2DDD7}"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdFatturaNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.IdFatturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdFatturaNull()
            Me(Me.tableFatturaDettaglio.IdFatturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdArticoloNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.IdArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdArticoloNull()
            Me(Me.tableFatturaDettaglio.IdArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonoprezzoNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.MonoprezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonoprezzoNull()
            Me(Me.tableFatturaDettaglio.MonoprezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArticoloNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.ArticoloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArticoloNull()
            Me(Me.tableFatturaDettaglio.ArticoloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBolliniNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.BolliniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBolliniNull()
            Me(Me.tableFatturaDettaglio.BolliniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPezziNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.PezziColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPezziNull()
            Me(Me.tableFatturaDettaglio.PezziColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCapiNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.CapiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCapiNull()
            Me(Me.tableFatturaDettaglio.CapiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImportoUnitarioNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.ImportoUnitarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImportoUnitarioNull()
            Me(Me.tableFatturaDettaglio.ImportoUnitarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImponibileNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.ImponibileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImponibileNull()
            Me(Me.tableFatturaDettaglio.ImponibileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableFatturaDettaglio.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImportoIVANull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.ImportoIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImportoIVANull()
            Me(Me.tableFatturaDettaglio.ImportoIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALENull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.TOTALEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALENull()
            Me(Me.tableFatturaDettaglio.TOTALEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsegnatoNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.ConsegnatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsegnatoNull()
            Me(Me.tableFatturaDettaglio.ConsegnatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.DataConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataConsegnaNull()
            Me(Me.tableFatturaDettaglio.DataConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotaNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.NotaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotaNull()
            Me(Me.tableFatturaDettaglio.NotaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNonRitiratoNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.NonRitiratoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNonRitiratoNull()
            Me(Me.tableFatturaDettaglio.NonRitiratoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInserimentoNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.DataInserimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInserimentoNull()
            Me(Me.tableFatturaDettaglio.DataInserimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOraInserimentoNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.OraInserimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOraInserimentoNull()
            Me(Me.tableFatturaDettaglio.OraInserimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableFatturaDettaglio.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScontatoNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.ScontatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScontatoNull()
            Me(Me.tableFatturaDettaglio.ScontatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScontoNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.ScontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScontoNull()
            Me(Me.tableFatturaDettaglio.ScontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNewINull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.NewIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNewINull()
            Me(Me.tableFatturaDettaglio.NewIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNONFNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.NONFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNONFNull()
            Me(Me.tableFatturaDettaglio.NONFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGancioNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.GancioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGancioNull()
            Me(Me.tableFatturaDettaglio.GancioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEvidenzaNull() As Boolean
            Return Me.IsNull(Me.tableFatturaDettaglio.EvidenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEvidenzaNull()
            Me(Me.tableFatturaDettaglio.EvidenzaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FattureRow
        Inherits Global.System.Data.DataRow
        
        Private tableFatture As FattureDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFatture = CType(Me.Table,FattureDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableFatture.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableFatture.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdCliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.IdClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IdCliente' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.IdClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nominativo() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.NominativoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nominativo' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.NominativoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dataFattura() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.dataFatturaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'dataFattura' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.dataFatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RicevutaFiscale() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.RicevutaFiscaleColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'RicevutaFiscale' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.RicevutaFiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroXAB() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.NumeroXABColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroXAB' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.NumeroXABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fattura() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.FatturaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fattura' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.FatturaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MeseConsegna() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFatture.MeseConsegnaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'MeseConsegna' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.MeseConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataConsegna() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.DataConsegnaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataConsegna' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.DataConsegnaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataRitiro() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.DataRitiroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataRitiro' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.DataRitiroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumeroBolla() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatture.NumeroBollaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroBolla' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.NumeroBollaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Monoprezzo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatture.MonoprezzoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Monoprezzo' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.MonoprezzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Imponibile() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatture.ImponibileColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Imponibile' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.ImponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sconto() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatture.ScontoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Sconto' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.ScontoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotaleScontato() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatture.TotaleScontatoColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TotaleScontato' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.TotaleScontatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatture.IVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'IVA' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImportoIVA() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatture.ImportoIVAColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ImportoIVA' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.ImportoIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatture.TOTALEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TOTALE' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.TOTALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Incassato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatture.IncassatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Incassato' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.IncassatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataIncasso() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.DataIncassoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataIncasso' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.DataIncassoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FatturaEmessa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatture.FatturaEmessaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FatturaEmessa' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.FatturaEmessaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Note' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gestione() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.GestioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Gestione' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.GestioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Consegnato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatture.ConsegnatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Consegnato' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.ConsegnatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsParziale() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.ConsParzialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConsParziale' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.ConsParzialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsegnaAlCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatture.ConsegnaAlClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConsegnaAlCliente' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.ConsegnaAlClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deposito() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatture.DepositoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Deposito' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.DepositoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stagione() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.StagioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Stagione' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.StagioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DataInserimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatture.DataInserimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataInserimento' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.DataInserimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OraInserimento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatture.OraInserimentoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OraInserimento' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.OraInserimentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableFatture.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Status' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NewI() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatture.NewIColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NewI' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.NewIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NONB() As Double
            Get
                Try 
                    Return CType(Me(Me.tableFatture.NONBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NONB' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.NONBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsegnaData() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFatture.ConsegnaDataColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ConsegnaData' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.ConsegnaDataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ristampa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFatture.RistampaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ristampa' nella tabella 'Fatture' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFatture.RistampaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdClienteNull() As Boolean
            Return Me.IsNull(Me.tableFatture.IdClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdClienteNull()
            Me(Me.tableFatture.IdClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNominativoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.NominativoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNominativoNull()
            Me(Me.tableFatture.NominativoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdataFatturaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.dataFatturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdataFatturaNull()
            Me(Me.tableFatture.dataFatturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRicevutaFiscaleNull() As Boolean
            Return Me.IsNull(Me.tableFatture.RicevutaFiscaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRicevutaFiscaleNull()
            Me(Me.tableFatture.RicevutaFiscaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroXABNull() As Boolean
            Return Me.IsNull(Me.tableFatture.NumeroXABColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroXABNull()
            Me(Me.tableFatture.NumeroXABColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatturaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.FatturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatturaNull()
            Me(Me.tableFatture.FatturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMeseConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.MeseConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMeseConsegnaNull()
            Me(Me.tableFatture.MeseConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataConsegnaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.DataConsegnaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataConsegnaNull()
            Me(Me.tableFatture.DataConsegnaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataRitiroNull() As Boolean
            Return Me.IsNull(Me.tableFatture.DataRitiroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataRitiroNull()
            Me(Me.tableFatture.DataRitiroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroBollaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.NumeroBollaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroBollaNull()
            Me(Me.tableFatture.NumeroBollaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonoprezzoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.MonoprezzoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonoprezzoNull()
            Me(Me.tableFatture.MonoprezzoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImponibileNull() As Boolean
            Return Me.IsNull(Me.tableFatture.ImponibileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImponibileNull()
            Me(Me.tableFatture.ImponibileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScontoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.ScontoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScontoNull()
            Me(Me.tableFatture.ScontoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotaleScontatoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.TotaleScontatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotaleScontatoNull()
            Me(Me.tableFatture.TotaleScontatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableFatture.IVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIVANull()
            Me(Me.tableFatture.IVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImportoIVANull() As Boolean
            Return Me.IsNull(Me.tableFatture.ImportoIVAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImportoIVANull()
            Me(Me.tableFatture.ImportoIVAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALENull() As Boolean
            Return Me.IsNull(Me.tableFatture.TOTALEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALENull()
            Me(Me.tableFatture.TOTALEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncassatoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.IncassatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncassatoNull()
            Me(Me.tableFatture.IncassatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataIncassoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.DataIncassoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataIncassoNull()
            Me(Me.tableFatture.DataIncassoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatturaEmessaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.FatturaEmessaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatturaEmessaNull()
            Me(Me.tableFatture.FatturaEmessaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNoteNull() As Boolean
            Return Me.IsNull(Me.tableFatture.NoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNoteNull()
            Me(Me.tableFatture.NoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGestioneNull() As Boolean
            Return Me.IsNull(Me.tableFatture.GestioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGestioneNull()
            Me(Me.tableFatture.GestioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsegnatoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.ConsegnatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsegnatoNull()
            Me(Me.tableFatture.ConsegnatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsParzialeNull() As Boolean
            Return Me.IsNull(Me.tableFatture.ConsParzialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsParzialeNull()
            Me(Me.tableFatture.ConsParzialeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsegnaAlClienteNull() As Boolean
            Return Me.IsNull(Me.tableFatture.ConsegnaAlClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsegnaAlClienteNull()
            Me(Me.tableFatture.ConsegnaAlClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepositoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.DepositoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepositoNull()
            Me(Me.tableFatture.DepositoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStagioneNull() As Boolean
            Return Me.IsNull(Me.tableFatture.StagioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStagioneNull()
            Me(Me.tableFatture.StagioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDataInserimentoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.DataInserimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDataInserimentoNull()
            Me(Me.tableFatture.DataInserimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOraInserimentoNull() As Boolean
            Return Me.IsNull(Me.tableFatture.OraInserimentoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOraInserimentoNull()
            Me(Me.tableFatture.OraInserimentoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableFatture.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableFatture.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNewINull() As Boolean
            Return Me.IsNull(Me.tableFatture.NewIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNewINull()
            Me(Me.tableFatture.NewIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNONBNull() As Boolean
            Return Me.IsNull(Me.tableFatture.NONBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNONBNull()
            Me(Me.tableFatture.NONBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsegnaDataNull() As Boolean
            Return Me.IsNull(Me.tableFatture.ConsegnaDataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsegnaDataNull()
            Me(Me.tableFatture.ConsegnaDataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRistampaNull() As Boolean
            Return Me.IsNull(Me.tableFatture.RistampaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRistampaNull()
            Me(Me.tableFatture.RistampaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetFatturaDettaglioRows() As FatturaDettaglioRow()
            If (Me.Table.ChildRelations("{8804FF2F-0EA9-482F-8588-124E92D2DDD7}") Is Nothing) Then
                Return New FatturaDettaglioRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("{8804FF2F-0EA9-482F-8588-124E92D2DDD7}")),FatturaDettaglioRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FatturaDettaglioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FatturaDettaglioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FatturaDettaglioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FatturaDettaglioRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class FattureRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FattureRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As FattureRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As FattureRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
