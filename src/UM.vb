''' <summary>
''' Provides unit conversion constants and two temperature conversions: Converti_C_F computes C ×
''' 1.8 + 32, so 100 gives 212, and Converti_F_C applies the inverse. UnitaMisura fills the shared
''' unit-label strings only when Units equals "IT", and otherwise leaves them as they were.
''' </summary>
Module UM
    Public Const Kw_BTUmin As Double = 56.86902722#
    Public Const Gr_Lb As Double = 0.002204622622#
    Public Const Gr_Ounce As Double = 0.03527396195
    Public Const M3_Ft3 As Double = 35.31466672
    Public Const NM3_SCF As Double = 37.88
    Public Const M3h_Galmin As Double = 3.666153911
    Public Const Grh_Galh As Double = 0.0002199692347

    Sub UnitaMisura()
        If Units = "IT" Then
            UMHeat = "kW"
            UMTotal = "m" & Chr(179) & "/h"
            UMCondwater = "m" & Chr(179) & "/h"
            Uml = "mm"
            umP = "kg"
        End If
    End Sub

    Function Converti_C_F(ByVal Valore_in_C As Double) As Double
        On Error Resume Next
        Converti_C_F = 0

        Converti_C_F = Valore_in_C * 1.8 + 32
    End Function

    Function Converti_F_C(ByVal Valore_in_F As Double) As Double
        On Error Resume Next
        Converti_F_C = 0

        Converti_F_C = (Valore_in_F - 32) / 1.8
    End Function
End Module
