Option Strict Off
Option Explicit On

Partial Public Class ChillerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_chillerToOpzioniDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_chillerToOpzioniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q_chillerToOpzioniRowChanged(Me, New Q_chillerToOpzioniRowChangeEvent(CType(e.Row,Q_chillerToOpzioniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q_chillerToOpzioniRowChanging(Me, New Q_chillerToOpzioniRowChangeEvent(CType(e.Row,Q_chillerToOpzioniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q_chillerToOpzioniRowDeleted(Me, New Q_chillerToOpzioniRowChangeEvent(CType(e.Row,Q_chillerToOpzioniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q_chillerToOpzioniRowDeleting(Me, New Q_chillerToOpzioniRowChangeEvent(CType(e.Row,Q_chillerToOpzioniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQ_chillerToOpzioniRow(ByVal row As Q_chillerToOpzioniRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "Q_chillerToOpzioniDataTable"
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
    Partial Public Class tblPage1_chillerRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblPage1_chiller As tblPage1_chillerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblPage1_chiller = CType(Me.Table,tblPage1_chillerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletblPage1_chiller.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletblPage1_chiller.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modello() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.ModelloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modello' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.ModelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Famiglia() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.FamigliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Famiglia' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.FamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DataValue() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.DataValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DataValue' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.DataValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property indice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.indiceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'indice' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.indiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ResaFrigorifera_kW() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.ResaFrigorifera_kWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ResaFrigorifera_kW' nella tabella 'tblPage1_chiller' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.ResaFrigorifera_kWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PotenzaAssorbitaCompressore_kW() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.PotenzaAssorbitaCompressore_kWColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PotenzaAssorbitaCompressore_kW' nella tabella 'tblPage1_chi"& _ 
                            "ller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.PotenzaAssorbitaCompressore_kWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlimentazioneElettrica() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.AlimentazioneElettricaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'AlimentazioneElettrica' nella tabella 'tblPage1_chiller' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.AlimentazioneElettricaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Frequenza() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.FrequenzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Frequenza' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.FrequenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClasseProtezioneElettrica() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.ClasseProtezioneElettricaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ClasseProtezioneElettrica' nella tabella 'tblPage1_chiller'"& _ 
                            " è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.ClasseProtezioneElettricaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoRefrigerante() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.TipoRefrigeranteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoRefrigerante' nella tabella 'tblPage1_chiller' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.TipoRefrigeranteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property filtro() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.filtroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'filtro' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.filtroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Compressori() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.CompressoriColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Compressori' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.CompressoriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Circuiti() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.CircuitiColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Circuiti' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.CircuitiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FluidoAlCondensatore() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.FluidoAlCondensatoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'FluidoAlCondensatore' nella tabella 'tblPage1_chiller' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.FluidoAlCondensatoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LivelloSonoro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.LivelloSonoroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'LivelloSonoro' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.LivelloSonoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PressMax() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.PressMaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PressMax' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.PressMaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property larghezza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.larghezzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'larghezza' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.larghezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property profondita() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.profonditaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'profondita' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.profonditaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property altezza() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.altezzaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'altezza' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.altezzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property peso() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.pesoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'peso' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.pesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrevalenzaDisponibile() As String
            Get
                If Me.IsPrevalenzaDisponibileNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblPage1_chiller.PrevalenzaDisponibileColumn),String)
                End If
            End Get
            Set
                Me(Me.tabletblPage1_chiller.PrevalenzaDisponibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrevalenzaDisponibile1_5() As String
            Get
                If Me.IsPrevalenzaDisponibile1_5Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblPage1_chiller.PrevalenzaDisponibile1_5Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblPage1_chiller.PrevalenzaDisponibile1_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrevalenzaDisponibile5() As String
            Get
                If Me.IsPrevalenzaDisponibile5Null Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tabletblPage1_chiller.PrevalenzaDisponibile5Column),String)
                End If
            End Get
            Set
                Me(Me.tabletblPage1_chiller.PrevalenzaDisponibile5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PerditeDiCarico() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.PerditeDiCaricoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PerditeDiCarico' nella tabella 'tblPage1_chiller' è DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.PerditeDiCaricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PortataNominale() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.PortataNominaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'PortataNominale' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.PortataNominaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property obsoleto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.obsoletoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'obsoleto' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.obsoletoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TipoCalcolo() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.TipoCalcoloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TipoCalcolo' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.TipoCalcoloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NumeroModello() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.NumeroModelloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'NumeroModello' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.NumeroModelloColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
