' Start-up form that loads configuration, applies translated texts to its controls and builds a
' lookup table of translated strings, all through module-level values such as MyLingua and
' MyBrand. When FormPrecedente is 0, it first writes a default option.cfg file. The five language
' buttons share one handler that changes the language, re-translates the form and saves the
' configuration. The enter button is enabled only once Agreement is True, and it opens
' frmPrincipale before closing this form.
Imports System
Imports System.IO
Imports System.Deployment.Application

Public Class frmMain

    Dim PASSWORD4
    Dim myFirstColor As Color = Color.FromArgb(16761024)
Dim mySecondColor As Color = Color.FromArgb(13209441)

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ReadConfiguration()
        Traduci_form()
        PRIMA_SELEZIONE = True
        ' A FormPrecedente of 0 writes the default configuration; any other value just recolours
        ' the two language buttons.
        If FormPrecedente = 0 Then
            InputCfg()
            lingue.Comandi()
        Else
            CmdGranBretagna.BackColor = mySecondColor
            cmdItalia.BackColor = mySecondColor
        End If

        Try
            Dim ad As ApplicationDeployment = ApplicationDeployment.CurrentDeployment

            Dim v As Version = ad.CurrentVersion

            LblRevision.Text &= "." & v.Major & "." & v.Minor & "." & v.Build
        Catch ex As Exception

        End Try

        If Agreement = False Then
            frmEULA.Show()
        End If

        cmdEntra.Enabled = Agreement
    End Sub

    Public Sub Traduci_form()
        ' Each row maps a control name to its text in the column named by MyLingua.
        Dim Tabella As DataTable = Tbl_linguaTableAdapter.GetDataByForm(Me.Name, MyBrand)

        If Not Tabella Is Nothing Then
            For Each row As DataRow In Tabella.Rows
                Try
                    ' Searching child containers reaches nested controls. When no control matches,
                    ' a(0) throws and the Catch skips that row.
                    Dim a = Me.Controls.Find(row("NomeControllo"), True)
                    a(0).text = row(MyLingua)

                Catch ex As Exception

                End Try
            Next
        End If

        Tabella.Dispose()

        ' The hash is reloaded after every translation, so a language change also refreshes the
        ' lookup strings.
        Call CaricaHash()
    End Sub

    Public Sub CaricaHash()
        ' Any failing Add, such as a duplicate key, is skipped, and loading continues with the
        ' next entry.
        On Error Resume Next
        MyHashTable.Clear()

        Dim Tabella As DataTable = Tbl_linguaTableAdapter.GetDataByForm("Hash", MyBrand)

        If Not Tabella Is Nothing Then
            For Each row As DataRow In Tabella.Rows
                ' A row named "Flow" yields the keys "Flow", "FlowUM1" and "FlowUM2".
                MyHashTable.Add(row("NomeControllo"), row(MyLingua))
                MyHashTable.Add(row("NomeControllo") & "UM1", row("UM1"))
                MyHashTable.Add(row("NomeControllo") & "UM2", row("UM2"))
            Next
        End If

        Tabella.Dispose()
    End Sub

    Private Sub mnu_data_no_Click()
    End Sub

    Private Sub mnu_data_si_Click()

    End Sub

    Private Sub mnu_unita_SI_Click()
    End Sub

    Private Sub mnu_unita_UK_Click()

    End Sub

    Private Sub InputCfg()
        On Error Resume Next
        ' The folder is created when missing and checked again, so the file is written only if the
        ' folder now exists.
        If My.Computer.FileSystem.DirectoryExists(Percorso) Then
        Else
            My.Computer.FileSystem.CreateDirectory(Percorso)
        End If


        Dim ScritturaCfg As StreamWriter
        If My.Computer.FileSystem.DirectoryExists(Percorso) Then
            ' Passing False overwrites any existing file. The WriteLine order below sets the
            ' file's line layout.
            ScritturaCfg = New StreamWriter(Percorso & "\" & "option.cfg", False)

            LANGUAGE = "UK"
            ScritturaCfg.WriteLine(LANGUAGE)

            CLIENTE = ""
            RIFERIMENTO = ""
            ScritturaCfg.WriteLine(CLIENTE)
            ScritturaCfg.WriteLine(RIFERIMENTO)

            giorno = 1
            ScritturaCfg.WriteLine(giorno)

            Units = "IT"
            ScritturaCfg.WriteLine(Units)

            HERTZ60 = 0
            ScritturaCfg.WriteLine(HERTZ60)

            AIR = 1
            ScritturaCfg.WriteLine(AIR)

            CENTRIFUGAL = 0
            ScritturaCfg.WriteLine(CENTRIFUGAL)

            AUTOMATICO = 0
            ScritturaCfg.WriteLine(AUTOMATICO)

            TIPOPOMPA = 2
            ScritturaCfg.WriteLine(TIPOPOMPA)

            ScritturaCfg.Close()
        End If


        ' At 60 Hz, AIR is forced to 1 and CENTRIFUGAL to 0.
        If HERTZ60 = 1 Then
            AIR = 1
            CENTRIFUGAL = 0
        End If

        If giorno = 0 Then
        Else
        End If


        Select Case Units
            Case "UK"
                Call mnu_unita_UK_Click()

            Case "IT"
                Call mnu_unita_SI_Click()

            Case Else
        End Select

        ' Any HERTZ60 value other than 1 becomes 0 and sets HERTZ50 to 1.
        If HERTZ60 = 1 Then
            HERTZ50 = 0
        Else
            HERTZ50 = 1
            HERTZ60 = 0
        End If


    End Sub

    Private Sub IntestazioneControlli()
        Me.Text = Software2 & " - " & LL(4)
        cmdExit.Text = LL(5)
        cmdEntra.Text = LL(870)
        lblsoftware.Text = Software2
    End Sub

    Private Sub cmdItalia_Click(sender As Object, e As EventArgs) Handles cmdItalia.Click, CmdGranBretagna.Click, cmdSpagna.Click, cmdGermania.Click, cmdFrancia.Click
        ' Each flag button's Tag holds the language column name that Traduci_form reads.
        MyLingua = sender.TAG
        Traduci_form()

        ' The configuration is saved so the chosen language persists.
        WriteConfiguration()
    End Sub

    Private Sub cmdEntra_Click(sender As Object, e As EventArgs) Handles cmdEntra.Click
        Me.Cursor = Cursors.WaitCursor
        DATI_CHILLER_OK = True
        AIRP = 1
        ' Customer and reference are cleared before the main form opens.
        RIFERIMENTO = ""
        CLIENTE = ""

        frmPrincipale.Show()
        frmPrincipale.LblRevision.Text = LblRevision.Text
        frmPrincipale.Cursor = Cursors.Default
        Me.Close()
    End Sub

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        Me.Close()
        End
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

        frmEULA.Show()

    End Sub

    Private Sub LblRevision_Click(sender As Object, e As EventArgs) Handles LblRevision.Click

    End Sub

    Private Sub LblProductSelection_Click(sender As Object, e As EventArgs) Handles LblProductSelection.Click

    End Sub
End Class
