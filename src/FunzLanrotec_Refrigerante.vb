''' <summary>
''' Gives refrigerant saturation temperatures from pressure, plus empirical refrigerant-side
''' pressure drop and heat transfer coefficients. Dew and bubble curves are cubics in ln P,
''' converted from kelvin by subtracting an offset. The functions share no state, and untyped
''' parameters are late-bound.
''' </summary>
Module FunzLanrotec_Refrigerante


#Region "R407C"
    '-----------------------------------------------------------
    'FUNZIONI PER IL R407C
    '-----------------------------------------------------------
    Public Function DEWPR407C(ByVal P) As Double

        Dim Lnp As Double
        Dim lnpz As Double
        Dim lnpe As Double
        Dim lnpt As Double
        Dim lntb As Double

        Lnp = Math.Log(P)                  'LOGARITMO NEPERIANO DELLLA PRESSIONE
        lnpz = 236.0528
        lnpe = 20.37606
        lnpt = 2.17732
        lntb = 0.250429

        ' Subtracts 273 here, while the R404A curves subtract 273.15.
        DEWPR407C = lnpz + lnpe * Lnp + lnpt * Lnp ^ 2 + lntb * Lnp ^ 3 - 273


    End Function

    Public Function BUBBLER407C(ByVal P) As Double

        Dim Lnp As Double
        Dim lnpz As Double
        Dim lnpe As Double
        Dim lnpt As Double
        Dim lntb As Double

        Lnp = Math.Log(P)                  'LOGARITMO NEPERIANO DELLLA PRESSIONE
        lnpz = 228.9073
        lnpe = 20.99838
        lnpt = 1.855389
        lntb = 0.37783

        BUBBLER407C = lnpz + lnpe * Lnp + lnpt * Lnp ^ 2 + lntb * Lnp ^ 3 - 273

    End Function

    Public Function DPfreon_R407C(ByVal Tev, ByVal REFR, ByVal CDPfreon, ByVal NTfreon, ByVal NCfreon, ByVal Ltubi, ByVal Resa_frig_compress_kW)

        Dim TTj As Double
        Dim DPfreon

        ' The two parabolas nearly meet at the switch: at Tev = 5 the first gives about 0.990 and
        ' the second about 1.000.
        If Tev <= 5 Then
            TTj = 0.69375 + 0.001 * (22.2 - Tev) ^ 2
        Else
            TTj = 0.42958 + 0.0006 * (35.8333 - Tev) ^ 2
        End If

        ' The drop grows with tubes per circuit, with length plus a fixed 0.3, and with capacity
        ' per circuit (divided by 860) to the 1.75 power; NCfreon must be nonzero.
        DPfreon = CDPfreon * TTj * (NTfreon / NCfreon) * (Ltubi + 0.3) * ((Resa_frig_compress_kW / 860) / NCfreon) ^ 1.75

        DPfreon_R407C = DPfreon * REFR

    End Function

    Public Function hREFRIG_R407C(ByVal ChREFRIG, ByVal QSC, ByVal NcircREFRIG) As Double

        ' Scales with the 0.8 power of load per circuit: ChREFRIG = 1, QSC = 10, NcircREFRIG = 2
        ' gives 6 * 5^0.8 ≈ 21.7.
        hREFRIG_R407C = ChREFRIG * 6 * (QSC / NcircREFRIG) ^ 0.8

    End Function

    Public Function hREFRIGcond_R407C(ByVal ChREFRIG, ByVal QC, ByVal SupPass, ByVal Deq)

        ' Equivalent to ChREFRIG * 0.0035 * (QC / SupPass)^0.8 / Deq^0.2.
        hREFRIGcond_R407C = ChREFRIG * 0.0035 * QC ^ 0.8 / SupPass ^ 0.8 / Deq ^ 0.2

    End Function

    Public Function T_SaturazioneR134a(ByVal P) As Double

        Const c1 = 954.7
        Const c2 = 4.341
        Const c3 = 246.41
        Dim B

        B = Math.Log(P) / Math.Log(10)   'LOGARITMO IN BASE 10

        ' Antoine form in log10 P; the result diverges as B approaches c2.
        T_SaturazioneR134a = c1 / (c2 - B) - c3

    End Function

#End Region

#Region "R404A"
    '-----------------------------------------------------------
    'FUNZIONI PER IL R404A
    '-----------------------------------------------------------
    Public Function DEWPR404A(ByVal P) As Double

        Dim Lnp, lnpz, lnpe, lnpt, lntb As Double

        'LOGARITMO NPERIANO DALLA PRESSIONE
        Lnp = Math.Log(P)

        lnpz = 226.7817
        lnpe = 20.8539
        lnpt = 2.172676
        lntb = 0.306168

        DEWPR404A = lnpz + lnpe * Lnp + lnpt * Lnp ^ 2 + lntb * Lnp ^ 3 - 273.15


    End Function

    Public Function BUBBLER404A(ByVal P) As Double

        Dim lnp, L, e, f, g As Double
        lnp = Math.Log(P)

        L = 225.969
        e = 21.02851
        f = 2.13898
        g = 0.31648

        BUBBLER404A = L + e * lnp + f * lnp ^ 2 + g * lnp ^ 3 - 273.15

    End Function

#End Region

#Region "R22"
    Public Function T_SaturazioneR22(ByVal P) As Double

        Dim a, b, c, d, A1, A2, A3, A4

        ' VB names ignore case, so A is the variable declared as a; this cubic carries no kelvin
        ' offset.
        A = Math.Log(P)       'LOGARITMO NATURALE

        A1 = -41.3694972
        A2 = 22.095278
        A3 = 1.543861
        A4 = 0.46833

        T_SaturazioneR22 = A1 + A2 * A + A3 * A ^ 2 + A4 * A ^ 3

    End Function
#End Region


End Module
