''' <summary>
''' Correlations for water–glycol mixtures as functions of temperature T in °C and glycol percentage
''' GLI. They give specific heat, density, conductivity, viscosity and freezing point, plus water
''' saturation pressure and ICE water-side heat transfer and pressure drop. QAcquaGli builds on
''' CpAcquaGli and RoAcquaGli, DPw_ICE on Fatt_A4 and hW_ICE on FTw. Object parameters make the
''' arithmetic late-bound.
''' </summary>
Module FunzLanrotec_Acqua
Public Function CpAcquaGli(ByVal T As Object, ByVal GLI As Object) As Double


        ' With GLI 0 the bracket is 1, giving 4.1868, water's specific heat in kJ/(kg·K); glycol
        ' lowers it by a temperature-dependent fraction.
        CpAcquaGli = (1 - ((GLI / 100) * ((0.4763 - (0.003283 * T)) + ((0.00001296) * (T ^ 2))))) * 4.1868

    End Function

    Public Function RoAcquaGli(ByVal T As Object, ByVal GLI As Object) As Double


        RoAcquaGli = (((1000.8 - (0.18707 * T)) - ((1.944 * T ^ 2) / 1000)) + (((147.4 - (0.54 * T)) * GLI) / 100))

    End Function

    Public Function QAcquaGli(ByVal Flow As Object, ByVal GLI As Object, ByVal Thot As Object, ByVal Tcold As Object) As Double
        Dim TMedia As Double
        ' Properties are taken at the mean temperature. Example: Flow 3600, GLI 0, 12 and 7 °C
        ' give 1 × 4.1868 × 0.99885 × 5 ≈ 20.91.
        TMedia = (Thot + Tcold) / 2
        QAcquaGli = ((Flow / 3600) * CpAcquaGli(TMedia, GLI)) * ((RoAcquaGli(TMedia, GLI) / 1000)) * (Thot - Tcold)

    End Function

    Public Function LambdaAcquaGli(ByVal T As Object, ByVal GLI As Object) As Double

        LambdaAcquaGli = ((1.163 * (0.4872 + 0.0009570000000000001 * (T))) - (0.1277 * (GLI / 100))) - (0.2133 * ((GLI / 100) ^ 2))

    End Function

    Public Function MuAcquaGli(ByVal T As Object, ByVal GLI As Object) As Double


        MuAcquaGli = 0.0002777777777777778 * (5.81 - 0.143 * (T) + 0.00182 * (T) ^ 2 - 0.0000092 * (T) ^ 3) * (1 + (2.4 - 0.013 * (T)) * (GLI / 100) + (9.92 - 0.107 * T) * (GLI / 100) ^ 2)

    End Function

    Public Function PsatAcqua(ByVal T As Object) As Double

        ' Below 0.01 °C a separate formula is used.
        If T < 0.01 Then
            PsatAcqua = (0.0009999966899999998 * ((36644691400.0) - (33793 * T ^ 2))) * (Math.Exp(-6150 / (T + 273.15)))

        Else
            PsatAcqua = 0.000009999966899999999 * (Math.Exp(73.649 - (7258.2 / (T + 273.15)) - (7.3037 * (Math.Log(T + 273.15))) + (0.000004165300000000001 * (T + 273.15) ^ 2)))
        End If

    End Function

    Public Function DPw_ICE(ByVal alfaDP As Object, ByVal T As Object, ByVal GLI As Object, ByVal Fw As Object, ByVal SupFront As Object)


        ' Models 310 and 360 use a velocity quadratic that ignores alfaDP, T and GLI;
        ' VelocitàAcqua is written as shared state.
        If (MYCHILLER.indice = 310 Or MYCHILLER.indice = 360) Then

            VelocitàAcqua = Fw / (3600000 * SupFront)
            DPw_ICE = ((60.432 * (VelocitàAcqua ^ 2)) - (3.4815 * VelocitàAcqua) + 2.5213) * 0.01

            Exit Function
        Else
            DPw_ICE = (((alfaDP * Fatt_A4(T, GLI)) / 1.03) * (Fw / SupFront) ^ 1.85)

        End If

    End Function


    Public Function Fatt_A4(ByVal T As Object, ByVal GLI As Object)


        Fatt_A4 = (1.06 - 0.004 * (T)) + (GLI / 100) * ((0.92 - 0.008 * (T)))

        Return Fatt_A4

    End Function

    Public Function hW_ICE(ByVal T As Object, ByVal GLI As Object, ByVal Fw As Object, ByVal SupFront As Object, ByVal ChW As Object)


        hW_ICE = (((ChW * 55000) * FTw(T, GLI)) / 76.6) * (((Fw / 1000) / 3600) / SupFront) ^ 0.6

    End Function
    Public Function FTw(ByVal T As Object, ByVal GLI As Object)
        Dim result As Object

        result = ((66.7 + 1.05 * T - 0.001 * (T ^ 2)) - ((GLI / 100) * ((112 + 1.29 * (T) - 0.0153 * (T) ^ 2))))
        result += ((GLI ^ 2 / 10000) * (61.1 + 0.36 * T - 0.015 * T ^ 2))

        Return result

    End Function

    Public Function TCongAcquaGli(ByVal GLI As Object) As Double


        ' GLI enters here as a percentage, not divided by 100; at 0 the result is about -0.016.
        TCongAcquaGli = (-0.015575945 - 0.4374639 * (GLI) + 0.00033985 * (GLI ^ 2) - 0.000149741 * (GLI ^ 3) + 0.00000041144600000000004 * (GLI ^ 4))

    End Function

End Module
