' Declares form-level state for a designer-generated partial Form: string fields, untyped fields,
' counters and public Boolean flags, none of which this part reads or writes.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrincipale
    Inherits System.Windows.Forms.Form
#Region "my param"

    Dim Pressione As String
    Dim TEMPIN As String
    Dim DewPoint As String
    Dim tempasp As String
    Dim umidita_rel As String
    Dim pressasp As String
    Dim temp_cond As String
    Dim fouling_f As String
    Dim perc_gli As String
    Dim MODACR As String
    ''' <summary>
    ''' Having no As clause, this field is typed Object and late-bound, and only compiles with
    ''' Option Strict Off.
    ''' </summary>
    Dim Dp_reale
    Dim Flussoaria_vero As String
    Dim indice_DewPoint
    Dim Indice_Unita_Sistem
    Dim indice_cond_temp
    Dim indice_tempcool
    Dim indice_tempcool_min
    Dim PTAA
    Dim DTCOND
    Dim LAA
    Dim NTAA
    Dim DITAA
    Dim DEAA
    Dim speaa
    Dim LE
    Dim SPEV
    Dim DEEV
    Dim Iterazione
    Dim sel_mod
    Public CurrentImage As String
    Dim Nalt
    ''' <summary>
    ''' Both names here are Object fields, since neither has an As clause.
    ''' </summary>
    Dim Dp_exp, select_p
    Public FINALE As String
    Dim Mo1 As String
    Dim MoC As String
    ''' <summary>
    ''' Boolean fields start as False and Integer fields as 0 until assigned.
    ''' </summary>
    Dim PrimoClick As Boolean
    Dim PrimaSelezione As Boolean
    Dim CONTROLLO_T As Integer
    Dim First As Integer

    ''' <summary>
    ''' Unlike the Dim fields, which are Private, these Public flags can be read and set from
    ''' outside the form.
    ''' </summary>
    Public Nlat10visible As Boolean
    Public Nlat20visible As Boolean
    Public NLWisible As Boolean
    Public Nlat10LWvisible As Boolean
    Public Nlat20LWvisible As Boolean
    Public Ncptvisible As Boolean
    Public Ncptlat10visible As Boolean
    Public Ncptlat20visible As Boolean


#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
