Partial Public Class ChillerDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class Q_chillerToOpzioniDataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_chillerToOpzioniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property opzioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnopzione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property visibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvisibile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property abilitatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnabilitato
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
        Public ReadOnly Property ModelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valore1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalore1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_chillerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_chiller
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_OPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_OPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ordineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnordine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GruppoOpzione_ITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGruppoOpzione_IT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpzioneR_ITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzioneR_IT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpzioneR_ENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzioneR_EN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpzioneR_FRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzioneR_FR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpzioneR_DEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzioneR_DE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OpzioneR_ESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpzioneR_ES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrOP_ITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOP_IT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrOP_ENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOP_EN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrOP_FRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOP_FR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrOP_DEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOP_DE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DescrOP_ESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrOP_ES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TP_ITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTP_IT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TP_ENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTP_EN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TP_FRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTP_FR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TP_DEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTP_DE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TP_ESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTP_ES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_50hzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_50hz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_60hzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_60hz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property O_defaultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnO_default
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ValMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValMax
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As Q_chillerToOpzioniRow
            Get
                Return CType(Me.Rows(index),Q_chillerToOpzioniRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddQ_chillerToOpzioniRow(ByVal row As Q_chillerToOpzioniRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQ_chillerToOpzioniRow( _
                    ByVal id_ROpzione As Integer,  _
                    ByVal opzione As Boolean,  _
                    ByVal visibile As Boolean,  _
                    ByVal abilitato As Boolean,  _
                    ByVal Famiglia As String,  _
                    ByVal Modello As String,  _
                    ByVal valore As String,  _
                    ByVal valore1 As String,  _
                    ByVal id_chiller As Integer,  _
                    ByVal ID_OPT As Integer,  _
                    ByVal ordine As Integer,  _
                    ByVal GruppoOpzione_IT As String,  _
                    ByVal OpzioneR_IT As String,  _
                    ByVal OpzioneR_EN As String,  _
                    ByVal OpzioneR_FR As String,  _
                    ByVal OpzioneR_DE As String,  _
                    ByVal OpzioneR_ES As String,  _
                    ByVal DescrOP_IT As String,  _
                    ByVal DescrOP_EN As String,  _
                    ByVal DescrOP_FR As String,  _
                    ByVal DescrOP_DE As String,  _
                    ByVal DescrOP_ES As String,  _
                    ByVal TP_IT As String,  _
                    ByVal TP_EN As String,  _
                    ByVal TP_FR As String,  _
                    ByVal TP_DE As String,  _
                    ByVal TP_ES As String,  _
                    ByVal O_50hz As Boolean,  _
                    ByVal O_60hz As Boolean,  _
                    ByVal O_default As Boolean,  _
                    ByVal ValMin As Double,  _
                    ByVal ValMax As Double) As Q_chillerToOpzioniRow
            Dim rowQ_chillerToOpzioniRow As Q_chillerToOpzioniRow = CType(Me.NewRow,Q_chillerToOpzioniRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, id_ROpzione, opzione, visibile, abilitato, Famiglia, Modello, valore, valore1, id_chiller, ID_OPT, ordine, GruppoOpzione_IT, OpzioneR_IT, OpzioneR_EN, OpzioneR_FR, OpzioneR_DE, OpzioneR_ES, DescrOP_IT, DescrOP_EN, DescrOP_FR, DescrOP_DE, DescrOP_ES, TP_IT, TP_EN, TP_FR, TP_DE, TP_ES, O_50hz, O_60hz, O_default, ValMin, ValMax}
            rowQ_chillerToOpzioniRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ_chillerToOpzioniRow)
            Return rowQ_chillerToOpzioniRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q_chillerToOpzioniDataTable = CType(MyBase.Clone,Q_chillerToOpzioniDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q_chillerToOpzioniDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnid_ROpzione = MyBase.Columns("id_ROpzione")
            Me.columnopzione = MyBase.Columns("opzione")
            Me.columnvisibile = MyBase.Columns("visibile")
            Me.columnabilitato = MyBase.Columns("abilitato")
            Me.columnFamiglia = MyBase.Columns("Famiglia")
            Me.columnModello = MyBase.Columns("Modello")
            Me.columnvalore = MyBase.Columns("valore")
            Me.columnvalore1 = MyBase.Columns("valore1")
            Me.columnid_chiller = MyBase.Columns("id_chiller")
            Me.columnID_OPT = MyBase.Columns("ID_OPT")
            Me.columnordine = MyBase.Columns("ordine")
            Me.columnGruppoOpzione_IT = MyBase.Columns("GruppoOpzione_IT")
            Me.columnOpzioneR_IT = MyBase.Columns("OpzioneR_IT")
            Me.columnOpzioneR_EN = MyBase.Columns("OpzioneR_EN")
            Me.columnOpzioneR_FR = MyBase.Columns("OpzioneR_FR")
            Me.columnOpzioneR_DE = MyBase.Columns("OpzioneR_DE")
            Me.columnOpzioneR_ES = MyBase.Columns("OpzioneR_ES")
            Me.columnDescrOP_IT = MyBase.Columns("DescrOP_IT")
            Me.columnDescrOP_EN = MyBase.Columns("DescrOP_EN")
            Me.columnDescrOP_FR = MyBase.Columns("DescrOP_FR")
            Me.columnDescrOP_DE = MyBase.Columns("DescrOP_DE")
            Me.columnDescrOP_ES = MyBase.Columns("DescrOP_ES")
            Me.columnTP_IT = MyBase.Columns("TP_IT")
            Me.columnTP_EN = MyBase.Columns("TP_EN")
            Me.columnTP_FR = MyBase.Columns("TP_FR")
            Me.columnTP_DE = MyBase.Columns("TP_DE")
            Me.columnTP_ES = MyBase.Columns("TP_ES")
            Me.columnO_50hz = MyBase.Columns("O_50hz")
            Me.columnO_60hz = MyBase.Columns("O_60hz")
            Me.columnO_default = MyBase.Columns("O_default")
            Me.columnValMin = MyBase.Columns("ValMin")
            Me.columnValMax = MyBase.Columns("ValMax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnid_ROpzione = New Global.System.Data.DataColumn("id_ROpzione", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_ROpzione)
            Me.columnopzione = New Global.System.Data.DataColumn("opzione", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnopzione)
            Me.columnvisibile = New Global.System.Data.DataColumn("visibile", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvisibile)
            Me.columnabilitato = New Global.System.Data.DataColumn("abilitato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnabilitato)
            Me.columnFamiglia = New Global.System.Data.DataColumn("Famiglia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamiglia)
            Me.columnModello = New Global.System.Data.DataColumn("Modello", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModello)
            Me.columnvalore = New Global.System.Data.DataColumn("valore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalore)
            Me.columnvalore1 = New Global.System.Data.DataColumn("valore1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvalore1)
            Me.columnid_chiller = New Global.System.Data.DataColumn("id_chiller", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_chiller)
            Me.columnID_OPT = New Global.System.Data.DataColumn("ID_OPT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_OPT)
            Me.columnordine = New Global.System.Data.DataColumn("ordine", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnordine)
            Me.columnGruppoOpzione_IT = New Global.System.Data.DataColumn("GruppoOpzione_IT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGruppoOpzione_IT)
            Me.columnOpzioneR_IT = New Global.System.Data.DataColumn("OpzioneR_IT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneR_IT)
            Me.columnOpzioneR_EN = New Global.System.Data.DataColumn("OpzioneR_EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneR_EN)
            Me.columnOpzioneR_FR = New Global.System.Data.DataColumn("OpzioneR_FR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneR_FR)
            Me.columnOpzioneR_DE = New Global.System.Data.DataColumn("OpzioneR_DE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneR_DE)
            Me.columnOpzioneR_ES = New Global.System.Data.DataColumn("OpzioneR_ES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpzioneR_ES)
            Me.columnDescrOP_IT = New Global.System.Data.DataColumn("DescrOP_IT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOP_IT)
            Me.columnDescrOP_EN = New Global.System.Data.DataColumn("DescrOP_EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOP_EN)
            Me.columnDescrOP_FR = New Global.System.Data.DataColumn("DescrOP_FR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOP_FR)
            Me.columnDescrOP_DE = New Global.System.Data.DataColumn("DescrOP_DE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOP_DE)
            Me.columnDescrOP_ES = New Global.System.Data.DataColumn("DescrOP_ES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrOP_ES)
            Me.columnTP_IT = New Global.System.Data.DataColumn("TP_IT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP_IT)
            Me.columnTP_EN = New Global.System.Data.DataColumn("TP_EN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP_EN)
            Me.columnTP_FR = New Global.System.Data.DataColumn("TP_FR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP_FR)
            Me.columnTP_DE = New Global.System.Data.DataColumn("TP_DE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP_DE)
            Me.columnTP_ES = New Global.System.Data.DataColumn("TP_ES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTP_ES)
            Me.columnO_50hz = New Global.System.Data.DataColumn("O_50hz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_50hz)
            Me.columnO_60hz = New Global.System.Data.DataColumn("O_60hz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_60hz)
            Me.columnO_default = New Global.System.Data.DataColumn("O_default", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO_default)
            Me.columnValMin = New Global.System.Data.DataColumn("ValMin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMin)
            Me.columnValMax = New Global.System.Data.DataColumn("ValMax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValMax)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnFamiglia.MaxLength = 255
            Me.columnModello.MaxLength = 255
            Me.columnvalore.MaxLength = 255
            Me.columnvalore1.MaxLength = 255
            Me.columnGruppoOpzione_IT.MaxLength = 255
            Me.columnOpzioneR_IT.MaxLength = 255
            Me.columnOpzioneR_EN.MaxLength = 255
            Me.columnOpzioneR_FR.MaxLength = 255
            Me.columnOpzioneR_DE.MaxLength = 255
            Me.columnOpzioneR_ES.MaxLength = 255
            Me.columnDescrOP_IT.MaxLength = 255
            Me.columnDescrOP_EN.MaxLength = 255
            Me.columnDescrOP_FR.MaxLength = 255
            Me.columnDescrOP_DE.MaxLength = 255
            Me.columnDescrOP_ES.MaxLength = 255
            Me.columnTP_IT.MaxLength = 255
            Me.columnTP_EN.MaxLength = 255
            Me.columnTP_FR.MaxLength = 255
            Me.columnTP_DE.MaxLength = 255
            Me.columnTP_ES.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewQ_chillerToOpzioniRow() As Q_chillerToOpzioniRow
            Return CType(Me.NewRow,Q_chillerToOpzioniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q_chillerToOpzioniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q_chillerToOpzioniRow)
        End Function
        
    End Class
    
End Class
