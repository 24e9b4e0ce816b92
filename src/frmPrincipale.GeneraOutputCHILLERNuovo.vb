' Fills the chiller output grid with one column per chiller from MyListOfChiller, up to the count
' typed in txtChillerInOutput (default 3). Each value goes into a fixed row index from 0 to 31, so
' the grid's rows must already exist before this runs. Form options control the output: Fahrenheit
' switches the capacity factor and the temperature rows, and other options hide rows that do not
' apply. Some CHILLER fields (Modello, AlimentazioneElettrica, selezionato) are changed in place,
' so any later code that reads the list sees the rewritten values.
Imports System.Data.OleDb
Imports PdfSharp
Imports PdfSharp.Drawing
Imports PdfSharp.Pdf
Imports System.Resources
Imports System.ComponentModel
Imports System.Drawing.Printing

Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form

#Region "GENERAZIONE_TABLE"
    Private Sub GeneraOutputCHILLERNuovo()

        ' k is a per-chiller multiplier. It is reset to 1 for each chiller and set again between
        ' rows 2 and 3, because HLS units use one factor for capacity and power and another for
        ' pressure drop.
        Dim k As Double = 1

        Dim tb = Me.ChillerGridOutput

        ' Conv_Btu is a shared field that multiplies the capacity rows 0 and 4. A value of 1
        ' leaves them in kW.
        If optFarenheit.Checked = True Then
            Conv_Btu = 56.86902722
        Else
            Conv_Btu = 1
        End If


        ChillerGridOutput.SelectionMode = DataGridViewSelectionMode.CellSelect
        Dim i As Integer = 0

        ' Non-numeric text throws inside CInt, and the empty Catch then keeps 3, so "abc" shows
        ' three columns. A value of 0 exits before any column is added. A negative value never
        ' equals i, so every chiller is shown.
        Dim nchT As Integer = 3
        Try
            nchT = CInt(txtChillerInOutput.Text)

        Catch ex As Exception

        End Try

        For Each ch As CHILLER In MyListOfChiller
            k = 1

            ' The check runs before the column is added, so the grid gets exactly nchT columns, or
            ' fewer if the list is shorter.
            If i = nchT Then
                Exit For
            End If

            ' These model renames overwrite ch.Modello on the list object itself, not just the
            ' header text.
            If ch.Modello = "ICE 029" Then ch.Modello = "ICEP 030 - W"
            If ch.Modello = "ICE 039" Then ch.Modello = "ICEP 040 - W"
            If ch.Modello = "ICE 046" Then ch.Modello = "ICEP 050 - W"
            If ch.Modello = "ICE 057" Then ch.Modello = "ICEP 060 - W"

            Dim Modello As String = ch.Modello & FINALE

            ' Add returns the new column's index. Every cell below is addressed by n, not by i, so
            ' any existing label columns are skipped.
            Dim n As Integer = ChillerGridOutput.Columns.Add("Chiller" & i, Modello)
            With ChillerGridOutput.Columns(n)
                .SortMode = DataGridViewColumnSortMode.NotSortable
                .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                .ReadOnly = False
            End With

            ' For HLS units, capacity and absorbed power are reduced by 1%, so 100 kW shows as
            ' 99.0.
            If ch.Gamma = "HLS" Then k = 0.99

            With ChillerGridOutput
                ' The *100/100 cancels out, so Format alone rounds the value to one decimal.
                .Rows(0).Cells(n).Value = Format((ch.ResaFrigorifera_kW * k * 100 * Conv_Btu) / 100, "###0.0")
                .Rows(1).Cells(n).Value = Format((ch.PotenzaAssorbitaCompressore_kW * k * 100) / 100, "###0.0")
                .Rows(2).Cells(n).Value = Format(((ch.PortataAcqua_m3_h * 100) / 100), "###0.00")

                k = 1
                ' For HLS units, water pressure drop is raised by 5%, so 40 shows as 42.0.
                If ch.Gamma = "HLS" Then k = 1.05

                .Rows(3).Cells(n).Value = Format(((ch.PerditeDiCaricoAcqua * k * 100) / 100), "###0.0")
                ' A zero requested capacity or flow means none was entered, so "-" is shown
                ' instead of 0.0.
                If Val(ch.ResaFrigoriferaRichiesta) <> 0 Then
                    .Rows(4).Cells(n).Value = Format(((ch.ResaFrigoriferaRichiesta * 100 * Conv_Btu) / 100), "###0.0")
                Else
                    .Rows(4).Cells(n).Value = "-"
                End If
                If Val(ch.PortataRichiesta) <> 0 Then
                    .Rows(5).Cells(n).Value = Format(((ch.PortataRichiesta * 100) / 100), "##0.0")
                Else
                    .Rows(5).Cells(n).Value = "-"
                End If
                .Rows(6).Cells(n).Value = Format(((ch.TempIngressoAcqua * 100) / 100), "##0.0")
                .Rows(7).Cells(n).Value = Format(((ch.TempUscitaAcqua * 100) / 100), "##0.0")
                .Rows(8).Cells(n).Value = Format(((ch.TemperaturaAmbiente * 100) / 100), "##0.0")
                .Rows(9).Cells(n).Value = Format(((ch.TemperaturaAmbienteMin * 100) / 100), "##0.0")
                .Rows(10).Cells(n).Value = Format(((ch.PercentualeDiGlicole * 10) / 10), "##0.0")

                .Rows(11).Cells(n).Value = ch.FluidoRaffreddamentoAlCondensatore

                If opt60Hz.Checked = True Then
                    ' Replace changes every occurrence of the substring in the stored supply text,
                    ' so "400/3/50" becomes "460/3/60" on the object.
                    ch.AlimentazioneElettrica = ch.AlimentazioneElettrica.Replace("50", "60")
                    ch.AlimentazioneElettrica = ch.AlimentazioneElettrica.Replace("400", "460")
                End If

                .Rows(12).Cells(n).Value = ch.AlimentazioneElettrica

                .Rows(13).Cells(n).Value = ch.NumeroCompressori & " / " & ch.NumeroCircuiti
                .Rows(14).Cells(n).Value = ch.LivelloPressioneAcustica
                .Rows(15).Cells(n).Value = ch.PrevalenzaPompa
                .Rows(15).Visible = False
                .Rows(16).Cells(n).Value = ch.PressioneDiProgetto

                ' With the oil option on, the design pressure just written is replaced by a fixed
                ' 10.
                If RB_Oil.Checked = True Then
                    .Rows(16).Cells(n).Value = 10
                End If
                .Rows(17).Cells(n).Value = ch.PortataVentilatoreCentrifugo

                .Rows(18).Cells(n).Value = Format((ch.TempAcquaIngressoCondensatore) / 1, "##0.0")
                .Rows(19).Cells(n).Value = Format((ch.TempCondensazione) / 1, "##0.0")
                ' Only condenser flow is scaled, by dividing by 1000. The other /1 divisions only
                ' pass the value to Format.
                .Rows(20).Cells(n).Value = Format((ch.PortataAcquaAlCondensatore_m3_h) / 1000, "##0.0")
                .Rows(21).Cells(n).Value = Format((ch.PerditeDiCaricoAlCondensatore) / 1, "##0.0")
                .Rows(22).Cells(n).Value = Format((ch.FoulingFactor) / 1, "##0.00000")
                .Rows(23).Cells(n).Value = Format((ch.TempAcquaUscitaCondensatore) / 1, "##0.0")

                ' These rows were first written in Celsius above and are overwritten with
                ' converted values when Fahrenheit is selected.
                If optFarenheit.Checked Then
                    .Rows(6).Cells(n).Value = Format(Converti_C_F(ch.TempIngressoAcqua * 100 / 100), "##0.0")
                    .Rows(6).Cells(n).Value = Format(Converti_C_F(ch.TempIngressoAcqua * 100 / 100), "##0.0")
                    .Rows(7).Cells(n).Value = Format(Converti_C_F(ch.TempUscitaAcqua * 100 / 100), "##0.0")
                    .Rows(8).Cells(n).Value = Format(Converti_C_F(ch.TemperaturaAmbiente * 100 / 100), "##0.0")
                    .Rows(9).Cells(n).Value = Format(Converti_C_F(ch.TemperaturaAmbienteMin * 100 / 100), "##0.0")
                    .Rows(18).Cells(n).Value = Format(Converti_C_F(ch.TempAcquaIngressoCondensatore / 1), "##0.0")
                    .Rows(19).Cells(n).Value = Format(Converti_C_F(ch.TempCondensazione / 1), "##0.0")
                    .Rows(23).Cells(n).Value = Format(Converti_C_F(ch.TempAcquaUscitaCondensatore / 1), "##0.0")
                End If

                ' Visibility applies to the whole row, so it is set again for each column with the
                ' same result.
                .Rows(4).Visible = optSelezioneAutomatica.Checked
                .Rows(5).Visible = optSelezioneAutomatica.Checked
                .Rows(17).Visible = optVentilatoriCentrifughi.Checked

                .Rows(18).Visible = OptCondensazioneAcqua.Checked
                .Rows(19).Visible = OptCondensazioneAcqua.Checked
                .Rows(20).Visible = OptCondensazioneAcqua.Checked
                .Rows(21).Visible = OptCondensazioneAcqua.Checked
                .Rows(22).Visible = OptCondensazioneAcqua.Checked
                .Rows(23).Visible = OptCondensazioneAcqua.Checked

                ' scartoPotenza is held as a percentage. Dividing by 100 undoes the ×100 that the
                ' "%" format applies, so 5 shows as "5.00 %". A value of zero or below is shown
                ' white on red.
                .Rows(24).Cells(n).Value = Format((ch.scartoPotenza / 100), "##0.00 %")
                If ch.scartoPotenza > 0 Then
                    .Rows(24).Cells(n).Style.BackColor = Color.LightGreen
                Else
                    .Rows(24).Cells(n).Style.BackColor = Color.Red
                    .Rows(24).Cells(n).Style.ForeColor = Color.White
                End If

                .Rows(24).Visible = optSelezioneAutomatica.Checked

                Dim b As Boolean = False
                ' The cell in row 25 is replaced with a checkbox that starts checked, and
                ' ch.selezionato is set to match, so every chiller shown starts out selected.
                Dim cb As New DataGridViewCheckBoxCell(False)
                .Rows(25).Cells(n).ValueType = GetType(Boolean)
                .Rows(25).Cells(n) = cb
                .Rows(25).Cells(n).Value = True

                ch.selezionato = True

                ' Only rows 0–24 are locked. The checkbox row and rows 26 onward stay editable
                ' because the column was created with ReadOnly False.
                For e = 0 To 24
                    .Rows(e).Cells(n).ReadOnly = True
                Next
                .Rows(26).Cells(n).Value = ch.Larghezza
                .Rows(27).Cells(n).Value = ch.Profondità
                .Rows(28).Cells(n).Value = ch.Altezza
                .Rows(29).Cells(n).Value = ch.Peso

                ' HLS units get a "--" placeholder and no ID. All other units get a "P/N" button
                ' cell and their ID in row 31.
                Select Case ch.Gamma
                    Case "HLS"
                        .Rows(30).Cells(n).Value = "--"

                    Case Else
                        Dim b1 As New DataGridViewButtonCell()
                        b1.Value = "P/N"
                        .Rows(30).Cells(n) = b1

                        .Rows(31).Cells(n).Value = ch.ID
                End Select

            End With
            i = i + 1
        Next

        With tb
            ' Row 31 keeps the ID in the grid but is hidden from view.
            .Rows(31).Visible = False
        End With

        With ChillerGridOutput
            ' Columns are resized only after every cell has been filled, so each width fits its
            ' final contents.
            For Each c As DataGridViewColumn In ChillerGridOutput.Columns
                ChillerGridOutput.AutoResizeColumn(c.Index)
            Next

        End With


    End Sub

#End Region

End Class
