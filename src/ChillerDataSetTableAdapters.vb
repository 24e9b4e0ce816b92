Namespace ChillerDataSetTableAdapters

    ''' <summary>
    ''' The program's data: ChillerData.xml beside the program, read once into one ChillerDataSet.
    ''' Every adapter answers from it with a new table of the rows its method names.
    ''' </summary>
    Friend Module ChillerData
        ''' <summary>
        ''' Stays Nothing until the first call to Righe. After that, every adapter reads the same
        ''' loaded set for the rest of the run.
        ''' </summary>
        Private Dati As ChillerDataSet

        ''' <summary>
        ''' Copies matching rows from the data-set table whose TableName equals tabella's into
        ''' tabella, sorted by the ordine column, and returns that same tabella. Rows are appended
        ''' after any rows it already holds, and nothing is cleared here.
        ''' </summary>
        Friend Function Righe(Of T As DataTable)(ByVal tabella As T, ByVal condizione As Func(Of DataRow, Boolean), Optional ByVal ordine As String = "ID") As T
            If Dati Is Nothing Then
                Dim letto As New ChillerDataSet
                ' IgnoreSchema reads the XML into the typed set's existing tables and columns, and
                ' drops elements that match none of them.
                letto.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ChillerData.xml"), XmlReadMode.IgnoreSchema)
                ' Dati is assigned only after ReadXml returns. If reading throws, Dati stays
                ' Nothing and the next call tries the file again.
                Dati = letto
            End If
            ' A Select with no filter expression returns every row, so all filtering happens in
            ' condizione. With the default ordine "ID", rows come back in ascending ID order.
            For Each riga As DataRow In Dati.Tables(tabella.TableName).Select("", ordine)
                If condizione(riga) Then tabella.ImportRow(riga)
            Next
            Return tabella
        End Function

        ''' <summary>
        ''' Returns how many rows were added, not the table's total. For example, with svuota False,
        ''' a table holding 3 rows and 5 matches ends with 8 rows and returns 5.
        ''' </summary>
        Friend Function Riempi(Of T As DataTable)(ByVal tabella As T, ByVal svuota As Boolean, ByVal condizione As Func(Of DataRow, Boolean)) As Integer
            If svuota Then tabella.Clear()
            Dim prima As Integer = tabella.Rows.Count
            Righe(tabella, condizione)
            Return tabella.Rows.Count - prima
        End Function
    End Module

    Partial Public Class tblPage1_chillerTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Function FillBy(ByVal dataTable As ChillerDataSet.tblPage1_chillerDataTable, ByVal Famiglia As String) As Integer
            ' The Shared Equals compares boxed values, so a row matches only when its cell has the
            ' argument's type and value. A DBNull cell never equals a string or number.
            Return Riempi(dataTable, ClearBeforeFill, Function(r) Equals(r("Famiglia"), Famiglia))
        End Function

        Public Function GetData() As ChillerDataSet.tblPage1_chillerDataTable
            ' A condition that is always True copies the whole table.
            Return Righe(New ChillerDataSet.tblPage1_chillerDataTable, Function(r) True)
        End Function

        Public Function GetDataByID(ByVal ID As Integer) As ChillerDataSet.tblPage1_chillerDataTable
            Return Righe(New ChillerDataSet.tblPage1_chillerDataTable, Function(r) Equals(r("ID"), ID))
        End Function
    End Class

    Partial Public Class tbl_linguaTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Function GetDataByForm(ByVal form As String, ByVal Brand As String) As ChillerDataSet.tbl_linguaDataTable
            ' A row must match both form and Brand, so texts are chosen per form and per brand.
            Return Righe(New ChillerDataSet.tbl_linguaDataTable, Function(r) Equals(r("form"), form) AndAlso Equals(r("Brand"), Brand))
        End Function
    End Class

    Partial Public Class tbl_FattoriConverisoneOlioTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Function GetData() As ChillerDataSet.tbl_FattoriConverisoneOlioDataTable
            Return Righe(New ChillerDataSet.tbl_FattoriConverisoneOlioDataTable, Function(r) True)
        End Function
    End Class

    Partial Public Class tbl_TipoOlioTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean = True

        Public Function Fill(ByVal dataTable As ChillerDataSet.tbl_TipoOlioDataTable) As Integer
            ' With ClearBeforeFill left True, each Fill replaces the table's contents. Set to
            ' False, each Fill appends another full copy of the rows.
            Return Riempi(dataTable, ClearBeforeFill, Function(r) True)
        End Function
    End Class

    Partial Public Class tbl_puntiOlioTableAdapter
        Inherits System.ComponentModel.Component

        Public Function GetDataByTipoOlioAndMacchina(ByVal ID_TipoOlio As Integer, ByVal ID_ModelloIcepOlio As Integer) As ChillerDataSet.tbl_puntiOlioDataTable
            ' A row is returned only when both ids match.
            Return Righe(New ChillerDataSet.tbl_puntiOlioDataTable, Function(r) Equals(r("ID_TipoOlio"), ID_TipoOlio) AndAlso Equals(r("ID_ModelloIcepOlio"), ID_ModelloIcepOlio))
        End Function
    End Class

    Partial Public Class tbl_caratteristiche_olioTableAdapter
        Inherits System.ComponentModel.Component

        Public Function GetDataByTipoOlio(ByVal ID_Olio As Integer) As ChillerDataSet.tbl_caratteristiche_olioDataTable
            Return Righe(New ChillerDataSet.tbl_caratteristiche_olioDataTable, Function(r) Equals(r("ID_Olio"), ID_Olio))
        End Function
    End Class

    Partial Public Class tbl_PerditeOlioTableAdapter
        Inherits System.ComponentModel.Component

        Public Function GetData() As ChillerDataSet.tbl_PerditeOlioDataTable
            Return Righe(New ChillerDataSet.tbl_PerditeOlioDataTable, Function(r) True)
        End Function
    End Class

    Partial Public Class Q_chillerToOpzioniTableAdapter
        Inherits System.ComponentModel.Component

        Public Function GetDataByID_Chiller(ByVal id_chiller As Integer) As ChillerDataSet.Q_chillerToOpzioniDataTable
            ' Rows come back ordered by the ordine column rather than by ID.
            Return Righe(New ChillerDataSet.Q_chillerToOpzioniDataTable, Function(r) Equals(r("id_chiller"), id_chiller), "ordine")
        End Function
    End Class

    ''' <summary>
    ''' Holds the adapters the forms' designers hand it. The data is read only, so nothing is
    ''' ever updated through it.
    ''' </summary>
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            ''' <summary>
            ''' Only one update order exists, because nothing is written back to the data.
            ''' </summary>
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property tblPage1_chillerTableAdapter As tblPage1_chillerTableAdapter
        Public Property tbl_linguaTableAdapter As tbl_linguaTableAdapter
        Public Property tbl_FattoriConverisoneOlioTableAdapter As tbl_FattoriConverisoneOlioTableAdapter
        Public Property tbl_TipoOlioTableAdapter As tbl_TipoOlioTableAdapter
        Public Property tbl_puntiOlioTableAdapter As tbl_puntiOlioTableAdapter
        Public Property tbl_caratteristiche_olioTableAdapter As tbl_caratteristiche_olioTableAdapter
        Public Property tbl_PerditeOlioTableAdapter As tbl_PerditeOlioTableAdapter
    End Class

End Namespace
