''' <summary>
''' Checks the calculation inputs against fixed limits and limits passed as arguments, and returns
''' True only if no check fails. The inputs are read from module-level variables, and the form is
''' used only for visibility flags, focus and resetting boxes. Each failed check shows a message
''' box, sets the result to False and usually moves focus to the related box. Checking then
''' continues, so one call can show several warnings. The function also sets icep60 from RB_Icep on
''' every call.
''' </summary>
Module LimitiInput

    ''' <summary>
    ''' The optional arguments give default limits, but the body reassigns TINGC_min, TOUTC_min,
    ''' TAMB_min and TAC_Max, and also TAMB_Max when RB_Icep is checked, so a caller's value for
    ''' these is replaced. Values are compared in °C, and the unit only changes how a limit is
    ''' printed: TINGC_Max 30 in °F shows 30*1.8+32 = 86.0 °F.
    ''' </summary>
    Public Function ControlloInput(ByVal myFrm As frmPrincipale, Optional ByVal TINGC_Max As Double = 30, Optional ByVal TINGC_min As Double = 5, Optional ByVal PRSC_Max As Double = 50, Optional ByVal DWPC_Max As Double = 10, Optional ByVal DWPC_min As Double = 3, Optional ByVal PASPC_Max As Double = 16.3155, Optional ByVal PASPC_min As Double = -0.2, Optional ByVal TOUTC_Max As Double = 30, Optional ByVal TOUTC_min As Double = 0, Optional ByVal TAMB_Max As Double = 45, Optional ByVal TAMB_min As Double = 5, Optional ByVal TAC_Max As Double = 48, Optional ByVal TAC_min As Double = 15, Optional ByVal TCC_Max As Double = 58, Optional ByVal TCC_min As Double = 35, Optional ByVal Delta_TCC_TAC As Double = 10) As Boolean

        Dim unitaT As String = ""

        ' With RB_Icep checked, the ambient ceiling rises from the default 45 to 48, replacing any
        ' TAMB_Max passed in.
        If myFrm.RB_Icep.Checked = True Then
            TAMB_Max = 48
        End If

        ' icep60 is set before the bypass check below, so it follows the radio button even when no
        ' limit is checked.
        If myFrm.RB_Icep.Checked = True Then
            icep60 = 1
        Else
            icep60 = 0
        End If

        ' UCase makes the match case-insensitive. A match returns True at once, with no messages
        ' and no range checks.
        If UCase(RIFERIMENTO) = "DISABILITA LIMITI" Then
            'nessuna limitazione anche per textBox rosse
            ControlloInput = True
            Exit Function
        End If

        ' The result starts True and a failing check can only set it to False, so later checks
        ' still run and their messages also appear.
        ControlloInput = True

        ' Flow is checked when its manual box is visible or AUTOMATICO is 1. Anything below 3/100
        ' = 0.03 m3/h is rejected.
        If myFrm.MaskEdBox_0.Visible Or AUTOMATICO = 1 Then

            If Flowr_m3h < 3 / 100 Then
                MsgBox(lingue.LL(69), MsgBoxStyle.Exclamation, lingue.LL(70))
                ControlloInput = False
                ' In manual mode the flow box is blanked. In automatic mode MaskEdBox_11 and
                ' MaskEdBox_1 are set to "0" instead.
                If AUTOMATICO = 0 Then
                    myFrm.MaskEdBox_0.Text = ""
                Else
                    myFrm.MaskEdBox_11.Text = "0"
                    myFrm.MaskEdBox_1.Text = "0"
                End If


            End If
        End If

        If myFrm.MaskEdBox_0.Visible Or AUTOMATICO = 1 Then
            ' The upper flow limit is 105 m3/h. Unlike the low-flow case, the manual box is set to
            ' "0" here, not blanked.
            If Flowr_m3h > 105 Then
                MsgBox(lingue.LL(814), MsgBoxStyle.Exclamation, lingue.LL(70))
                ControlloInput = False

                If AUTOMATICO = 0 Then
                    myFrm.MaskEdBox_0.Text = "0"
                Else
                    myFrm.MaskEdBox_11.Text = "0"
                    myFrm.MaskEdBox_1.Text = "0"
                End If
            End If
        End If

        ' Entering-water checks run only while MaskEdBox_3 is visible.
        If myFrm.MaskEdBox_3.Visible = True Then

            If TINGC > TINGC_Max Then

                If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TINGC_Max, 1) & "°C "
                If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TINGC_Max * 1.8 + 32, 1) & "°F "

                MsgBox(lingue.LL(71) + " " & unitaT & ChrW(13) & lingue.LL(771), MsgBoxStyle.Exclamation, lingue.LL(73))
                ControlloInput = False
                myFrm.MaskEdBox_3.Focus()
            End If

            ' The lower bound is set to -10 °C here, so the TINGC_min argument has no effect. In
            ' °F the message shows -10*1.8+32 = 14.0.
            TINGC_min = -10

            If TINGC < TINGC_min Then
                If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TINGC_min, 1) & "°C. "
                If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TINGC_min * 1.8 + 32, 1) & "°F. "

                MsgBox(lingue.LL(72) + " " & unitaT & ChrW(13) & lingue.LL(771), MsgBoxStyle.Exclamation, lingue.LL(73))
                ControlloInput = False
                myFrm.MaskEdBox_3.Focus()
            End If

        End If


        If myFrm.MaskEdBox_6.Visible = True Then
            If TOUTC > TOUTC_Max Then

                If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TOUTC_Max, 1) & "°C "
                If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TOUTC_Max * 1.8 + 32, 1) & "°F "

                MsgBox(lingue.LL(83) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(85))
                ControlloInput = False
                myFrm.MaskEdBox_6.Focus()
            End If
            ' Both branches give -10, so the leaving-water lower limit is -10 °C for any
            ' GammaChiller value.
            If GammaChiller = "HLS" Then
                TOUTC_min = -10
            Else
                TOUTC_min = -10
            End If
            If TOUTC < TOUTC_min Then

                If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TOUTC_min, 1) & "°C "
                If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TOUTC_min * 1.8 + 32, 1) & "°F "

                MsgBox(lingue.LL(84) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(85))
                ControlloInput = False
                myFrm.MaskEdBox_6.Focus()
            End If
        End If

        If myFrm.MaskEdBox_6.Visible = True And myFrm.MaskEdBox_3.Visible = True Then
            ' The leaving temperature must be strictly below the entering one, so equal values
            ' fail. This check needs both boxes visible.
            If TOUTC >= TINGC Then
                MsgBox(lingue.LL(809) + " " & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(85))
                ControlloInput = False
                myFrm.MaskEdBox_6.Focus()
            End If
        End If

        If myFrm.MaskEdBox_6.Visible = True And myFrm.MaskEdBox_3.Visible = True Then
            ' A drop of more than 15 degrees fails. A difference converts by the 1.8 factor alone,
            ' so 15 °C prints as 27.0 °F with no +32 offset.
            If (TINGC - TOUTC) > 15 Then

                If UnitàTemperatura = "°C" Then unitaT = FormatNumber(15, 1) & "°C "
                If UnitàTemperatura = "°F" Then unitaT = FormatNumber(27.0, 1) & "°F "

                MsgBox(lingue.LL(842) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(85))
                ControlloInput = False
                myFrm.MaskEdBox_6.Focus()
            End If
        End If

        ' UR passes only from 0 to 50 inclusive. Neither UR check moves focus.
        If UR > 50 Then
            MsgBox(lingue.LL(86) + ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(88))
            ControlloInput = False
        End If

        If UR < 0 Then
            MsgBox(lingue.LL(87) + ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(88))
            ControlloInput = False
        End If

        ' The ambient upper bound is TAMB_Max, which is 45 by default or 48 with RB_Icep. Focus
        ' goes to MaskEdBox_12.
        If TAMB > TAMB_Max Then

            If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TAMB_Max, 1) & "°C "
            If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TAMB_Max * 1.8 + 32, 1) & "°F "


            MsgBox(lingue.LL(89) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(91))
            myFrm.MaskEdBox_12.Focus()
            ControlloInput = False
        End If

        ' The lower ambient bound is set to -20 °C whatever was passed, and it also applies to
        ' TAMB_minima below. It prints as -4.0 °F.
        TAMB_min = -20

        If TAMB < TAMB_min Then

            If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TAMB_min, 1) & "°C "
            If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TAMB_min * 1.8 + 32, 1) & "°F "

            MsgBox(lingue.LL(90) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(91))
            myFrm.MaskEdBox_12.Focus()
            ControlloInput = False
        End If


        ' TAMB_minima gets the same range and messages as TAMB, but focus goes to MaskEdBox_13.
        If TAMB_minima > TAMB_Max Then
            If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TAMB_Max, 1) & "°C "
            If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TAMB_Max * 1.8 + 32, 1) & "°F "

            MsgBox(lingue.LL(89) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(91))
            myFrm.MaskEdBox_13.Focus()
            ControlloInput = False
        End If

        If TAMB_minima < TAMB_min Then

            If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TAMB_min, 1) & "°C "
            If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TAMB_min * 1.8 + 32, 1) & "°F "

            MsgBox(lingue.LL(90) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(91))
            myFrm.MaskEdBox_13.Focus()
            ControlloInput = False
        End If

        ' TAMB_minima must not exceed TAMB, so equal values pass. The message shown here has no
        ' limit value in it.
        If TAMB_minima > TAMB Then

            If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TAMB_min, 1) & "°C "
            If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TAMB_min * 1.8 + 32, 1) & "°F "


            MsgBox(lingue.LL(582), MsgBoxStyle.OkOnly)
            myFrm.MaskEdBox_13.Focus()
            ControlloInput = False
        End If

        'controllo taglie centrifughi
        If AIR = 1 And CENTRIFUGAL = 1 Then
            Dim pascal1 As Double = 50      'modificato il 14/05/2015
            Dim pascal2 As Double = IIf(myFrm.RB_Icep.Checked, 130, 300)
            If PREV_CENTRIFUGHI_PASCAL < pascal1 Then
                MsgBox(lingue.LL(858) + " " & FormatNumber(pascal1, 1) & " Pascal " & ChrW(13) & lingue.LL(110), _
                       MsgBoxStyle.Exclamation, lingue.LL(860))
                myFrm.MaskEdBox_14.Focus()
                ControlloInput = False
            End If

            If PREV_CENTRIFUGHI_PASCAL > pascal2 Then
                MsgBox(lingue.LL(859) + " " & FormatNumber(pascal2, 1) & " Pascal " & ChrW(13) & lingue.LL(110), _
                       MsgBoxStyle.Exclamation, lingue.LL(860))
                myFrm.MaskEdBox_14.Focus()
                ControlloInput = False
            End If
        End If

        ' The TAC, TCC and FFC checks run only when AIR is 0. TAC_Max is set to 48 here, the same
        ' as its default.
        If AIR = 0 Then

            TAC_Max = 48

            If TAC > TAC_Max Then

                If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TAC_Max, 1) & "°C "
                If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TAC_Max * 1.8 + 32, 1) & "°F "


                MsgBox(lingue.LL(93) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(95))
                myFrm.MaskEdBox_4.Focus()
                ControlloInput = False
            End If

            ' TAC_min is not reassigned, so the caller's value applies (15 by default).
            If TAC < TAC_min Then

                If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TAC_min, 1) & "°C "
                If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TAC_min * 1.8 + 32, 1) & "°F "


                MsgBox(lingue.LL(94) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(95))
                myFrm.MaskEdBox_4.Focus()
                ControlloInput = False
            End If

            If TCC > TCC_Max Then

                If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TCC_Max, 1) & "°C "
                If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TCC_Max * 1.8 + 32, 1) & "°F "

                MsgBox(lingue.LL(96) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(48))
                ControlloInput = False

                myFrm.MaskEdBox_8.Focus()
            End If

            ' The delta check sits in the Else branch, so a TCC below TCC_min produces one message
            ' rather than two.
            If TCC < TCC_min Then

                If UnitàTemperatura = "°C" Then unitaT = FormatNumber(TCC_min, 1) & "°C "
                If UnitàTemperatura = "°F" Then unitaT = FormatNumber(TCC_min * 1.8 + 32, 1) & "°F "


                MsgBox(lingue.LL(97) + " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(48))
                ControlloInput = False
                myFrm.MaskEdBox_8.Focus()
            Else
                ' TCC must exceed TAC by at least Delta_TCC_TAC, which is 10 by default. For
                ' example, TAC 40 and TCC 48 give 8, which is below 10 and fails. In °F the limit
                ' prints as 10*1.8 = 18, with no offset because it is a difference.
                If TCC - TAC < Delta_TCC_TAC Then

                    If UnitàTemperatura = "°C" Then unitaT = FormatNumber(Delta_TCC_TAC, 1) & "°C "
                    If UnitàTemperatura = "°F" Then unitaT = FormatNumber(Delta_TCC_TAC * 1.8) & "°F "

                    MsgBox(lingue.LL(98) & " " & unitaT & ChrW(13) & lingue.LL(110), MsgBoxStyle.Exclamation, "DELTA T")
                    myFrm.MaskEdBox_8.Focus()
                    ControlloInput = False
                End If
            End If

            ' FFC is compared with 0.001 whatever the fouling value. fouling only chooses which
            ' unit text the message shows. If fouling is not 0, 1 or 2, no message appears, but
            ' focus still moves and the result is still False.
            If FFC > 0.001 Then

                If fouling = 0 Then MsgBox(lingue.LL(99) + " 0.001 m" & Chr(178) & "h°C/kcal. " + lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(100))
                If fouling = 1 Then MsgBox(lingue.LL(99) + " 0.0048 ft" & Chr(178) & "h°F/BTU. " + lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(100))
                If fouling = 2 Then MsgBox(lingue.LL(99) + "0.00086 m" & Chr(178) & "°C/Watt. " + lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(100))
                myFrm.MaskEdBox_9.Focus()
                ControlloInput = False
            End If

            ' A negative FFC fails, while zero is accepted.
            If FFC < 0 Then

                MsgBox(lingue.LL(101) + lingue.LL(110), MsgBoxStyle.Exclamation, lingue.LL(100))
                myFrm.MaskEdBox_9.Focus()
                ControlloInput = False

            End If

        End If

        If ControlloInput = False Then Exit Function
    End Function

End Module
