' Fills groups of option controls on the part number form from the options stored for one chiller,
' and rebuilds the displayed part number as the user picks options. verifica_GruppoOpzioni binds
' database rows to controls named RadioButton plus a number, stores each control's code in a
' hashtable and attaches change handlers. Those handlers, and any option checked at load, feed
' CalculatePartNumber, which writes a code into one slot of the shared PartNumber array and joins
' slots 1 to 13 into lblPartNumber. Check boxes 46 and 47 together fill slot 13, and picking a
' pump option also looks up its available head.
Imports PdfSharp
Imports PdfSharp.Pdf
Imports PdfSharp.Drawing
Imports System.Drawing.Printing
Imports System.Windows
Partial Public Class Frm_PartNumber
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared as CheckBox despite the name; ch_CheckedChanged reads both 46 and 47 to build the
    ''' last part number segment.
    ''' </summary>
    Friend WithEvents RadioButton46 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton47 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Tested against each option's ValMin/ValMax when ambient temperature is evaluated; the lower
    ''' bound is inclusive and the upper exclusive.
    ''' </summary>
    Public MinimumAmbientTemperature As Double

    Public myfrmPrincipale As frmPrincipale

    ''' <summary>
    ''' Set only when a control numbered 11 to 15 is selected, from PrevalenzaDisponibilePompa for
    ''' that code.
    ''' </summary>
    Public prevalenzaPompaSelezionata As String

    ''' <summary>
    ''' Resets six controls starting at startIndex, then gives each visible option row matching the
    ''' filter sel to the next control in order. cb selects check boxes instead of radio buttons,
    ''' and valutaFase and valutaMinTempAmb turn on the supply-phase and ambient-temperature rules.
    ''' h receives control name to code and must not already hold those names, because Hashtable.Add
    ''' throws on a duplicate key.
    ''' </summary>
    Private Sub verifica_GruppoOpzioni(ByVal tbp As TableLayoutPanel, ByVal sel As String, ByVal startIndex As Integer, ByVal myId As Integer, ByRef h As Hashtable, Optional ByVal cb As Boolean = False, Optional ByVal valutaFase As Boolean = False, Optional ByVal valutaMinTempAmb As Boolean = False)
        Dim taO1 As New ChillerDataSetTableAdapters.Q_chillerToOpzioniTableAdapter
        Using taO1
            Dim dtO As ChillerDataSet.Q_chillerToOpzioniDataTable = taO1.GetDataByID_Chiller(myId)
            ' Clears startIndex through startIndex+5 so options from an earlier call do not stay
            ' shown; names with no matching control are skipped.
            For ii As Integer = startIndex To startIndex + 5
                Dim rb = tbp.Controls("RadioButton" & ii)
                If Not IsNothing(rb) Then
                    If cb = False Then
                        Dim o_ As RadioButton = rb
                        o_.Visible = False
                        o_.Checked = False
                    Else
                        Dim cch As CheckBox = rb
                        cch.Visible = False
                        cch.Checked = False
                    End If

                End If
            Next

            Dim listOPZ() As ChillerDataSet.Q_chillerToOpzioniRow
            listOPZ = dtO.Select(sel)
            If Not IsNothing(listOPZ) OrElse listOPZ.Count <> 0 Then
                '
                '	Valutazione opzione
                '
                Dim i_ As Integer = startIndex
                ' i_ advances only for visible rows that found a control, so hidden rows leave no
                ' gaps: with startIndex 6 and rows visible, hidden, visible, the options land on
                ' RadioButton6 and RadioButton7.
                For Each o_ As ChillerDataSet.Q_chillerToOpzioniRow In listOPZ

                    Dim rb = tbp.Controls("RadioButton" & i_)
                    If Not IsNothing(rb) Then
                        If cb = False Then
                            Dim o_rb As RadioButton = rb
                            If o_.visibile = True Then
                                o_rb.Visible = True
                                o_rb.Enabled = o_.abilitato
                                o_rb.Checked = o_.O_default
                                o_rb.Tag = o_

                                ' Forces the option on when the ambient minimum lies in [ValMin,
                                ' ValMax) and Condensation is not 2, otherwise unchecks and locks
                                ' it; with ValMin -10 and ValMax 5, a minimum of -10 checks it and
                                ' 5 does not. Options already disabled by abilitato are left
                                ' alone.
                                If valutaMinTempAmb = True Then
                                    Dim minimaData As Double = o_.ValMin
                                    Dim massimaData As Double = o_.ValMax
                                    If o_rb.Enabled = True Then
                                        If MinimumAmbientTemperature >= minimaData And MinimumAmbientTemperature < massimaData And Condensation <> 2 Then
                                            o_rb.Checked = True
                                        Else
                                            o_rb.Checked = False
                                            o_rb.Enabled = False

                                        End If
                                    End If

                                End If

                                ' The stored code is valore for ICEPW and valore1 for ICE and PCW;
                                ' other families add no entry for this control.
                                Select Case Famiglia
                                    Case "ICEPW"
                                        h.Add(o_rb.Name, o_.valore)
                                    Case "ICE", "PCW"
                                        h.Add(o_rb.Name, o_.valore1)
                                End Select

                                ' A control that starts checked updates the part number at once;
                                ' the digits of its name pick the segment, so RadioButton12 gives
                                ' 12, which CalculatePartNumber writes to PartNumber(6).
                                If o_rb.Checked Then
                                    Dim name As String = o_rb.Name.Replace("RadioButton", "")
                                    Dim nameI As Integer = CInt(name)

                                    Select Case Famiglia
                                        Case "ICEPW"
                                            CalculatePartNumber(nameI, o_.valore)
                                        Case "ICE", "PCW"
                                            CalculatePartNumber(nameI, o_.valore1)
                                        Case Else

                                    End Select
                                End If


                                ' The tooltip uses the description in the current language and
                                ' falls back to the TP_ text when that description is empty;
                                ' unknown languages use English.
                                Dim descrOpz As String = ""
                                Select Case Variabili_Pubbliche.MyLingua
                                    Case "IT"
                                        o_rb.Text = o_.OpzioneR_IT
                                        descrOpz = IIf(o_.DescrOP_IT <> "", o_.DescrOP_IT, o_.TP_IT)
                                    Case "DE"
                                        o_rb.Text = o_.OpzioneR_DE
                                        descrOpz = IIf(o_.DescrOP_DE <> "", o_.DescrOP_DE, o_.TP_DE)
                                    Case "FR"
                                        o_rb.Text = o_.OpzioneR_FR
                                        descrOpz = IIf(o_.DescrOP_FR <> "", o_.DescrOP_FR, o_.TP_FR)
                                    Case "ES"
                                        o_rb.Text = o_.OpzioneR_ES
                                        descrOpz = IIf(o_.DescrOP_ES <> "", o_.DescrOP_ES, o_.TP_ES)
                                    Case Else
                                        o_rb.Text = o_.OpzioneR_EN
                                        descrOpz = IIf(o_.DescrOP_EN <> "", o_.DescrOP_EN, o_.TP_EN)
                                End Select
                                ToolTip1.SetToolTip(o_rb, descrOpz)
                                ' Attached before the phase rule runs, so a check forced by that
                                ' rule goes through Rb_CheckedChanged and also updates the part
                                ' number.
                                AddHandler o_rb.CheckedChanged, AddressOf Rb_CheckedChanged

                                ' For 50 Hz supplies a 50 Hz option is enabled and checked and a
                                ' 60 Hz one disabled, and the reverse for 60 Hz; other phase
                                ' strings change nothing. A row flagged for both frequencies ends
                                ' checked but disabled.
                                If valutaFase = True Then 'solo nelle tab applicazioni singole
                                    Select Case fase
                                        Case "230/1/50", "400/3/50"
                                            If o_.O_50hz Then
                                                o_rb.Enabled = True
                                                o_rb.Checked = True
                                            End If
                                            If o_.O_60hz Then
                                                o_rb.Enabled = False
                                            End If
                                        Case "230/1/60", "460/3/60"
                                            If o_.O_60hz Then
                                                o_rb.Enabled = True
                                                o_rb.Checked = True
                                            End If
                                            If o_.O_50hz Then
                                                o_rb.Enabled = False
                                            End If
                                    End Select
                                End If

                                i_ += 1

                            End If


                        Else
                            ' Check boxes store valore whatever the family, take their tooltip
                            ' with no fallback and are not set from the default, so they affect
                            ' the part number only when toggled.
                            Dim cch As CheckBox = rb
                            If o_.visibile = True Then
                                cch.Visible = True
                                cch.Enabled = o_.abilitato
                                cch.Tag = o_

                                Select Case Variabili_Pubbliche.MyLingua
                                    Case "IT"
                                        cch.Text = o_.OpzioneR_IT
                                        ToolTip1.SetToolTip(cch, o_.DescrOP_IT)
                                    Case "DE"
                                        cch.Text = o_.OpzioneR_DE
                                        ToolTip1.SetToolTip(cch, o_.DescrOP_DE)
                                    Case "FR"
                                        cch.Text = o_.OpzioneR_FR
                                        ToolTip1.SetToolTip(cch, o_.DescrOP_FR)
                                    Case "ES"
                                        cch.Text = o_.OpzioneR_ES
                                        ToolTip1.SetToolTip(cch, o_.DescrOP_ES)
                                    Case Else
                                        cch.Text = o_.OpzioneR_EN
                                        ToolTip1.SetToolTip(cch, o_.DescrOP_EN)
                                End Select
                                AddHandler cch.CheckedChanged, AddressOf ch_CheckedChanged

                                i_ += 1
                                h.Add(cch.Name, o_.valore)
                            End If
                        End If
                    End If
                Next
            Else

            End If
        End Using
    End Sub

    ''' <summary>
    ''' Recomputes a segment when a radio button becomes checked; the uncheck of the previous button
    ''' is ignored, so each segment holds the last checked code. Codes are read from ht, not from
    ''' the h parameter, so only groups filled into ht are found; a missing key gives Nothing, which
    ''' Trim turns into an empty segment.
    ''' </summary>
    Private Sub Rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim rb As RadioButton = sender

        If rb.Checked Then
            Dim v_ As String = ht(rb.Name)

            Dim name As String = rb.Name.Replace("RadioButton", "")
            Dim nameI As Integer = CInt(name)

            CalculatePartNumber(nameI, ht(rb.Name))

        End If

    End Sub
    ''' <summary>
    ''' Rebuilds PartNumber(13) on every toggle by joining 46 then 47, using an empty string for an
    ''' unchecked box; with codes A and B and only 47 checked the segment is B. The call with -1
    ''' matches no group and only redraws the label.
    ''' </summary>
    Private Sub ch_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim v_ As String = ""
        Dim s(2) As String
        s(0) = ""
        s(1) = ""

        If RadioButton46.Checked Then
            v_ = ht(RadioButton46.Name)
        Else
            v_ = ""
        End If
        s(0) = v_

        If RadioButton47.Checked Then
            v_ = ht(RadioButton47.Name)
        Else
            v_ = ""
        End If
        s(1) = v_

        PartNumber(13) = s(0) & s(1)

        CalculatePartNumber(-1, "")
    End Sub
    ''' <summary>
    ''' Maps control numbers in blocks of five to segments 4 to 12, that is (name - 1) \ 5 + 4: 23
    ''' falls in 21 to 25 and fills PartNumber(8). Any other number changes no segment, and segments
    ''' 1 to 3 are only read here.
    ''' </summary>
    Private Sub CalculatePartNumber(ByVal name As Integer, ByVal value As String)


        Select Case name
            Case 1, 2, 3, 4, 5
                PartNumber(4) = Trim(value)
            Case 6, 7, 8, 9, 10
                PartNumber(5) = Trim(value)
            Case 11, 12, 13, 14, 15
                PartNumber(6) = Trim(value)
                ' The lookup gets the untrimmed value, so it must match a pump code exactly.
                prevalenzaPompaSelezionata = PrevalenzaDisponibilePompa(value, id)
            Case 16, 17, 18, 19, 20
                PartNumber(7) = Trim(value)
            Case 21, 22, 23, 24, 25
                PartNumber(8) = Trim(value)
            Case 26, 27, 28, 29, 30
                PartNumber(9) = Trim(value)
            Case 31, 32, 33, 34, 35
                PartNumber(10) = Trim(value)
            Case 36, 37, 38, 39, 40
                PartNumber(11) = Trim(value)
            Case 41, 42, 43, 44, 45
                PartNumber(12) = Trim(value)
        End Select

        ' The label is the plain concatenation of segments 1 to 13 in order; segments never set
        ' add nothing.
        Dim pn As String = ""

        For nI As Integer = 1 To 12
            pn += PartNumber(nI)
        Next

        pn += PartNumber(13)

        lblPartNumber.Text = "P/N: " & pn


    End Sub

    Private Sub cmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStampa.Click


        ' Cleared first so windows opened while the PDF is produced are not held behind this form.
        Me.TopMost = False

        creaPDFOpzioni(myfrmPrincipale, Me)


    End Sub
    Private Sub cmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdChiudi.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' Sets each control's text from the translation rows for this form and brand, in the column
    ''' named by MyLingua, turning "||" into a line break. Controls.Find searches nested containers;
    ''' a row naming no existing control throws on ctrl(0), and the empty Catch moves on to the next
    ''' row.
    ''' </summary>
    Public Sub Traduci_form()
        Dim ta1 As New ChillerDataSetTableAdapters.tbl_linguaTableAdapter
        Dim dt1 As ChillerDataSet.tbl_linguaDataTable
        dt1 = ta1.GetDataByForm(Me.Name, Variabili_Pubbliche.MyBrand)

        If Not IsNothing(dt1) Then
            For Each tbl1 As ChillerDataSet.tbl_linguaRow In dt1.Rows
                Try

                    Dim o_ As ChillerDataSet.tbl_linguaRow = tbl1
                    Dim s1 As String = o_.Item("NomeControllo")

                    Dim ctrl As Object = Controls.Find(o_.Item("NomeControllo"), True)
                    Dim ctrlName As String = ctrl(0).Name
                    ctrl(0).text = tbl1.Item(MyLingua).ToString.Replace("||", vbCrLf)
                Catch ex As Exception

                End Try
            Next
        End If
        dt1.Dispose()
        ta1.Dispose()
    End Sub

    ''' <summary>
    ''' Returns the available head text for a pump code from the chiller's page 1 row: no-pump codes
    ''' give "No Pump", each pump size reads its own column and unknown codes give "no Data". First
    ''' throws when no row exists for IdMacchina.
    ''' </summary>
    Private Function PrevalenzaDisponibilePompa(ByVal valore As String, ByVal IdMacchina As Integer) As String
        Dim ret As String = "-"
        Dim ta1 As New ChillerDataSetTableAdapters.tblPage1_chillerTableAdapter
        Dim r1 As ChillerDataSet.tblPage1_chillerRow = ta1.GetDataByID(IdMacchina).First
        Select Case valore
            Case "00", "0000"
                ret = "No Pump"
            Case "P1", "1P15"
                ret = r1.PrevalenzaDisponibile1_5
            ' These four codes share the same head column.
            Case "P3", "1P30",
                 "D3", "2P30"
                ret = r1.PrevalenzaDisponibile
            Case "P5", "1P50"
                ret = r1.PrevalenzaDisponibile5
            Case Else
                ret = "no Data"
        End Select

        ta1.Dispose()
        Return ret
    End Function

End Class
