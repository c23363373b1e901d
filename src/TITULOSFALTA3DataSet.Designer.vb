Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TITULOSFALTA3DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class TITULOSFALTA3DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTITULOSFALTA3 As TITULOSFALTA3DataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TITULOSFALTA3")) Is Nothing) Then
                MyBase.Tables.Add(New TITULOSFALTA3DataTable(ds.Tables("TITULOSFALTA3")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TITULOSFALTA3() As TITULOSFALTA3DataTable
        Get
            Return Me.tableTITULOSFALTA3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TITULOSFALTA3DataSet = CType(MyBase.Clone,TITULOSFALTA3DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("TITULOSFALTA3")) Is Nothing) Then
                MyBase.Tables.Add(New TITULOSFALTA3DataTable(ds.Tables("TITULOSFALTA3")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTITULOSFALTA3 = CType(MyBase.Tables("TITULOSFALTA3"),TITULOSFALTA3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTITULOSFALTA3) Is Nothing) Then
                Me.tableTITULOSFALTA3.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "TITULOSFALTA3DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TITULOSFALTA3DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTITULOSFALTA3 = New TITULOSFALTA3DataTable
        MyBase.Tables.Add(Me.tableTITULOSFALTA3)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTITULOSFALTA3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TITULOSFALTA3DataSet = New TITULOSFALTA3DataSet
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TITULOSFALTA3RowChangeEventHandler(ByVal sender As Object, ByVal e As TITULOSFALTA3RowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TITULOSFALTA3DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCod As Global.System.Data.DataColumn
        
        Private columnTitulo As Global.System.Data.DataColumn
        
        Private columnAutor As Global.System.Data.DataColumn
        
        Private columnnEditorial As Global.System.Data.DataColumn
        
        Private columnrEditorial As Global.System.Data.DataColumn
        
        Private columnnProv As Global.System.Data.DataColumn
        
        Private columnrProv As Global.System.Data.DataColumn
        
        Private columnnTema As Global.System.Data.DataColumn
        
        Private columnrTema As Global.System.Data.DataColumn
        
        Private columnCodSub As Global.System.Data.DataColumn
        
        Private columnPrcVta1 As Global.System.Data.DataColumn
        
        Private columnPrcComp As Global.System.Data.DataColumn
        
        Private columnISBN As Global.System.Data.DataColumn
        
        Private columnCodBarra As Global.System.Data.DataColumn
        
        Private columnFAlta As Global.System.Data.DataColumn
        
        Private columnISBNg As Global.System.Data.DataColumn
        
        Private columnModoStock As Global.System.Data.DataColumn
        
        Private columnnTipoArt As Global.System.Data.DataColumn
        
        Private columnnAdicional As Global.System.Data.DataColumn
        
        Private columndePeso As Global.System.Data.DataColumn
        
        Private columnnPaisOrigen As Global.System.Data.DataColumn
        
        Private columnFEdicion As Global.System.Data.DataColumn
        
        Private columnnEstado As Global.System.Data.DataColumn
        
        Private columnIdioma As Global.System.Data.DataColumn
        
        Private columnnParte As Global.System.Data.DataColumn
        
        Private columnrParte As Global.System.Data.DataColumn
        
        Private columnPaginas As Global.System.Data.DataColumn
        
        Private columnEncuad As Global.System.Data.DataColumn
        
        Private columnComentario As Global.System.Data.DataColumn
        
        Private columnStkMin As Global.System.Data.DataColumn
        
        Private columnFUltVta As Global.System.Data.DataColumn
        
        Private columnFeGr As Global.System.Data.DataColumn
        
        Private columnSucGr As Global.System.Data.DataColumn
        
        Private columnOpeGr As Global.System.Data.DataColumn
        
        Private columnFingreso As Global.System.Data.DataColumn
        
        Private columnnControl As Global.System.Data.DataColumn
        
        Private columnnUbi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TITULOSFALTA3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nEditorialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnEditorial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rEditorialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrEditorial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnProv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rProvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrProv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rTemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrTema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodSubColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSub
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrcVta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrcVta1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrcCompColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrcComp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodBarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodBarra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FAltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAlta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISBNgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISBNg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModoStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModoStock
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nTipoArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnTipoArt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nAdicionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnAdicional
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dePesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndePeso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nPaisOrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnPaisOrigen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FEdicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEdicion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nEstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdiomaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdioma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nParteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnParte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rParteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrParte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PaginasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaginas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EncuadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEncuad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ComentarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StkMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStkMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FUltVtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFUltVta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FeGrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFeGr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SucGrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSucGr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpeGrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpeGr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FingresoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFingreso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnControl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nUbiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnUbi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TITULOSFALTA3Row
            Get
                Return CType(Me.Rows(index),TITULOSFALTA3Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TITULOSFALTA3RowChanging As TITULOSFALTA3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TITULOSFALTA3RowChanged As TITULOSFALTA3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TITULOSFALTA3RowDeleting As TITULOSFALTA3RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event TITULOSFALTA3RowDeleted As TITULOSFALTA3RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTITULOSFALTA3Row(ByVal row As TITULOSFALTA3Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTITULOSFALTA3Row( _
                    ByVal Cod As String,  _
                    ByVal Titulo As String,  _
                    ByVal Autor As String,  _
                    ByVal nEditorial As Integer,  _
                    ByVal rEditorial As String,  _
                    ByVal nProv As Integer,  _
                    ByVal rProv As String,  _
                    ByVal nTema As Integer,  _
                    ByVal rTema As String,  _
                    ByVal CodSub As Integer,  _
                    ByVal PrcVta1 As Single,  _
                    ByVal PrcComp As Single,  _
                    ByVal ISBN As String,  _
                    ByVal CodBarra As String,  _
                    ByVal FAlta As Date,  _
                    ByVal ISBNg As String,  _
                    ByVal ModoStock As Integer,  _
                    ByVal nTipoArt As Integer,  _
                    ByVal nAdicional As Integer,  _
                    ByVal dePeso As Byte,  _
                    ByVal nPaisOrigen As Integer,  _
                    ByVal FEdicion As Date,  _
                    ByVal nEstado As Integer,  _
                    ByVal Idioma As Integer,  _
                    ByVal nParte As Integer,  _
                    ByVal rParte As String,  _
                    ByVal Paginas As Integer,  _
                    ByVal Encuad As Byte,  _
                    ByVal Comentario As String,  _
                    ByVal StkMin As Short,  _
                    ByVal FUltVta As Date,  _
                    ByVal FeGr As Date,  _
                    ByVal SucGr As Byte,  _
                    ByVal OpeGr As String,  _
                    ByVal Fingreso As Date,  _
                    ByVal nControl As Byte,  _
                    ByVal nUbi As Short) As TITULOSFALTA3Row
            Dim rowTITULOSFALTA3Row As TITULOSFALTA3Row = CType(Me.NewRow,TITULOSFALTA3Row)
            Dim columnValuesArray() As Object = New Object() {Cod, Titulo, Autor, nEditorial, rEditorial, nProv, rProv, nTema, rTema, CodSub, PrcVta1, PrcComp, ISBN, CodBarra, FAlta,  _
                    ISBNg, ModoStock, nTipoArt, nAdicional, dePeso, nPaisOrigen, FEdicion, nEstado, Idioma, nParte, rParte, Paginas, Encuad,  _
                    Comentario, StkMin, FUltVta, FeGr, SucGr, OpeGr, Fingreso, nControl, nUbi}
            rowTITULOSFALTA3Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTITULOSFALTA3Row)
            Return rowTITULOSFALTA3Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TITULOSFALTA3DataTable = CType(MyBase.Clone,TITULOSFALTA3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TITULOSFALTA3DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCod = MyBase.Columns("Cod")
            Me.columnTitulo = MyBase.Columns("Titulo")
            Me.columnAutor = MyBase.Columns("Autor")
            Me.columnnEditorial = MyBase.Columns("nEditorial")
            Me.columnrEditorial = MyBase.Columns("rEditorial")
            Me.columnnProv = MyBase.Columns("nProv")
            Me.columnrProv = MyBase.Columns("rProv")
            Me.columnnTema = MyBase.Columns("nTema")
            Me.columnrTema = MyBase.Columns("rTema")
            Me.columnCodSub = MyBase.Columns("CodSub")
            Me.columnPrcVta1 = MyBase.Columns("PrcVta1")
            Me.columnPrcComp = MyBase.Columns("PrcComp")
            Me.columnISBN = MyBase.Columns("ISBN")
            Me.columnCodBarra = MyBase.Columns("CodBarra")
            Me.columnFAlta = MyBase.Columns("FAlta")
            Me.columnISBNg = MyBase.Columns("ISBNg")
            Me.columnModoStock = MyBase.Columns("ModoStock")
            Me.columnnTipoArt = MyBase.Columns("nTipoArt")
            Me.columnnAdicional = MyBase.Columns("nAdicional")
            Me.columndePeso = MyBase.Columns("dePeso")
            Me.columnnPaisOrigen = MyBase.Columns("nPaisOrigen")
            Me.columnFEdicion = MyBase.Columns("FEdicion")
            Me.columnnEstado = MyBase.Columns("nEstado")
            Me.columnIdioma = MyBase.Columns("Idioma")
            Me.columnnParte = MyBase.Columns("nParte")
            Me.columnrParte = MyBase.Columns("rParte")
            Me.columnPaginas = MyBase.Columns("Paginas")
            Me.columnEncuad = MyBase.Columns("Encuad")
            Me.columnComentario = MyBase.Columns("Comentario")
            Me.columnStkMin = MyBase.Columns("StkMin")
            Me.columnFUltVta = MyBase.Columns("FUltVta")
            Me.columnFeGr = MyBase.Columns("FeGr")
            Me.columnSucGr = MyBase.Columns("SucGr")
            Me.columnOpeGr = MyBase.Columns("OpeGr")
            Me.columnFingreso = MyBase.Columns("Fingreso")
            Me.columnnControl = MyBase.Columns("nControl")
            Me.columnnUbi = MyBase.Columns("nUbi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCod = New Global.System.Data.DataColumn("Cod", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCod.ExtendedProperties.Add("typedName", "Cod")
            MyBase.Columns.Add(Me.columnCod)
            Me.columnTitulo = New Global.System.Data.DataColumn("Titulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnTitulo.ExtendedProperties.Add("typedName", "Titulo")
            MyBase.Columns.Add(Me.columnTitulo)
            Me.columnAutor = New Global.System.Data.DataColumn("Autor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnAutor.ExtendedProperties.Add("typedName", "Autor")
            MyBase.Columns.Add(Me.columnAutor)
            Me.columnnEditorial = New Global.System.Data.DataColumn("nEditorial", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnEditorial.ExtendedProperties.Add("typedName", "nEditorial")
            MyBase.Columns.Add(Me.columnnEditorial)
            Me.columnrEditorial = New Global.System.Data.DataColumn("rEditorial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnrEditorial.ExtendedProperties.Add("typedName", "rEditorial")
            MyBase.Columns.Add(Me.columnrEditorial)
            Me.columnnProv = New Global.System.Data.DataColumn("nProv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnProv.ExtendedProperties.Add("typedName", "nProv")
            MyBase.Columns.Add(Me.columnnProv)
            Me.columnrProv = New Global.System.Data.DataColumn("rProv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnrProv.ExtendedProperties.Add("typedName", "rProv")
            MyBase.Columns.Add(Me.columnrProv)
            Me.columnnTema = New Global.System.Data.DataColumn("nTema", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnTema.ExtendedProperties.Add("typedName", "nTema")
            MyBase.Columns.Add(Me.columnnTema)
            Me.columnrTema = New Global.System.Data.DataColumn("rTema", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnrTema.ExtendedProperties.Add("typedName", "rTema")
            MyBase.Columns.Add(Me.columnrTema)
            Me.columnCodSub = New Global.System.Data.DataColumn("CodSub", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCodSub.ExtendedProperties.Add("typedName", "CodSub")
            MyBase.Columns.Add(Me.columnCodSub)
            Me.columnPrcVta1 = New Global.System.Data.DataColumn("PrcVta1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPrcVta1.ExtendedProperties.Add("typedName", "PrcVta1")
            MyBase.Columns.Add(Me.columnPrcVta1)
            Me.columnPrcComp = New Global.System.Data.DataColumn("PrcComp", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPrcComp.ExtendedProperties.Add("typedName", "PrcComp")
            MyBase.Columns.Add(Me.columnPrcComp)
            Me.columnISBN = New Global.System.Data.DataColumn("ISBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnISBN.ExtendedProperties.Add("typedName", "ISBN")
            MyBase.Columns.Add(Me.columnISBN)
            Me.columnCodBarra = New Global.System.Data.DataColumn("CodBarra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCodBarra.ExtendedProperties.Add("typedName", "CodBarra")
            MyBase.Columns.Add(Me.columnCodBarra)
            Me.columnFAlta = New Global.System.Data.DataColumn("FAlta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFAlta.ExtendedProperties.Add("typedName", "FAlta")
            MyBase.Columns.Add(Me.columnFAlta)
            Me.columnISBNg = New Global.System.Data.DataColumn("ISBNg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnISBNg.ExtendedProperties.Add("typedName", "ISBNg")
            MyBase.Columns.Add(Me.columnISBNg)
            Me.columnModoStock = New Global.System.Data.DataColumn("ModoStock", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnModoStock.ExtendedProperties.Add("typedName", "ModoStock")
            MyBase.Columns.Add(Me.columnModoStock)
            Me.columnnTipoArt = New Global.System.Data.DataColumn("nTipoArt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnTipoArt.ExtendedProperties.Add("typedName", "nTipoArt")
            MyBase.Columns.Add(Me.columnnTipoArt)
            Me.columnnAdicional = New Global.System.Data.DataColumn("nAdicional", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnAdicional.ExtendedProperties.Add("typedName", "nAdicional")
            MyBase.Columns.Add(Me.columnnAdicional)
            Me.columndePeso = New Global.System.Data.DataColumn("dePeso", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.columndePeso.ExtendedProperties.Add("typedName", "dePeso")
            MyBase.Columns.Add(Me.columndePeso)
            Me.columnnPaisOrigen = New Global.System.Data.DataColumn("nPaisOrigen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnPaisOrigen.ExtendedProperties.Add("typedName", "nPaisOrigen")
            MyBase.Columns.Add(Me.columnnPaisOrigen)
            Me.columnFEdicion = New Global.System.Data.DataColumn("FEdicion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFEdicion.ExtendedProperties.Add("typedName", "FEdicion")
            MyBase.Columns.Add(Me.columnFEdicion)
            Me.columnnEstado = New Global.System.Data.DataColumn("nEstado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnEstado.ExtendedProperties.Add("typedName", "nEstado")
            MyBase.Columns.Add(Me.columnnEstado)
            Me.columnIdioma = New Global.System.Data.DataColumn("Idioma", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnIdioma.ExtendedProperties.Add("typedName", "Idioma")
            MyBase.Columns.Add(Me.columnIdioma)
            Me.columnnParte = New Global.System.Data.DataColumn("nParte", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnParte.ExtendedProperties.Add("typedName", "nParte")
            MyBase.Columns.Add(Me.columnnParte)
            Me.columnrParte = New Global.System.Data.DataColumn("rParte", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnrParte.ExtendedProperties.Add("typedName", "rParte")
            MyBase.Columns.Add(Me.columnrParte)
            Me.columnPaginas = New Global.System.Data.DataColumn("Paginas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.columnPaginas.ExtendedProperties.Add("typedName", "Paginas")
            MyBase.Columns.Add(Me.columnPaginas)
            Me.columnEncuad = New Global.System.Data.DataColumn("Encuad", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.columnEncuad.ExtendedProperties.Add("typedName", "Encuad")
            MyBase.Columns.Add(Me.columnEncuad)
            Me.columnComentario = New Global.System.Data.DataColumn("Comentario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnComentario.ExtendedProperties.Add("typedName", "Comentario")
            MyBase.Columns.Add(Me.columnComentario)
            Me.columnStkMin = New Global.System.Data.DataColumn("StkMin", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnStkMin.ExtendedProperties.Add("typedName", "StkMin")
            MyBase.Columns.Add(Me.columnStkMin)
            Me.columnFUltVta = New Global.System.Data.DataColumn("FUltVta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFUltVta.ExtendedProperties.Add("typedName", "FUltVta")
            MyBase.Columns.Add(Me.columnFUltVta)
            Me.columnFeGr = New Global.System.Data.DataColumn("FeGr", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFeGr.ExtendedProperties.Add("typedName", "FeGr")
            MyBase.Columns.Add(Me.columnFeGr)
            Me.columnSucGr = New Global.System.Data.DataColumn("SucGr", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.columnSucGr.ExtendedProperties.Add("typedName", "SucGr")
            MyBase.Columns.Add(Me.columnSucGr)
            Me.columnOpeGr = New Global.System.Data.DataColumn("OpeGr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnOpeGr.ExtendedProperties.Add("typedName", "OpeGr")
            MyBase.Columns.Add(Me.columnOpeGr)
            Me.columnFingreso = New Global.System.Data.DataColumn("Fingreso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.columnFingreso.ExtendedProperties.Add("typedName", "Fingreso")
            MyBase.Columns.Add(Me.columnFingreso)
            Me.columnnControl = New Global.System.Data.DataColumn("nControl", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnControl.ExtendedProperties.Add("typedName", "nControl")
            MyBase.Columns.Add(Me.columnnControl)
            Me.columnnUbi = New Global.System.Data.DataColumn("nUbi", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            Me.columnnUbi.ExtendedProperties.Add("typedName", "nUbi")
            MyBase.Columns.Add(Me.columnnUbi)
            Me.columnnEditorial.Caption = "NEditorial"
            Me.columnrEditorial.Caption = "REditorial"
            Me.columnnProv.Caption = "NProv"
            Me.columnrProv.Caption = "RProv"
            Me.columnnTema.Caption = "NTema"
            Me.columnrTema.Caption = "RTema"
            Me.columnCodSub.Caption = "Cod Sub"
            Me.columnPrcVta1.Caption = "Prc Vta1"
            Me.columnPrcComp.Caption = "Prc Comp"
            Me.columnCodBarra.Caption = "Cod Barra"
            Me.columnModoStock.Caption = "Modo Stock"
            Me.columnnTipoArt.Caption = "NTipo Art"
            Me.columnnAdicional.Caption = "NAdicional"
            Me.columndePeso.Caption = "De Peso"
            Me.columnnPaisOrigen.Caption = "NPais Origen"
            Me.columnnEstado.Caption = "NEstado"
            Me.columnnParte.Caption = "NParte"
            Me.columnrParte.Caption = "RParte"
            Me.columnStkMin.Caption = "Stk Min"
            Me.columnFUltVta.Caption = "FUlt Vta"
            Me.columnFeGr.Caption = "Fe Gr"
            Me.columnSucGr.Caption = "Suc Gr"
            Me.columnOpeGr.Caption = "Ope Gr"
            Me.columnnControl.Caption = "NControl"
            Me.columnnUbi.Caption = "NUbi"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTITULOSFALTA3Row() As TITULOSFALTA3Row
            Return CType(Me.NewRow,TITULOSFALTA3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TITULOSFALTA3Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TITULOSFALTA3Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TITULOSFALTA3RowChangedEvent) Is Nothing) Then
                RaiseEvent TITULOSFALTA3RowChanged(Me, New TITULOSFALTA3RowChangeEvent(CType(e.Row,TITULOSFALTA3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TITULOSFALTA3RowChangingEvent) Is Nothing) Then
                RaiseEvent TITULOSFALTA3RowChanging(Me, New TITULOSFALTA3RowChangeEvent(CType(e.Row,TITULOSFALTA3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TITULOSFALTA3RowDeletedEvent) Is Nothing) Then
                RaiseEvent TITULOSFALTA3RowDeleted(Me, New TITULOSFALTA3RowChangeEvent(CType(e.Row,TITULOSFALTA3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TITULOSFALTA3RowDeletingEvent) Is Nothing) Then
                RaiseEvent TITULOSFALTA3RowDeleting(Me, New TITULOSFALTA3RowChangeEvent(CType(e.Row,TITULOSFALTA3Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTITULOSFALTA3Row(ByVal row As TITULOSFALTA3Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As TITULOSFALTA3DataSet = New TITULOSFALTA3DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TITULOSFALTA3DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class TITULOSFALTA3Row
        Inherits Global.System.Data.DataRow
        
        Private tableTITULOSFALTA3 As TITULOSFALTA3DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTITULOSFALTA3 = CType(Me.Table,TITULOSFALTA3DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cod() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.CodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.CodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Titulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.TituloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titulo' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.TituloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Autor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.AutorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Autor' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.AutorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nEditorial() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nEditorialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nEditorial' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nEditorialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rEditorial() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.rEditorialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rEditorial' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.rEditorialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nProv() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nProvColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nProv' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nProvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rProv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.rProvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rProv' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.rProvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTema() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nTemaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTema' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nTemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rTema() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.rTemaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rTema' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.rTemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodSub() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.CodSubColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSub' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.CodSubColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrcVta1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.PrcVta1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrcVta1' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.PrcVta1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrcComp() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.PrcCompColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrcComp' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.PrcCompColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.ISBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISBN' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.ISBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CodBarra() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.CodBarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodBarra' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.CodBarraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FAlta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.FAltaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAlta' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.FAltaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISBNg() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.ISBNgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISBNg' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.ISBNgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ModoStock() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.ModoStockColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModoStock' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.ModoStockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nTipoArt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nTipoArtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nTipoArt' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nTipoArtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nAdicional() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nAdicionalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nAdicional' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nAdicionalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property dePeso() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.dePesoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dePeso' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.dePesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nPaisOrigen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nPaisOrigenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nPaisOrigen' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nPaisOrigenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FEdicion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.FEdicionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEdicion' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.FEdicionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nEstado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nEstadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nEstado' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nEstadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Idioma() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.IdiomaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Idioma' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.IdiomaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nParte() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nParteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nParte' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nParteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property rParte() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.rParteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rParte' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.rParteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Paginas() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.PaginasColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paginas' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.PaginasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Encuad() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.EncuadColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Encuad' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.EncuadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Comentario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.ComentarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.ComentarioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property StkMin() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.StkMinColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StkMin' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.StkMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FUltVta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.FUltVtaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FUltVta' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.FUltVtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FeGr() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.FeGrColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FeGr' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.FeGrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SucGr() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.SucGrColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SucGr' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.SucGrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpeGr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.OpeGrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpeGr' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.OpeGrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fingreso() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.FingresoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fingreso' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.FingresoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nControl() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nControlColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nControl' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nControlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nUbi() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTITULOSFALTA3.nUbiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nUbi' in table 'TITULOSFALTA3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTITULOSFALTA3.nUbiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.CodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodNull()
            Me(Me.tableTITULOSFALTA3.CodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTituloNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.TituloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTituloNull()
            Me(Me.tableTITULOSFALTA3.TituloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAutorNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.AutorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAutorNull()
            Me(Me.tableTITULOSFALTA3.AutorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnEditorialNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nEditorialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnEditorialNull()
            Me(Me.tableTITULOSFALTA3.nEditorialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrEditorialNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.rEditorialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrEditorialNull()
            Me(Me.tableTITULOSFALTA3.rEditorialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnProvNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nProvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnProvNull()
            Me(Me.tableTITULOSFALTA3.nProvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrProvNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.rProvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrProvNull()
            Me(Me.tableTITULOSFALTA3.rProvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTemaNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nTemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTemaNull()
            Me(Me.tableTITULOSFALTA3.nTemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrTemaNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.rTemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrTemaNull()
            Me(Me.tableTITULOSFALTA3.rTemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodSubNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.CodSubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodSubNull()
            Me(Me.tableTITULOSFALTA3.CodSubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrcVta1Null() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.PrcVta1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrcVta1Null()
            Me(Me.tableTITULOSFALTA3.PrcVta1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrcCompNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.PrcCompColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPrcCompNull()
            Me(Me.tableTITULOSFALTA3.PrcCompColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsISBNNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.ISBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetISBNNull()
            Me(Me.tableTITULOSFALTA3.ISBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCodBarraNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.CodBarraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCodBarraNull()
            Me(Me.tableTITULOSFALTA3.CodBarraColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFAltaNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.FAltaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFAltaNull()
            Me(Me.tableTITULOSFALTA3.FAltaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsISBNgNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.ISBNgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetISBNgNull()
            Me(Me.tableTITULOSFALTA3.ISBNgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModoStockNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.ModoStockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModoStockNull()
            Me(Me.tableTITULOSFALTA3.ModoStockColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnTipoArtNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nTipoArtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnTipoArtNull()
            Me(Me.tableTITULOSFALTA3.nTipoArtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnAdicionalNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nAdicionalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnAdicionalNull()
            Me(Me.tableTITULOSFALTA3.nAdicionalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdePesoNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.dePesoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdePesoNull()
            Me(Me.tableTITULOSFALTA3.dePesoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnPaisOrigenNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nPaisOrigenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnPaisOrigenNull()
            Me(Me.tableTITULOSFALTA3.nPaisOrigenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFEdicionNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.FEdicionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFEdicionNull()
            Me(Me.tableTITULOSFALTA3.FEdicionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnEstadoNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nEstadoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnEstadoNull()
            Me(Me.tableTITULOSFALTA3.nEstadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIdiomaNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.IdiomaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIdiomaNull()
            Me(Me.tableTITULOSFALTA3.IdiomaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnParteNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nParteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnParteNull()
            Me(Me.tableTITULOSFALTA3.nParteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsrParteNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.rParteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetrParteNull()
            Me(Me.tableTITULOSFALTA3.rParteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPaginasNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.PaginasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPaginasNull()
            Me(Me.tableTITULOSFALTA3.PaginasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEncuadNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.EncuadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEncuadNull()
            Me(Me.tableTITULOSFALTA3.EncuadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsComentarioNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.ComentarioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetComentarioNull()
            Me(Me.tableTITULOSFALTA3.ComentarioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsStkMinNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.StkMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetStkMinNull()
            Me(Me.tableTITULOSFALTA3.StkMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFUltVtaNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.FUltVtaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFUltVtaNull()
            Me(Me.tableTITULOSFALTA3.FUltVtaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFeGrNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.FeGrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFeGrNull()
            Me(Me.tableTITULOSFALTA3.FeGrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSucGrNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.SucGrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSucGrNull()
            Me(Me.tableTITULOSFALTA3.SucGrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOpeGrNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.OpeGrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetOpeGrNull()
            Me(Me.tableTITULOSFALTA3.OpeGrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFingresoNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.FingresoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFingresoNull()
            Me(Me.tableTITULOSFALTA3.FingresoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnControlNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nControlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnControlNull()
            Me(Me.tableTITULOSFALTA3.nControlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsnUbiNull() As Boolean
            Return Me.IsNull(Me.tableTITULOSFALTA3.nUbiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetnUbiNull()
            Me(Me.tableTITULOSFALTA3.nUbiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class TITULOSFALTA3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TITULOSFALTA3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As TITULOSFALTA3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As TITULOSFALTA3Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
