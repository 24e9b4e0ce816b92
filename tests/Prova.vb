Imports System.Reflection
' The tests share the program's modules and default forms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests need to drive the program as a person does: its default forms, and its event
''' handlers, which are private.
''' </summary>
Module Prova

    Function Moduli() As HYPERCHILL_40.My.MyProject.MyForms
        Return HYPERCHILL_40.My.MyProject.Forms
    End Function

    ''' <summary>Calls the private handler of a form, as its event would.</summary>
    Function Evento(ByVal form As Object, ByVal nome As String, ParamArray ByVal argomenti() As Object) As Object
        Return form.GetType.GetMethod(nome, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(form, argomenti)
    End Function

    ''' <summary>Opens frmMain with the agreement accepted and the language set.</summary>
    Function ApriMain(Optional ByVal lingua As String = "EN") As HYPERCHILL_40.frmMain
        MyLingua = lingua
        Agreement = True
        WriteConfiguration()
        Dim main = Moduli.frmMain
        main.Show()
        Return main
    End Function

    ''' <summary>Enters frmPrincipale from frmMain, as the Enter button does.</summary>
    Function ApriPrincipale(Optional ByVal lingua As String = "EN") As HYPERCHILL_40.frmPrincipale
        ApriMain(lingua).cmdEntra.PerformClick()
        Return Moduli.frmPrincipale
    End Function
End Module

''' <summary>
''' Closes every form a test left open, so that each test starts from the program's start.
''' </summary>
Public MustInherit Class ProvaForm
    Implements IDisposable

    ''' <summary>Every message box the test meets is answered, and its text kept.</summary>
    Protected ReadOnly Risposte As New Messaggi

    Public Sub Dispose() Implements IDisposable.Dispose
        Risposte.Dispose()
        For Each aperto In Application.OpenForms.Cast(Of Form).ToList
            aperto.Close()
            aperto.Dispose()
        Next
    End Sub
End Class

''' <summary>
''' Answers the dialogs a handler opens, as a person would: a message box with its first button
''' (OK), a file dialog with the name in Salva. The message texts are kept.
''' </summary>
Public Class Messaggi
    Implements IDisposable

    Public ReadOnly Testi As New List(Of String)
    Public Salva As String
    ''' <summary>Run on the next other modal form that opens, which is closed after it.</summary>
    Public Dentro As Action(Of Form)
    Public Errore As Exception
    Private WithEvents Orologio As New Timer With {.Interval = 50, .Enabled = True}

    Private Shared Function Campo(ByVal oggetto As Object, ByVal nome As String) As Object
        Return oggetto.GetType.GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(oggetto)
    End Function

    Private Sub Orologio_Tick(sender As Object, e As EventArgs) Handles Orologio.Tick
        For Each aperto In Application.OpenForms.Cast(Of Form).ToList
            Select Case aperto.GetType.Name
                Case "MessageBoxForm"
                    Testi.Add(Campo(aperto, "msgbox_text"))
                    CType(Campo(aperto, "buttons"), Button())(0).PerformClick()
                Case "DialogForm"
                    Dim dialogo = CType(aperto.GetType.GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(aperto), FileDialog)
                    CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialogo), ComboBox).Text = Salva
                    GetType(FileDialog).GetMethod("OnClickOpenSaveButton", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(dialogo, {Nothing, EventArgs.Empty})
                Case Else
                    If aperto.Modal AndAlso Dentro IsNot Nothing Then
                        Dim azione = Dentro
                        Dentro = Nothing
                        ' Run after this tick, so that the dialogs it opens are answered too.
                        aperto.BeginInvoke(Sub()
                                               Try
                                                   azione(aperto)
                                               Catch ex As Exception
                                                   Errore = ex
                                               End Try
                                               aperto.Close()
                                           End Sub)
                    End If
            End Select
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub
End Class

Module Selezione

    ''' <summary>Sets the frequency, family and condensing type and picks the model, as a person does.</summary>
    Sub Scegli(ByVal p As HYPERCHILL_40.frmPrincipale, ByVal famiglia As RadioButton, ByVal condensazione As RadioButton, ByVal modello As String, Optional ByVal hz60 As Boolean = False)
        p.optSelezioneManuale.Checked = True
        If hz60 Then p.opt60Hz.Checked = True Else p.opt50Hz.Checked = True
        famiglia.Checked = True
        condensazione.Checked = True
        p.cmbChiller.SelectedIndex = Modelli(p).IndexOf(modello)
    End Sub

    ''' <summary>The radio button of a family (ICEPW, ICE, HLS, PCW) or condensing type (A, C, W).</summary>
    Function Radio(ByVal p As HYPERCHILL_40.frmPrincipale, ByVal codice As String) As RadioButton
        Return New Dictionary(Of String, RadioButton) From {
            {"ICEPW", p.RB_Icep}, {"ICE", p.RB_Ice}, {"HLS", p.RB_HLS}, {"PCW", p.RB_PCW},
            {"A", p.optVentilatoriAssiali}, {"C", p.optVentilatoriCentrifughi}, {"W", p.OptCondensazioneAcqua}}(codice)
    End Function

    Function Modelli(ByVal p As HYPERCHILL_40.frmPrincipale) As List(Of String)
        Return p.cmbChiller.Items.Cast(Of Object).Select(Function(r) CStr(r("Modello"))).ToList
    End Function

    Sub Go(ByVal p As HYPERCHILL_40.frmPrincipale)
        Evento(p, "cmdGO_Click", p.cmdGO, EventArgs.Empty)
    End Sub

    ''' <summary>The value in a row of a model column of the result grid (columns 0 and 1 are labels).</summary>
    Function Cella(ByVal p As HYPERCHILL_40.frmPrincipale, ByVal riga As Integer, Optional ByVal colonna As Integer = 2) As Object
        Return p.ChillerGridOutput.Rows(riga).Cells(colonna).Value
    End Function
End Module

Module Risultati

    ''' <summary>Rates three models in manual mode, as three GOs give three result columns.</summary>
    Function TreColonne() As HYPERCHILL_40.frmPrincipale
        Dim p = ApriPrincipale()
        For Each modello In {"ICEP 002 - W", "ICEP 003 - W", "ICEP 005 - W"}
            Scegli(p, p.RB_Icep, p.optVentilatoriAssiali, modello)
            Go(p)
        Next
        Return p
    End Function

    ''' <summary>The models heading the result columns.</summary>
    Function Intestazioni(ByVal p As HYPERCHILL_40.frmPrincipale) As List(Of String)
        Return p.ChillerGridOutput.Columns.Cast(Of DataGridViewColumn).Skip(2).Select(Function(c) c.HeaderText).ToList
    End Function

    Function Spunte(ByVal p As HYPERCHILL_40.frmPrincipale) As String
        Return String.Join(",", Enumerable.Range(2, p.ChillerGridOutput.ColumnCount - 2).Select(Function(c) Cella(p, 25, c)))
    End Function
End Module
