Option Strict Off
Option Explicit On

Partial Public Class ChillerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_caratteristiche_olioRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_caratteristiche_olio As tbl_caratteristiche_olioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_caratteristiche_olio.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_caratteristiche_olio.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Olio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_caratteristiche_olio.ID_OlioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_Olio' nella tabella 'tbl_caratteristiche_olio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_caratteristiche_olio.ID_OlioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property temperature() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_caratteristiche_olio.temperatureColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'temperature' nella tabella 'tbl_caratteristiche_olio' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_caratteristiche_olio.temperatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Density() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_caratteristiche_olio.DensityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Density' nella tabella 'tbl_caratteristiche_olio' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_caratteristiche_olio.DensityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HeatCapacity() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_caratteristiche_olio.HeatCapacityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'HeatCapacity' nella tabella 'tbl_caratteristiche_olio' è "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_caratteristiche_olio.HeatCapacityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HeatCapacity_1() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_caratteristiche_olio.HeatCapacity_1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'HeatCapacity_1' nella tabella 'tbl_caratteristiche_olio' "& _ 
                            "è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_caratteristiche_olio.HeatCapacity_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Viscosity() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_caratteristiche_olio.ViscosityColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Viscosity' nella tabella 'tbl_caratteristiche_olio' è DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_caratteristiche_olio.ViscosityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsID_OlioNull() As Boolean
            Return Me.IsNull(Me.tabletbl_caratteristiche_olio.ID_OlioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetID_OlioNull()
            Me(Me.tabletbl_caratteristiche_olio.ID_OlioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstemperatureNull() As Boolean
            Return Me.IsNull(Me.tabletbl_caratteristiche_olio.temperatureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettemperatureNull()
            Me(Me.tabletbl_caratteristiche_olio.temperatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDensityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_caratteristiche_olio.DensityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDensityNull()
            Me(Me.tabletbl_caratteristiche_olio.DensityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHeatCapacityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_caratteristiche_olio.HeatCapacityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHeatCapacityNull()
            Me(Me.tabletbl_caratteristiche_olio.HeatCapacityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHeatCapacity_1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_caratteristiche_olio.HeatCapacity_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHeatCapacity_1Null()
            Me(Me.tabletbl_caratteristiche_olio.HeatCapacity_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsViscosityNull() As Boolean
            Return Me.IsNull(Me.tabletbl_caratteristiche_olio.ViscosityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetViscosityNull()
            Me(Me.tabletbl_caratteristiche_olio.ViscosityColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class tbl_PerditeOlioRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_PerditeOlio As tbl_PerditeOlioDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_PerditeOlio = CType(Me.Table,tbl_PerditeOlioDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_PerditeOlio.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_PerditeOlio.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_modello() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_PerditeOlio.id_modelloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id_modello' nella tabella 'tbl_PerditeOlio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_PerditeOlio.id_modelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modello() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_PerditeOlio.ModelloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modello' nella tabella 'tbl_PerditeOlio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_PerditeOlio.ModelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipoOlio() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_PerditeOlio.tipoOlioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'tipoOlio' nella tabella 'tbl_PerditeOlio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_PerditeOlio.tipoOlioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_tipoOlio() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_PerditeOlio.id_tipoOlioColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id_tipoOlio' nella tabella 'tbl_PerditeOlio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_PerditeOlio.id_tipoOlioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Portata() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_PerditeOlio.PortataColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Portata' nella tabella 'tbl_PerditeOlio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_PerditeOlio.PortataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ElevPotenza() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletbl_PerditeOlio.ElevPotenzaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ElevPotenza' nella tabella 'tbl_PerditeOlio' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_PerditeOlio.ElevPotenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_modelloNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PerditeOlio.id_modelloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_modelloNull()
            Me(Me.tabletbl_PerditeOlio.id_modelloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsModelloNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PerditeOlio.ModelloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetModelloNull()
            Me(Me.tabletbl_PerditeOlio.ModelloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IstipoOlioNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PerditeOlio.tipoOlioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SettipoOlioNull()
            Me(Me.tabletbl_PerditeOlio.tipoOlioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isid_tipoOlioNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PerditeOlio.id_tipoOlioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setid_tipoOlioNull()
            Me(Me.tabletbl_PerditeOlio.id_tipoOlioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPortataNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PerditeOlio.PortataColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPortataNull()
            Me(Me.tabletbl_PerditeOlio.PortataColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsElevPotenzaNull() As Boolean
            Return Me.IsNull(Me.tabletbl_PerditeOlio.ElevPotenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetElevPotenzaNull()
            Me(Me.tabletbl_PerditeOlio.ElevPotenzaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Q_chillerToOpzioniRow
        Inherits Global.System.Data.DataRow
        
        Private tableQ_chillerToOpzioni As Q_chillerToOpzioniDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQ_chillerToOpzioni = CType(Me.Table,Q_chillerToOpzioniDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_ROpzione() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.id_ROpzioneColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id_ROpzione' nella tabella 'Q_chillerToOpzioni' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.id_ROpzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property opzione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.opzioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'opzione' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.opzioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property visibile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.visibileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'visibile' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.visibileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property abilitato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.abilitatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'abilitato' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.abilitatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Famiglia() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.FamigliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Famiglia' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.FamigliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Modello() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.ModelloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Modello' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.ModelloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valore() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.valoreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'valore' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.valoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valore1() As String
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.valore1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'valore1' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.valore1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id_chiller() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.id_chillerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'id_chiller' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.id_chillerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_OPT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQ_chillerToOpzioni.ID_OPTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'ID_OPT' nella tabella 'Q_chillerToOpzioni' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQ_chillerToOpzioni.ID_OPTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
