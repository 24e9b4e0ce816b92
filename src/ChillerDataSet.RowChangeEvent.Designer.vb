Option Strict Off
Option Explicit On

Partial Public Class ChillerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblPage1_chillerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ResaFrigorifera_kWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResaFrigorifera_kW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PotenzaAssorbitaCompressore_kWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPotenzaAssorbitaCompressore_kW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlimentazioneElettricaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlimentazioneElettrica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FrequenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrequenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ClasseProtezioneElettricaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClasseProtezioneElettrica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoRefrigeranteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoRefrigerante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property filtroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfiltro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CompressoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompressori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CircuitiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCircuiti
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FluidoAlCondensatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFluidoAlCondensatore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LivelloSonoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLivelloSonoro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PressMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPressMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property larghezzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlarghezza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property profonditaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprofondita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property altezzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaltezza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpeso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrevalenzaDisponibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrevalenzaDisponibile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrevalenzaDisponibile1_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrevalenzaDisponibile1_5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrevalenzaDisponibile5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrevalenzaDisponibile5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PerditeDiCaricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerditeDiCarico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PortataNominaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPortataNominale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property obsoletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobsoleto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoCalcoloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCalcolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumeroModelloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroModello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tAmbMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntAmbMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_50hzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_50hz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W_50hzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW_50hz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_50hzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_50hz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A_60hzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnA_60hz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property W_60hzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnW_60hz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_60hzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_60hz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tWaterOutMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntWaterOutMax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tAmbMin_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntAmbMin_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tAmbMin_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntAmbMin_C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tAmbMin_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntAmbMin_W
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tWaterOutMin_AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntWaterOutMin_A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tWaterOutMin_CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntWaterOutMin_C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tWaterOutMin_WColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntWaterOutMin_W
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblPage1_chillerRow
            Get
                Return CType(Me.Rows(index),tblPage1_chillerRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnModello = MyBase.Columns("Modello")
            Me.columnFamiglia = MyBase.Columns("Famiglia")
            Me.columnDataValue = MyBase.Columns("DataValue")
            Me.columnindice = MyBase.Columns("indice")
            Me.columnResaFrigorifera_kW = MyBase.Columns("ResaFrigorifera_kW")
            Me.columnPotenzaAssorbitaCompressore_kW = MyBase.Columns("PotenzaAssorbitaCompressore_kW")
            Me.columnAlimentazioneElettrica = MyBase.Columns("AlimentazioneElettrica")
            Me.columnFrequenza = MyBase.Columns("Frequenza")
            Me.columnClasseProtezioneElettrica = MyBase.Columns("ClasseProtezioneElettrica")
            Me.columnTipoRefrigerante = MyBase.Columns("TipoRefrigerante")
            Me.columnfiltro = MyBase.Columns("filtro")
            Me.columnCompressori = MyBase.Columns("Compressori")
            Me.columnCircuiti = MyBase.Columns("Circuiti")
            Me.columnFluidoAlCondensatore = MyBase.Columns("FluidoAlCondensatore")
            Me.columnLivelloSonoro = MyBase.Columns("LivelloSonoro")
            Me.columnPressMax = MyBase.Columns("PressMax")
            Me.columnlarghezza = MyBase.Columns("larghezza")
            Me.columnprofondita = MyBase.Columns("profondita")
            Me.columnaltezza = MyBase.Columns("altezza")
            Me.columnpeso = MyBase.Columns("peso")
            Me.columnPrevalenzaDisponibile = MyBase.Columns("PrevalenzaDisponibile")
            Me.columnPrevalenzaDisponibile1_5 = MyBase.Columns("PrevalenzaDisponibile1_5")
            Me.columnPrevalenzaDisponibile5 = MyBase.Columns("PrevalenzaDisponibile5")
            Me.columnPerditeDiCarico = MyBase.Columns("PerditeDiCarico")
            Me.columnPortataNominale = MyBase.Columns("PortataNominale")
            Me.columnobsoleto = MyBase.Columns("obsoleto")
            Me.columnTipoCalcolo = MyBase.Columns("TipoCalcolo")
            Me.columnNumeroModello = MyBase.Columns("NumeroModello")
            Me.columntAmbMax = MyBase.Columns("tAmbMax")
            Me.columnA_50hz = MyBase.Columns("A_50hz")
            Me.columnW_50hz = MyBase.Columns("W_50hz")
            Me.columnC_50hz = MyBase.Columns("C_50hz")
            Me.columnA_60hz = MyBase.Columns("A_60hz")
            Me.columnW_60hz = MyBase.Columns("W_60hz")
            Me.columnC_60hz = MyBase.Columns("C_60hz")
            Me.columntWaterOutMax = MyBase.Columns("tWaterOutMax")
            Me.columntAmbMin_A = MyBase.Columns("tAmbMin_A")
            Me.columntAmbMin_C = MyBase.Columns("tAmbMin_C")
            Me.columntAmbMin_W = MyBase.Columns("tAmbMin_W")
            Me.columntWaterOutMin_A = MyBase.Columns("tWaterOutMin_A")
            Me.columntWaterOutMin_C = MyBase.Columns("tWaterOutMin_C")
            Me.columntWaterOutMin_W = MyBase.Columns("tWaterOutMin_W")
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tblPage1_chillerRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tAmbMin_A() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.tAmbMin_AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tAmbMin_A' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.tAmbMin_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tAmbMin_C() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.tAmbMin_CColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tAmbMin_C' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.tAmbMin_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tAmbMin_W() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.tAmbMin_WColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tAmbMin_W' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.tAmbMin_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tWaterOutMin_A() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.tWaterOutMin_AColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tWaterOutMin_A' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.tWaterOutMin_AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tWaterOutMin_C() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.tWaterOutMin_CColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tWaterOutMin_C' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.tWaterOutMin_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tWaterOutMin_W() As Single
            Get
                Try 
                    Return CType(Me(Me.tabletblPage1_chiller.tWaterOutMin_WColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tWaterOutMin_W' nella tabella 'tblPage1_chiller' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblPage1_chiller.tWaterOutMin_WColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrevalenzaDisponibileNull() As Boolean
            Return Me.IsNull(Me.tabletblPage1_chiller.PrevalenzaDisponibileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrevalenzaDisponibile1_5Null() As Boolean
            Return Me.IsNull(Me.tabletblPage1_chiller.PrevalenzaDisponibile1_5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPrevalenzaDisponibile5Null() As Boolean
            Return Me.IsNull(Me.tabletblPage1_chiller.PrevalenzaDisponibile5Column)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_linguaRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_lingua As tbl_linguaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_lingua = CType(Me.Table,tbl_linguaDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_FattoriConverisoneOlioRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_FattoriConverisoneOlio As tbl_FattoriConverisoneOlioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_FattoriConverisoneOlio = CType(Me.Table,tbl_FattoriConverisoneOlioDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_TipoOlioRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_TipoOlio As tbl_TipoOlioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_TipoOlio = CType(Me.Table,tbl_TipoOlioDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_puntiOlioRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_puntiOlio As tbl_puntiOlioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_puntiOlio = CType(Me.Table,tbl_puntiOlioDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_caratteristiche_olioRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_caratteristiche_olio = CType(Me.Table,tbl_caratteristiche_olioDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q_chillerToOpzioniRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpzioneR_IT() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.OpzioneR_ITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneR_IT' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.OpzioneR_ITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpzioneR_EN() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.OpzioneR_ENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneR_EN' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.OpzioneR_ENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpzioneR_FR() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.OpzioneR_FRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneR_FR' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.OpzioneR_FRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpzioneR_DE() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.OpzioneR_DEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneR_DE' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.OpzioneR_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OpzioneR_ES() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.OpzioneR_ESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'OpzioneR_ES' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.OpzioneR_ESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrOP_IT() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.DescrOP_ITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOP_IT' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.DescrOP_ITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrOP_EN() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.DescrOP_ENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOP_EN' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.DescrOP_ENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrOP_FR() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.DescrOP_FRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOP_FR' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.DescrOP_FRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrOP_DE() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.DescrOP_DEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOP_DE' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.DescrOP_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DescrOP_ES() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.DescrOP_ESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'DescrOP_ES' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.DescrOP_ESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TP_IT() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.TP_ITColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TP_IT' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.TP_ITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TP_EN() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.TP_ENColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TP_EN' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.TP_ENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TP_FR() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.TP_FRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TP_FR' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.TP_FRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TP_DE() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.TP_DEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TP_DE' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.TP_DEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TP_ES() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.TP_ESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'TP_ES' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.TP_ESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_50hz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.O_50hzColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'O_50hz' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.O_50hzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_60hz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.O_60hzColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'O_60hz' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.O_60hzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O_default() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.O_defaultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'O_default' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.O_defaultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValMin() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.ValMinColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValMin' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.ValMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ValMax() As Double
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.ValMaxColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ValMax' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.ValMaxColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tblPage1_chillerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblPage1_chillerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tblPage1_chillerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tblPage1_chillerRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tblPage1_chillerRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPage1_chillerRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tbl_linguaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_linguaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tbl_linguaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tbl_linguaRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_linguaRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_linguaRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tbl_FattoriConverisoneOlioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_FattoriConverisoneOlioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tbl_FattoriConverisoneOlioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tbl_FattoriConverisoneOlioRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_FattoriConverisoneOlioRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_FattoriConverisoneOlioRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tbl_TipoOlioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_TipoOlioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tbl_TipoOlioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tbl_TipoOlioRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_TipoOlioRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_TipoOlioRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tbl_puntiOlioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_puntiOlioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tbl_puntiOlioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tbl_puntiOlioRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_puntiOlioRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_puntiOlioRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tbl_caratteristiche_olioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_caratteristiche_olioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tbl_caratteristiche_olioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tbl_caratteristiche_olioRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_caratteristiche_olioRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_caratteristiche_olioRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class tbl_PerditeOlioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_PerditeOlioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As tbl_PerditeOlioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As tbl_PerditeOlioRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl_PerditeOlioRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_PerditeOlioRowChangeEvent)
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Q_chillerToOpzioniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Q_chillerToOpzioniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Q_chillerToOpzioniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Q_chillerToOpzioniRow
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Q_chillerToOpzioniRowChangeEventHandler(ByVal sender As Object, ByVal e As Q_chillerToOpzioniRowChangeEvent)
    
End Class
