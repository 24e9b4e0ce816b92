Partial Public Class ChillerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_TipoOlioDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_TipoOlioRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ChillerDataSet = New ChillerDataSet()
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
            attribute2.FixedValue = "tbl_TipoOlioDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_puntiOlioDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_puntiOlioRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnModelloIcepOlio As Global.System.Data.DataColumn
        
        Private columnID_ModelloIcepOlio As Global.System.Data.DataColumn
        
        Private columnTemperatura_Ingresso_Olio As Global.System.Data.DataColumn
        
        Private columnTemperatura_Uscita_Olio As Global.System.Data.DataColumn
        
        Private columnTemperatura_Ambiente As Global.System.Data.DataColumn
        
        Private columnTipo_olio As Global.System.Data.DataColumn
        
        Private columnID_TipoOlio As Global.System.Data.DataColumn
        
        Private columnPotenzaResa As Global.System.Data.DataColumn
        
        Private columnPotenzaAssorbita As Global.System.Data.DataColumn
        
        Private columnPotenzaAssorbitaVentilatore As Global.System.Data.DataColumn
        
        Private columnPotenzaAssorbitaCompressore As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_puntiOlio"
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
        Public ReadOnly Property ModelloIcepOlioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModelloIcepOlio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_ModelloIcepOlioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_ModelloIcepOlio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Temperatura_Ingresso_OlioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_Ingresso_Olio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Temperatura_Uscita_OlioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_Uscita_Olio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Temperatura_AmbienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperatura_Ambiente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Tipo_olioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_olio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_TipoOlioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_TipoOlio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaResaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaResa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaAssorbitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaAssorbita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaAssorbitaVentilatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaAssorbitaVentilatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaAssorbitaCompressoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaAssorbitaCompressore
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_puntiOlioRow
            Get
                Return CType(Me.Rows(index),tbl_puntiOlioRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_puntiOlioRowChanging As tbl_puntiOlioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_puntiOlioRowChanged As tbl_puntiOlioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_puntiOlioRowDeleting As tbl_puntiOlioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_puntiOlioRowDeleted As tbl_puntiOlioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl_puntiOlioRow(ByVal row As tbl_puntiOlioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_puntiOlioRow( _
                    ByVal ModelloIcepOlio As String,  _
                    ByVal ID_ModelloIcepOlio As Integer,  _
                    ByVal Temperatura_Ingresso_Olio As Double,  _
                    ByVal Temperatura_Uscita_Olio As Double,  _
                    ByVal Temperatura_Ambiente As Double,  _
                    ByVal Tipo_olio As String,  _
                    ByVal ID_TipoOlio As Integer,  _
                    ByVal PotenzaResa As Double,  _
                    ByVal PotenzaAssorbita As Double,  _
                    ByVal PotenzaAssorbitaVentilatore As Double,  _
                    ByVal PotenzaAssorbitaCompressore As Double) As tbl_puntiOlioRow
            Dim rowtbl_puntiOlioRow As tbl_puntiOlioRow = CType(Me.NewRow,tbl_puntiOlioRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ModelloIcepOlio, ID_ModelloIcepOlio, Temperatura_Ingresso_Olio, Temperatura_Uscita_Olio, Temperatura_Ambiente, Tipo_olio, ID_TipoOlio, PotenzaResa, PotenzaAssorbita, PotenzaAssorbitaVentilatore, PotenzaAssorbitaCompressore}
            rowtbl_puntiOlioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_puntiOlioRow)
            Return rowtbl_puntiOlioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_puntiOlioRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_puntiOlioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_puntiOlioDataTable = CType(MyBase.Clone,tbl_puntiOlioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_puntiOlioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnModelloIcepOlio = MyBase.Columns("ModelloIcepOlio")
            Me.columnID_ModelloIcepOlio = MyBase.Columns("ID_ModelloIcepOlio")
            Me.columnTemperatura_Ingresso_Olio = MyBase.Columns("Temperatura_Ingresso_Olio")
            Me.columnTemperatura_Uscita_Olio = MyBase.Columns("Temperatura_Uscita_Olio")
            Me.columnTemperatura_Ambiente = MyBase.Columns("Temperatura_Ambiente")
            Me.columnTipo_olio = MyBase.Columns("Tipo_olio")
            Me.columnID_TipoOlio = MyBase.Columns("ID_TipoOlio")
            Me.columnPotenzaResa = MyBase.Columns("PotenzaResa")
            Me.columnPotenzaAssorbita = MyBase.Columns("PotenzaAssorbita")
            Me.columnPotenzaAssorbitaVentilatore = MyBase.Columns("PotenzaAssorbitaVentilatore")
            Me.columnPotenzaAssorbitaCompressore = MyBase.Columns("PotenzaAssorbitaCompressore")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnModelloIcepOlio = New Global.System.Data.DataColumn("ModelloIcepOlio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModelloIcepOlio)
            Me.columnID_ModelloIcepOlio = New Global.System.Data.DataColumn("ID_ModelloIcepOlio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_ModelloIcepOlio)
            Me.columnTemperatura_Ingresso_Olio = New Global.System.Data.DataColumn("Temperatura_Ingresso_Olio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_Ingresso_Olio)
            Me.columnTemperatura_Uscita_Olio = New Global.System.Data.DataColumn("Temperatura_Uscita_Olio", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_Uscita_Olio)
            Me.columnTemperatura_Ambiente = New Global.System.Data.DataColumn("Temperatura_Ambiente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperatura_Ambiente)
            Me.columnTipo_olio = New Global.System.Data.DataColumn("Tipo_olio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_olio)
            Me.columnID_TipoOlio = New Global.System.Data.DataColumn("ID_TipoOlio", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_TipoOlio)
            Me.columnPotenzaResa = New Global.System.Data.DataColumn("PotenzaResa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaResa)
            Me.columnPotenzaAssorbita = New Global.System.Data.DataColumn("PotenzaAssorbita", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaAssorbita)
            Me.columnPotenzaAssorbitaVentilatore = New Global.System.Data.DataColumn("PotenzaAssorbitaVentilatore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaAssorbitaVentilatore)
            Me.columnPotenzaAssorbitaCompressore = New Global.System.Data.DataColumn("PotenzaAssorbitaCompressore", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPotenzaAssorbitaCompressore)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnModelloIcepOlio.MaxLength = 255
            Me.columnTipo_olio.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Newtbl_puntiOlioRow() As tbl_puntiOlioRow
            Return CType(Me.NewRow,tbl_puntiOlioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_puntiOlioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_puntiOlioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_puntiOlioRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_puntiOlioRowChanged(Me, New tbl_puntiOlioRowChangeEvent(CType(e.Row,tbl_puntiOlioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_puntiOlioRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_puntiOlioRowChanging(Me, New tbl_puntiOlioRowChangeEvent(CType(e.Row,tbl_puntiOlioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_puntiOlioRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_puntiOlioRowDeleted(Me, New tbl_puntiOlioRowChangeEvent(CType(e.Row,tbl_puntiOlioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_puntiOlioRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_puntiOlioRowDeleting(Me, New tbl_puntiOlioRowChangeEvent(CType(e.Row,tbl_puntiOlioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Removetbl_puntiOlioRow(ByVal row As tbl_puntiOlioRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
