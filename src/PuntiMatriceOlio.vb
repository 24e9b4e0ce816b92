''' <summary>
''' Holds seven public Double fields that all start at zero; the parameterless constructor leaves
''' them at zero, while the other constructor assigns its seven arguments to the fields in
''' declaration order.
''' </summary>
Public Class PuntiMatriceOlio
    Public Te_in As Double = 0
    Public Te_out As Double = 0
    Public Te_amb As Double = 0
    Public pt_res As Double = 0
    Public pt_assV As Double = 0
    Public pt_assC As Double = 0
    Public pt_assT As Double = 0
    Public Sub New()

    End Sub
    Public Sub New(tein As Double, teout As Double, teamb As Double, _
                    ptres As Double, ptassv As Double, ptassc As Double, _
                    ptasst As Double)
        Te_in = tein
        Te_out = teout
        Te_amb = teamb
        pt_res = ptres
        pt_assV = ptassv
        pt_assC = ptassc
        pt_assT = ptasst
    End Sub
End Class
