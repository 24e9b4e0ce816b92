'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ChillerDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ChillerDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletblPage1_chiller As tblPage1_chillerDataTable
    
    Private tabletbl_lingua As tbl_linguaDataTable
    
    Private tabletbl_FattoriConverisoneOlio As tbl_FattoriConverisoneOlioDataTable
    
    Private tabletbl_TipoOlio As tbl_TipoOlioDataTable
    
    Private tabletbl_puntiOlio As tbl_puntiOlioDataTable
    
    Private tabletbl_caratteristiche_olio As tbl_caratteristiche_olioDataTable
    
    Private tabletbl_PerditeOlio As tbl_PerditeOlioDataTable
    
    Private tableQ_chillerToOpzioni As Q_chillerToOpzioniDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblPage1_chiller")) Is Nothing) Then
                MyBase.Tables.Add(New tblPage1_chillerDataTable(ds.Tables("tblPage1_chiller")))
            End If
            If (Not (ds.Tables("tbl_lingua")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_linguaDataTable(ds.Tables("tbl_lingua")))
            End If
            If (Not (ds.Tables("tbl_FattoriConverisoneOlio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_FattoriConverisoneOlioDataTable(ds.Tables("tbl_FattoriConverisoneOlio")))
            End If
            If (Not (ds.Tables("tbl_TipoOlio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TipoOlioDataTable(ds.Tables("tbl_TipoOlio")))
            End If
            If (Not (ds.Tables("tbl_puntiOlio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_puntiOlioDataTable(ds.Tables("tbl_puntiOlio")))
            End If
            If (Not (ds.Tables("tbl_caratteristiche_olio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_caratteristiche_olioDataTable(ds.Tables("tbl_caratteristiche_olio")))
            End If
            If (Not (ds.Tables("tbl_PerditeOlio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_PerditeOlioDataTable(ds.Tables("tbl_PerditeOlio")))
            End If
            If (Not (ds.Tables("Q_chillerToOpzioni")) Is Nothing) Then
                MyBase.Tables.Add(New Q_chillerToOpzioniDataTable(ds.Tables("Q_chillerToOpzioni")))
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
    Public ReadOnly Property tblPage1_chiller() As tblPage1_chillerDataTable
        Get
            Return Me.tabletblPage1_chiller
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_lingua() As tbl_linguaDataTable
        Get
            Return Me.tabletbl_lingua
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_FattoriConverisoneOlio() As tbl_FattoriConverisoneOlioDataTable
        Get
            Return Me.tabletbl_FattoriConverisoneOlio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_TipoOlio() As tbl_TipoOlioDataTable
        Get
            Return Me.tabletbl_TipoOlio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_puntiOlio() As tbl_puntiOlioDataTable
        Get
            Return Me.tabletbl_puntiOlio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_caratteristiche_olio() As tbl_caratteristiche_olioDataTable
        Get
            Return Me.tabletbl_caratteristiche_olio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tbl_PerditeOlio() As tbl_PerditeOlioDataTable
        Get
            Return Me.tabletbl_PerditeOlio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_chillerToOpzioni() As Q_chillerToOpzioniDataTable
        Get
            Return Me.tableQ_chillerToOpzioni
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
        Dim cln As ChillerDataSet = CType(MyBase.Clone,ChillerDataSet)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblPage1_chiller")) Is Nothing) Then
                MyBase.Tables.Add(New tblPage1_chillerDataTable(ds.Tables("tblPage1_chiller")))
            End If
            If (Not (ds.Tables("tbl_lingua")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_linguaDataTable(ds.Tables("tbl_lingua")))
            End If
            If (Not (ds.Tables("tbl_FattoriConverisoneOlio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_FattoriConverisoneOlioDataTable(ds.Tables("tbl_FattoriConverisoneOlio")))
            End If
            If (Not (ds.Tables("tbl_TipoOlio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_TipoOlioDataTable(ds.Tables("tbl_TipoOlio")))
            End If
            If (Not (ds.Tables("tbl_puntiOlio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_puntiOlioDataTable(ds.Tables("tbl_puntiOlio")))
            End If
            If (Not (ds.Tables("tbl_caratteristiche_olio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_caratteristiche_olioDataTable(ds.Tables("tbl_caratteristiche_olio")))
            End If
            If (Not (ds.Tables("tbl_PerditeOlio")) Is Nothing) Then
                MyBase.Tables.Add(New tbl_PerditeOlioDataTable(ds.Tables("tbl_PerditeOlio")))
            End If
            If (Not (ds.Tables("Q_chillerToOpzioni")) Is Nothing) Then
                MyBase.Tables.Add(New Q_chillerToOpzioniDataTable(ds.Tables("Q_chillerToOpzioni")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tabletblPage1_chiller = CType(MyBase.Tables("tblPage1_chiller"),tblPage1_chillerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblPage1_chiller) Is Nothing) Then
                Me.tabletblPage1_chiller.InitVars
            End If
        End If
        Me.tabletbl_lingua = CType(MyBase.Tables("tbl_lingua"),tbl_linguaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_lingua) Is Nothing) Then
                Me.tabletbl_lingua.InitVars
            End If
        End If
        Me.tabletbl_FattoriConverisoneOlio = CType(MyBase.Tables("tbl_FattoriConverisoneOlio"),tbl_FattoriConverisoneOlioDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_FattoriConverisoneOlio) Is Nothing) Then
                Me.tabletbl_FattoriConverisoneOlio.InitVars
            End If
        End If
        Me.tabletbl_TipoOlio = CType(MyBase.Tables("tbl_TipoOlio"),tbl_TipoOlioDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_TipoOlio) Is Nothing) Then
                Me.tabletbl_TipoOlio.InitVars
            End If
        End If
        Me.tabletbl_puntiOlio = CType(MyBase.Tables("tbl_puntiOlio"),tbl_puntiOlioDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_puntiOlio) Is Nothing) Then
                Me.tabletbl_puntiOlio.InitVars
            End If
        End If
        Me.tabletbl_caratteristiche_olio = CType(MyBase.Tables("tbl_caratteristiche_olio"),tbl_caratteristiche_olioDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_caratteristiche_olio) Is Nothing) Then
                Me.tabletbl_caratteristiche_olio.InitVars
            End If
        End If
        Me.tabletbl_PerditeOlio = CType(MyBase.Tables("tbl_PerditeOlio"),tbl_PerditeOlioDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletbl_PerditeOlio) Is Nothing) Then
                Me.tabletbl_PerditeOlio.InitVars
            End If
        End If
        Me.tableQ_chillerToOpzioni = CType(MyBase.Tables("Q_chillerToOpzioni"),Q_chillerToOpzioniDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQ_chillerToOpzioni) Is Nothing) Then
                Me.tableQ_chillerToOpzioni.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ChillerDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ChillerDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblPage1_chiller = New tblPage1_chillerDataTable()
        MyBase.Tables.Add(Me.tabletblPage1_chiller)
        Me.tabletbl_lingua = New tbl_linguaDataTable()
        MyBase.Tables.Add(Me.tabletbl_lingua)
        Me.tabletbl_FattoriConverisoneOlio = New tbl_FattoriConverisoneOlioDataTable()
        MyBase.Tables.Add(Me.tabletbl_FattoriConverisoneOlio)
        Me.tabletbl_TipoOlio = New tbl_TipoOlioDataTable()
        MyBase.Tables.Add(Me.tabletbl_TipoOlio)
        Me.tabletbl_puntiOlio = New tbl_puntiOlioDataTable()
        MyBase.Tables.Add(Me.tabletbl_puntiOlio)
        Me.tabletbl_caratteristiche_olio = New tbl_caratteristiche_olioDataTable()
        MyBase.Tables.Add(Me.tabletbl_caratteristiche_olio)
        Me.tabletbl_PerditeOlio = New tbl_PerditeOlioDataTable()
        MyBase.Tables.Add(Me.tabletbl_PerditeOlio)
        Me.tableQ_chillerToOpzioni = New Q_chillerToOpzioniDataTable()
        MyBase.Tables.Add(Me.tableQ_chillerToOpzioni)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetblPage1_chiller() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_lingua() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_FattoriConverisoneOlio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_TipoOlio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_puntiOlio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_caratteristiche_olio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializetbl_PerditeOlio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeQ_chillerToOpzioni() As Boolean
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
        Dim ds As ChillerDataSet = New ChillerDataSet()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblPage1_chillerDataTable
        Inherits Global.System.Data.TypedTableBase(Of tblPage1_chillerRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnModello As Global.System.Data.DataColumn
        
        Private columnFamiglia As Global.System.Data.DataColumn
        
        Private columnDataValue As Global.System.Data.DataColumn
        
        Private columnindice As Global.System.Data.DataColumn
        
        Private columnResaFrigorifera_kW As Global.System.Data.DataColumn
        
        Private columnPotenzaAssorbitaCompressore_kW As Global.System.Data.DataColumn
        
        Private columnAlimentazioneElettrica As Global.System.Data.DataColumn
        
        Private columnFrequenza As Global.System.Data.DataColumn
        
        Private columnClasseProtezioneElettrica As Global.System.Data.DataColumn
        
        Private columnTipoRefrigerante As Global.System.Data.DataColumn
        
        Private columnfiltro As Global.System.Data.DataColumn
        
        Private columnCompressori As Global.System.Data.DataColumn
        
        Private columnCircuiti As Global.System.Data.DataColumn
        
        Private columnFluidoAlCondensatore As Global.System.Data.DataColumn
        
        Private columnLivelloSonoro As Global.System.Data.DataColumn
        
        Private columnPressMax As Global.System.Data.DataColumn
        
        Private columnlarghezza As Global.System.Data.DataColumn
        
        Private columnprofondita As Global.System.Data.DataColumn
        
        Private columnaltezza As Global.System.Data.DataColumn
        
        Private columnpeso As Global.System.Data.DataColumn
        
        Private columnPrevalenzaDisponibile As Global.System.Data.DataColumn
        
        Private columnPrevalenzaDisponibile1_5 As Global.System.Data.DataColumn
        
        Private columnPrevalenzaDisponibile5 As Global.System.Data.DataColumn
        
        Private columnPerditeDiCarico As Global.System.Data.DataColumn
        
        Private columnPortataNominale As Global.System.Data.DataColumn
        
        Private columnobsoleto As Global.System.Data.DataColumn
        
        Private columnTipoCalcolo As Global.System.Data.DataColumn
        
        Private columnNumeroModello As Global.System.Data.DataColumn
        
        Private columntAmbMax As Global.System.Data.DataColumn
        
        Private columnA_50hz As Global.System.Data.DataColumn
        
        Private columnW_50hz As Global.System.Data.DataColumn
        
        Private columnC_50hz As Global.System.Data.DataColumn
        
        Private columnA_60hz As Global.System.Data.DataColumn
        
        Private columnW_60hz As Global.System.Data.DataColumn
        
        Private columnC_60hz As Global.System.Data.DataColumn
        
        Private columntWaterOutMax As Global.System.Data.DataColumn
        
        Private columntAmbMin_A As Global.System.Data.DataColumn
        
        Private columntAmbMin_C As Global.System.Data.DataColumn
        
        Private columntAmbMin_W As Global.System.Data.DataColumn
        
        Private columntWaterOutMin_A As Global.System.Data.DataColumn
        
        Private columntWaterOutMin_C As Global.System.Data.DataColumn
        
        Private columntWaterOutMin_W As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblPage1_chiller"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ModelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FamigliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamiglia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DataValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property indiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnindice
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPage1_chillerRowChanging As tblPage1_chillerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPage1_chillerRowChanged As tblPage1_chillerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPage1_chillerRowDeleting As tblPage1_chillerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tblPage1_chillerRowDeleted As tblPage1_chillerRowChangeEventHandler
        
    End Class
    
End Class
