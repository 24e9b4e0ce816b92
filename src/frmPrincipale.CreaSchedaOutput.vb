' Builds the output sheet and keeps the capacity and flow entry boxes in step, all on the form's
' shared state. CreaSchedaOutput_1 fills ChillerGridOutput with a fixed set of label and unit rows
' read from MyHashTable. The two Leave handlers recompute one MaskEdBox from the other through the
' conversion and calculation routines. OrdinaChiller then reads MaskEdBox_1 as the required
' capacity to filter, score and sort MyListOfChiller. The last box edited is recorded in Inserita.
Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Clears the grid and MyChlList, then writes 32 rows: column 0 is a label from key "rowN" and
    ''' column 1 a unit from key "rowN" plus the unit suffix. Row indexes are hard-coded, so every
    ''' branch must add exactly one row before the next indexed write, or later writes land on the
    ''' wrong row or go out of range.
    ''' </summary>
    Sub CreaSchedaOutput_1(ByVal auto As Boolean)
        Dim k As Integer
        Dim Q As DataGridViewRow
        Dim uT, uP As String

        ' The suffix picks the unit set for column 1; for example, with optFarenheit checked, row
        ' 5 reads key "row5UM2" instead of "row5UM1".
        uT = "UM1"
        If optFarenheit.Checked = True Then
            uT = "UM2"
        End If


        With Me.ChillerGridOutput

            .Rows.Clear()

            MyChlList.Clear()

            k = 0

            .Rows.Add()


            .Rows(0).Cells(0).Value = MyHashTable.Item("row1")
            .Rows(0).Cells(1).Value = MyHashTable.Item("row1" & uT)
            .Rows.Add()
            .Rows(1).Cells(0).Value = MyHashTable.Item("row2")
            .Rows(1).Cells(1).Value = MyHashTable.Item("row2" & uT)

            ' With RB_Oil checked, row 2's label comes from lblOilFlowAutomatico.Text rather than
            ' the table, and row 3 uses the "-O" label key while its unit key stays shared.
            If RB_Oil.Checked = True Then

                .Rows.Add()
                .Rows(2).Cells(0).Value = Me.lblOilFlowAutomatico.Text
                .Rows(2).Cells(1).Value = MyHashTable.Item("row3" & uT)
            Else
                .Rows.Add()
                .Rows(2).Cells(0).Value = MyHashTable.Item("row3")
                .Rows(2).Cells(1).Value = MyHashTable.Item("row3" & uT)
            End If

            If RB_Oil.Checked = True Then

                .Rows.Add()
                .Rows(3).Cells(0).Value = MyHashTable.Item("row4-O")
                .Rows(3).Cells(1).Value = MyHashTable.Item("row4" & uT)

            Else
                .Rows.Add()
                .Rows(3).Cells(0).Value = MyHashTable.Item("row4")
                .Rows(3).Cells(1).Value = MyHashTable.Item("row4" & uT)
            End If


            .Rows.Add()
            .Rows(4).Cells(0).Value = MyHashTable.Item("row5")
            .Rows(4).Cells(1).Value = MyHashTable.Item("row5" & uT)
            .Rows.Add()
            .Rows(5).Cells(0).Value = MyHashTable.Item("row6")
            .Rows(5).Cells(1).Value = MyHashTable.Item("row6" & uT)
            ' Rows 6 and 7 take both label and unit from branch-specific keys, for example
            ' "row7-OUM1" for oil or "row7-WUM1" otherwise.
            If RB_Oil.Checked = True Then

                .Rows.Add()
                .Rows(6).Cells(0).Value = MyHashTable.Item("row7-O")
                .Rows(6).Cells(1).Value = MyHashTable.Item("row7-O" & uT)
                .Rows.Add()
                .Rows(7).Cells(0).Value = MyHashTable.Item("row8-O")
                .Rows(7).Cells(1).Value = MyHashTable.Item("row8-O" & uT)

            Else

                .Rows.Add()
                .Rows(6).Cells(0).Value = MyHashTable.Item("row7-W")
                .Rows(6).Cells(1).Value = MyHashTable.Item("row7-W" & uT)
                .Rows.Add()
                .Rows(7).Cells(0).Value = MyHashTable.Item("row8-W")
                .Rows(7).Cells(1).Value = MyHashTable.Item("row8-W" & uT)

            End If


            .Rows.Add()
            .Rows(8).Cells(0).Value = MyHashTable.Item("row9")
            .Rows(8).Cells(1).Value = myHashTable.Item("row9" & uT)
            .Rows.Add()
            .Rows(9).Cells(0).Value = MyHashTable.Item("row10")
            .Rows(9).Cells(1).Value = MyHashTable.Item("row10" & uT)

            .Rows.Add()
            .Rows(10).Cells(0).Value = MyHashTable.Item("row11")
            .Rows(10).Cells(1).Value = MyHashTable.Item("row11" & uT)
            .Rows.Add()
            .Rows(11).Cells(0).Value = MyHashTable.Item("row12")
            .Rows(11).Cells(1).Value = MyHashTable.Item("row12" & uT)
            .Rows.Add()
            .Rows(12).Cells(0).Value = MyHashTable.Item("row13")
            .Rows(12).Cells(1).Value = MyHashTable.Item("row13" & uT)
            .Rows.Add()
            .Rows(13).Cells(0).Value = MyHashTable.Item("row14")
            .Rows(13).Cells(1).Value = myHashTable.Item("row14" & uT)
            .Rows.Add()
            .Rows(14).Cells(0).Value = MyHashTable.Item("row15")
            .Rows(14).Cells(1).Value = MyHashTable.Item("row15" & uT)
            .Rows.Add()
            .Rows(15).Cells(0).Value = MyHashTable.Item("row16")
            .Rows(15).Cells(1).Value = MyHashTable.Item("row16" & uT)
            ' Hidden rows are still added so that every later hard-coded index stays valid.
            .Rows(15).Visible = False

            .Rows.Add()
            .Rows(16).Cells(0).Value = MyHashTable.Item("row17")
            .Rows(16).Cells(1).Value = MyHashTable.Item("row17" & uT)
            .Rows.Add()
            .Rows(17).Cells(0).Value = MyHashTable.Item("row18")
            .Rows(17).Cells(1).Value = MyHashTable.Item("row18" & uT)
            .Rows.Add()
            .Rows(18).Cells(0).Value = MyHashTable.Item("row19")
            .Rows(18).Cells(1).Value = MyHashTable.Item("row19" & uT)
            .Rows.Add()
            .Rows(19).Cells(0).Value = MyHashTable.Item("row20")
            .Rows(19).Cells(1).Value = MyHashTable.Item("row20" & uT)
            .Rows.Add()
            .Rows(20).Cells(0).Value = MyHashTable.Item("row21")
            .Rows(20).Cells(1).Value = MyHashTable.Item("row21" & uT)
            .Rows.Add()
            .Rows(21).Cells(0).Value = MyHashTable.Item("row22")
            .Rows(21).Cells(1).Value = MyHashTable.Item("row22" & uT)
            .Rows.Add()
            .Rows(22).Cells(0).Value = MyHashTable.Item("row23")
            .Rows(22).Cells(1).Value = MyHashTable.Item("row23" & uT)
            .Rows.Add()
            .Rows(23).Cells(0).Value = MyHashTable.Item("row24")
            .Rows(23).Cells(1).Value = MyHashTable.Item("row24" & uT)
            .Rows.Add()
            .Rows(24).Cells(0).Value = MyHashTable.Item("row25")
            .Rows(24).Cells(1).Value = MyHashTable.Item("row25" & uT)
            .Rows.Add()
            .Rows(25).Cells(0).Value = MyHashTable.Item("row26")
            .Rows(25).Cells(1).Value = MyHashTable.Item("row26" & uT)

            .Rows.Add()
            .Rows(26).Cells(0).Value = MyHashTable.Item("row27")
            .Rows(26).Cells(1).Value = MyHashTable.Item("row27" & uT)
            .Rows(26).Visible = False

            .Rows.Add()
            .Rows(27).Cells(0).Value = MyHashTable.Item("row28")
            .Rows(27).Cells(1).Value = MyHashTable.Item("row28" & uT)
            .Rows(27).Visible = False

            .Rows.Add()
            .Rows(28).Cells(0).Value = MyHashTable.Item("row29")
            .Rows(28).Cells(1).Value = MyHashTable.Item("row29" & uT)
            .Rows(28).Visible = False

            .Rows.Add()
            .Rows(29).Cells(0).Value = MyHashTable.Item("row30")
            .Rows(29).Cells(1).Value = MyHashTable.Item("row30" & uT)
            .Rows(29).Visible = False

            .Rows.Add()
            ' The last two rows have no unit entry in the table and show a fixed "-" instead.
            .Rows(30).Cells(0).Value = MyHashTable.Item("Opzioni")
            .Rows(30).Cells(1).Value = "-"
            .Rows.Add()
            .Rows(31).Cells(0).Value = "ID"
            .Rows(31).Cells(1).Value = "-"


            ' Cambia l'unità di misura della pressione 
            uP = ""
            Dim uDPW, uDPW1, uRes As String
            uRes = ""

            ' Values 0 to 2 share kPa; a preseserc outside 0 to 4 leaves uP empty and Udeltapi and
            ' Udeltapi1 at whatever they held before.
            Select Case preseserc
                Case 0, 1, 2
                    uP = "kPa"
                    Udeltapi = uP
                    Udeltapi1 = uP
                    uDPW = uP
                Case 3
                    uP = "psig"
                    Udeltapi = uP
                    Udeltapi1 = uP
                    uDPW = uP
                Case 4
                    uP = "mmHg"
                    Udeltapi = uP
                    Udeltapi1 = uP
                    uDPW = uP
            End Select


            ' Only fouling values 0, 1 and 2 set a unit; any other value leaves uRes empty.
            If fouling = 0 Then uRes = "m" & Chr(178) & "h" & "°C/kcal"
            If fouling = 1 Then uRes = "ft" & Chr(178) & "h" & "°F/Btu"
            If fouling = 2 Then uRes = "m" & Chr(178) & "°C/Watt"

        End With

    End Sub


    Private Sub MaskEdBox_11_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskEdBox_11.Leave
        MaskedBox_LostFocus()
    End Sub


    ''' <summary>
    ''' Refreshes the stored box values before conversion and again after writing MaskEdBox_1, so
    ''' the stored state includes the computed capacity. Negative results are clamped to 0, and the
    ''' rest are rounded to 2 places, for example 12.3456 becomes 12.35.
    ''' </summary>
    Private Sub MaskedBox_LostFocus()
        MemorizzaMaskEdBox()
        ConvertiDatiInput()

        Potenza_Prevista = Calcola_Potenza()
        MaskEdBox_1.Text = Math.Round(IIf(Potenza_Prevista > 0, Potenza_Prevista, 0), 2)
        ' Records which box was last derived, so code that reads Inserita knows which one the user
        ' did not type.
        Inserita = "Portata"
        MemorizzaMaskEdBox()
    End Sub

    ''' <summary>
    ''' Mirror of MaskedBox_LostFocus: the capacity box drives the flow box, with the same clamping,
    ''' rounding and double store.
    ''' </summary>
    Private Sub MaskEdBox_1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaskEdBox_1.Leave
        MemorizzaMaskEdBox()
        ConvertiDatiInput()
        Portata_Prevista = Calcola_Portata()
        MaskEdBox_11.Text = Math.Round(IIf(Portata_Prevista > 0, Portata_Prevista, 0), 2)
        Inserita = "Potenza"
        MemorizzaMaskEdBox()
    End Sub

    Sub OrdinaChiller()

        Dim unChiller As CHILLER
        Dim pow As Double = 1
        Dim t1 As Double = TAMB_minima
        Dim t2 As Double = TOUT


' Removing an item inside For Each invalidates the enumerator, so each removal jumps back and
' rescans from the start. A chiller survives only if both its minimums are at or below TAMB_minima
' and TOUT.
Fine:
        For Each unChiller In MyListOfChiller
            If unChiller.T_amb_minima > t1 Or unChiller.T_WOut_minima > t2 Then
                MyListOfChiller.Remove(unChiller)
                GoTo Fine
            End If
        Next

        Dim k As Integer

        ' Applies only to automatic selection with optVentilatoriCentrifughi checked, and drops
        ' the listed IDs using the same restart pattern. The counter stops the restarts after 50
        ' removals, leaving any remaining listed IDs in place.
        If optSelezioneAutomatica.Checked = True And optVentilatoriCentrifughi.Checked = True Then
            k = 0
MyProc:
            For Each unChiller In MyListOfChiller
                Select Case unChiller.ID
                    Case 17, 63, 64, 65, 66, 67, 68, 69, 70
                        MyListOfChiller.Remove(unChiller)
                        k = k + 1
                        If k = 50 Then GoTo FINE_MyProc
                        GoTo MyProc
                End Select
            Next

        End If
FINE_MyProc:

        For Each unChiller In MyListOfChiller
            'scartoPotenza
            With unChiller

                pow = 1


                ' Every chiller gets the same required capacity from MaskEdBox_1; CDbl throws if
                ' the box text is not numeric.
                .ResaFrigoriferaRichiesta = CDbl(MaskEdBox_1.Text)

                If .ResaFrigoriferaRichiesta > 0 Then
                    ' HLS models are scored on 99% of their rated capacity.
                    If unChiller.Gamma = "HLS" Then pow = 0.99

                    ' The result is a signed percentage gap against the requirement. For example,
                    ' required 100 and ResaFrigorifera_kW 110 give 10 normally, or 8.9 for HLS
                    ' (110 × 0.99 = 108.9). When the requirement is 0 or less, both gap fields
                    ' keep their earlier values, which also avoids dividing by zero.
                    .scartoPotenza = (-.ResaFrigoriferaRichiesta + (.ResaFrigorifera_kW * pow)) / .ResaFrigoriferaRichiesta * 100
                    .scartoPotenzaAssoluto = Math.Abs(.scartoPotenza)
                End If

            End With

        Next


        ' Sorting uses CHILLER's default comparison; with chb_OrdinaModello checked, the list
        ' keeps its loaded order minus any removals.
        If chb_OrdinaModello.Checked = False Then
            MyListOfChiller.Sort()
        End If


        ' An empty list after filtering shows a critical message built from language entries 62
        ' and 66, with entry 67 as the title.
        If MyListOfChiller.Count = 0 Then
            MsgBox(lingue.LL(62) + lingue.LL(66), vbCritical, lingue.LL(67))
        End If


    End Sub

End Class
