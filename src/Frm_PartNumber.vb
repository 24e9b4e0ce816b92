' Builds the part number and option screen for one chiller model. On load it reads the model row
' for id, seeds the PartNumber array and shows a picture for the family. It then passes each of
' ten option panels to verifica_GruppoOpzioni and applies fixed rules that check, uncheck or
' disable radio buttons. Load reads the public fields id, fase, WaterOutletTemp and Condensation,
' so they must be set before the form is shown. The shared Hashtable ht is cleared and passed to
' every panel call, and each rule identifies an option by the id_ROpzione of the row stored in the
' button's Tag.
Partial Public Class Frm_PartNumber
    Inherits System.Windows.Forms.Form

    Friend WithEvents TableLayoutOption1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutOption2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutOption6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutOption5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutOption4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutOption3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutOption7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutOption10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutOption9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutOption8 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadioButton50 As System.Windows.Forms.CheckBox
    Friend WithEvents pnlPartNumber As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTitolo As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents cmdChiudi As System.Windows.Forms.Button
    Friend WithEvents cmdStampa As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblPartNumber As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnExport As System.Windows.Forms.Button

    ''' <summary>
    ''' Key of the chiller row fetched in Load; if no row with ID&gt;0 comes back, the option panels
    ''' are never filled.
    ''' </summary>
    Public id As Integer
    ''' <summary>
    ''' Compared with 5 for option 19 and with 0 to choose between options 24 and 25; a value of
    ''' exactly 0 counts as the low case and selects 25.
    ''' </summary>
    Public WaterOutletTemp As Double
    ''' <summary>
    ''' Supply phase text; only "230/1/60" and "460/3/60" choose the 60 Hz filter, and any other
    ''' value falls to the 50 Hz filter.
    ''' </summary>
    Public fase As String
    ''' <summary>
    ''' Shared by all ten verifica_GruppoOpzioni calls of one load and cleared before the first one,
    ''' so entries from an earlier load do not carry over.
    ''' </summary>
    Dim ht As New Hashtable
    ''' <summary>
    ''' False while the option panels are populated and set to True only after the last panel call;
    ''' the early exit for a missing row leaves it unchanged.
    ''' </summary>
    Public loaded As Boolean
    Public Famiglia As String
    Public CurrentImage As String
    ''' <summary>
    ''' Chooses the rule branch for panels 1 and 6: 0 forces option 1, 1 forces option 4, 2 forces
    ''' option 2 and disables the rest of panel 6, and 3 disables option 22.
    ''' </summary>
    Public Condensation As Integer
    Public Modello As String

    Private Sub Frm_PartNumber_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Matches the cursor reset on both exit paths of Load, so the cursor is the default
        ' however the form is closed.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

    Private Sub Frm_PartNumber_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Traduci_form()

        Dim cnd As String = ""


        ' Clears every slot before the family-specific slots are filled below, so no slot keeps
        ' text from a previously opened model.
        For i = 0 To PartNumber.Length - 1
            PartNumber(i) = ""
        Next

        ' The resulting condition is appended to the ID_OPT filter of every panel except panel 2,
        ' so only panel 2 ignores the frequency.
        If fase = "230/1/60" Or fase = "460/3/60" Then
            cnd = " AND O_60hz = true"
        Else
            cnd = " AND O_50hz = true"
        End If


        Using adp As New ChillerDataSetTableAdapters.tblPage1_chillerTableAdapter
            Dim Riga_chiller() As ChillerDataSet.tblPage1_chillerRow
            ' Select("ID>0") turns the table returned for id into a row array; when it is empty
            ' the form resets the cursor and exits before any panel is filled.
            Riga_chiller = adp.GetDataByID(id).Select("ID>0")
            If Not IsNothing(Riga_chiller) AndAlso Riga_chiller.Count > 0 Then
                Famiglia = Riga_chiller(0).Famiglia
                lblTitolo.Text = Variabili_Pubbliche.MyHashTable("OpzioniPer") & " " & Riga_chiller(0).Modello
                Modello = Riga_chiller(0).Modello
                ' For ICEPW the prefix drops its W, so "ICEPW" becomes "ICEP", slot 3 gets "-W"
                ' and slot 12 gets "00"; other families keep the family name and leave slots 3 and
                ' 12 empty.
                PartNumber(1) = IIf(Famiglia = "ICEPW", Riga_chiller(0).Famiglia.Replace("W", ""), Riga_chiller(0).Famiglia)
                PartNumber(2) = Riga_chiller(0).NumeroModello
                PartNumber(3) = IIf(Famiglia = "ICEPW", "-W", "")
                PartNumber(12) = IIf(Famiglia = "ICEPW", "00", "")
            Else
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
        End Using

        ' A family not listed here keeps the existing picture and leaves CurrentImage unchanged;
        ' PCW and ICE also hide Label9 and Label10.
        Select Case Famiglia
            Case "ICEPW"
                PictureBox2.Image = My.Resources.Resources.ICEP
                PictureBox2.Image.Tag = "ICEP"
                CurrentImage = "ICEP"
            Case "PCW"
                PictureBox2.Image = My.Resources.Resources.PCW
                PictureBox2.Image.Tag = "PCW"
                CurrentImage = "PCW"
                Label9.Visible = False
                Label10.Visible = False
            Case "ICEP"
                PictureBox2.Image = My.Resources.Resources.ICEP
                PictureBox2.Image.Tag = "ICEP"
                CurrentImage = "ICEP"
            Case "ICE"
                PictureBox2.Image = My.Resources.Resources.ICE
                PictureBox2.Image.Tag = "ICE"
                CurrentImage = "ICE"
                Label9.Visible = False
                Label10.Visible = False
        End Select

        loaded = False

        ht.Clear()
        ' The third argument grows by 5 from panel to panel (1, 6, 11 … 46); the three trailing
        ' flags are set only for panel 10, panel 2 and panel 6 respectively.
        verifica_GruppoOpzioni(TableLayoutOption1, "ID_OPT=1" & cnd, 1, id, ht, False, False, False)
        verifica_GruppoOpzioni(TableLayoutOption2, "ID_OPT=2", 6, id, ht, False, True, False)
        verifica_GruppoOpzioni(TableLayoutOption3, "ID_OPT=3" & cnd, 11, id, ht, False, False, False)
        verifica_GruppoOpzioni(TableLayoutOption4, "ID_OPT=4" & cnd, 16, id, ht, False, False, False)
        verifica_GruppoOpzioni(TableLayoutOption5, "ID_OPT=5" & cnd, 21, id, ht, False, False, False)
        verifica_GruppoOpzioni(TableLayoutOption6, "ID_OPT=6" & cnd, 26, id, ht, False, False, True)
        verifica_GruppoOpzioni(TableLayoutOption7, "ID_OPT=7" & cnd, 31, id, ht, False, False, False)
        verifica_GruppoOpzioni(TableLayoutOption8, "ID_OPT=8" & cnd, 36, id, ht, False, False, False)
        verifica_GruppoOpzioni(TableLayoutOption9, "ID_OPT=9" & cnd, 41, id, ht, False, False, False)
        verifica_GruppoOpzioni(TableLayoutOption10, "ID_OPT=10" & cnd, 46, id, ht, True, False, False)
        loaded = True

        ' Every rule loop casts each control to RadioButton and its Tag to an option row; a
        ' control or tag of another type throws and the empty Catch skips it. Here option 19 is
        ' disabled below 5, so 4.9 disables it while 5.0 leaves it as the panel call set it.
        For Each xx In TableLayoutOption5.Controls
            Try
                Dim r As RadioButton = xx
                Dim RigaQta As ChillerDataSet.Q_chillerToOpzioniRow = r.Tag

                If RigaQta.id_ROpzione = 19 And WaterOutletTemp < 5 Then
                    r.Checked = False
                    r.Enabled = False
                End If
            Catch ex As Exception

            End Try
        Next


        'Free cooling acqua (opzione GF) - raffreddamento acqua alta temperatura
        For Each xx In TableLayoutOption1.Controls
            Try
                Dim r As RadioButton = xx
                Dim RigaQta As ChillerDataSet.Q_chillerToOpzioniRow = r.Tag

                ' Option 6 is blocked only for ICEPW on one of the two 60 Hz phases.
                If RigaQta.id_ROpzione = 6 And ((fase = "230/1/60" Or fase = "460/3/60") And Famiglia = "ICEPW") Then
                    r.Checked = False
                    r.Enabled = False
                End If
            Catch ex As Exception

            End Try
        Next


        For Each xx In TableLayoutOption1.Controls
            Try
                Dim r As RadioButton = xx
                Dim RigaQta As ChillerDataSet.Q_chillerToOpzioniRow = r.Tag


                ' Options 3 and 6 are blocked for Condensation 1 or 2; the next loop touches only
                ' options 1, 2 and 4, so this block stays in force.
                If (RigaQta.id_ROpzione = 6 Or RigaQta.id_ROpzione = 3) And (Condensation = 1 Or Condensation = 2) Then
                    r.Checked = False
                    r.Enabled = False
                End If

            Catch ex As Exception

            End Try
        Next
        '1 Aria/Aria - pompe di calore standard
        '2 Acqua/Acqua - disponibile pompa di calore reversibile ad alta temperatura
        '4 Aria/Acqua (opzione GS) - disponibile pompa di calore a recupero di calore totale

        For Each xx In TableLayoutOption1.Controls
            Try
                Dim r As RadioButton = xx
                Dim RigaQta As ChillerDataSet.Q_chillerToOpzioniRow = r.Tag

                ' For Condensation 0, 1 or 2 exactly one of options 1, 2 and 4 is checked and
                ' enabled and the other two disabled; for example, Condensation 1 leaves only
                ' option 4. Any other value leaves all three as the panel call set them.
                Select Case Condensation

                    Case 0
                        If RigaQta.id_ROpzione = 1 Then '1 Aria/Aria - pompe di calore standard
                            r.Checked = True
                            r.Enabled = True
                        ElseIf RigaQta.id_ROpzione = 2 Then
                            r.Checked = False
                            r.Enabled = False
                        ElseIf RigaQta.id_ROpzione = 4 Then
                            r.Checked = False
                            r.Enabled = False
                        End If

                    Case 1
                        If RigaQta.id_ROpzione = 1 Then
                            r.Checked = False
                            r.Enabled = False
                        ElseIf RigaQta.id_ROpzione = 2 Then
                            r.Checked = False
                            r.Enabled = False
                        ElseIf RigaQta.id_ROpzione = 4 Then  'Aria/Acqua (opzione GS) - disponibile pompa di calore a recupero di calore totale
                            r.Checked = True
                            r.Enabled = True
                        End If

                    Case 2
                        If RigaQta.id_ROpzione = 1 Then
                            r.Checked = False
                            r.Enabled = False
                        ElseIf RigaQta.id_ROpzione = 2 Then   '2 Acqua/Acqua - disponibile pompa di calore reversibile ad alta temperatura
                            r.Checked = True
                            r.Enabled = True
                        ElseIf RigaQta.id_ROpzione = 4 Then
                            r.Checked = False
                            r.Enabled = False
                        End If

                End Select

            Catch ex As Exception

            End Try
        Next


        '20 Inibisce il funzionamento sotto i -5°C in raffreddamento, richiede il tubo vetro di livello sul circuito idraulico (a carico utente)
        '22 Limite operativo in raffreddamento 0°C in esterna, si consiglia utilizzo di backup riscaldamento quando temp. min. < 0°C

        For Each xx In TableLayoutOption6.Controls
            Try
                Dim r As RadioButton = xx
                Dim RigaQta As ChillerDataSet.Q_chillerToOpzioniRow = r.Tag
                ' With Condensation 2 option 20 is forced on and every other button in panel 6 is
                ' disabled; with 3 only option 22 is unchecked and disabled, and the rest stay
                ' untouched.
                If Condensation = 2 Then
                    If RigaQta.id_ROpzione = 20 Then
                        r.Checked = True
                        r.Enabled = True
                    Else
                        r.Checked = False
                        r.Enabled = False
                    End If
                End If
                If Condensation = 3 Then
                    If RigaQta.id_ROpzione = 22 Then
                        r.Checked = False
                        r.Enabled = False
                    End If
                End If
            Catch ex As Exception

            End Try
        Next

        ' Set whenever the low-temperature branch matches option 25, even if that button is
        ' disabled; it then drives the panel 8 rule below.
        Dim Free As Boolean = False
        For Each xx In TableLayoutOption7.Controls
            Try
                Dim r As RadioButton = xx
                Dim RigaQta As ChillerDataSet.Q_chillerToOpzioniRow = r.Tag

                ' A matching button is checked only if it is still enabled; a WaterOutletTemp of 0
                ' matches option 25, while 0.1 matches option 24.
                If RigaQta.id_ROpzione = 24 And WaterOutletTemp > 0 Then
                    If r.Enabled = True Then
                        r.Checked = True
                    End If
                ElseIf RigaQta.id_ROpzione = 25 And WaterOutletTemp <= 0 Then
                    Free = True
                    If r.Enabled = True Then
                        r.Checked = True
                    End If
                End If

            Catch ex As Exception

            End Try
        Next

        'Waterside heat recovery and free chilling
        For Each xx In TableLayoutOption7.Controls
            ' Runs after the automatic selection so that only the checked button in panel 7 stays
            ' enabled; if no button is checked, every button in the panel ends up disabled.
            Try
                Dim r As RadioButton = xx
                If r.Checked = False Then
                    r.Enabled = False
                End If

            Catch ex As Exception

            End Try
        Next

        ' When Free is set, option 26 in panel 8 is checked without regard to Enabled, and every
        ' other panel 8 button is unchecked and disabled.
        If Free Then
            For Each xx In TableLayoutOption8.Controls
                Try
                    Dim r As RadioButton = xx
                    Dim RigaQta As ChillerDataSet.Q_chillerToOpzioniRow = r.Tag
                    If RigaQta.id_ROpzione = 26 Then
                        r.Checked = True
                    Else
                        r.Checked = False
                        r.Enabled = False
                    End If

                Catch ex As Exception

                End Try
            Next
        End If
        ' Cursor reset on the normal path, matching the early exit taken when no chiller row is
        ' found.
        Me.Cursor = System.Windows.Forms.Cursors.Default
    End Sub

End Class
