' Estimates a frost temperature and a preheat temperature rise from winter indoor and outdoor
' design conditions. Preheat treats saturation humidity ratio as a cubic in temperature with
' coefficients A to D. It finds where a straight line from the indoor state crosses that curve,
' using the trigonometric three-root form in CosPhi and Arccos. CosPhi reads A to D and Wi from
' shared fields and leaves P and Alpha there, so Preheat must set its inputs first and read P and
' Alpha right after each CosPhi call. Preheat2 hands the whole calculation to AirXDLL.
Option Strict Off
Option Explicit On
Public Class FrostControl
    Private Shared S As Double
    Private Shared Wi As Double
    Private Shared A As Double
    Private Shared B As Double
    Private Shared C As Double
    Private Shared D As Double
    Private Shared Alpha, Beta As Double
    Private Shared x, P, Q, R As Double

    Public Sub Preheat(ByRef Tfrost As Double, ByRef Capacity As Double)
        Dim Delta, M, ys, D1, D2, D3, D4, D5, value1, value2, cphi, Phi, Tfrost1 As Double
        Dim S1, Z, tfr, Wiz, Wos, Alpha1, Beta1 As Double
        Dim Qs, Qr As Double
        Dim message, title As String
        ' Saturation humidity ratio is modelled as W = A + B*T + C*T^2 + D*T^3, and CosPhi reads
        ' these coefficients from the shared fields.
        A = 5.5125
        B = 0.27174
        C = 0.007332
        D = 0.000146

        Wi = WetBulbHR(gProjectData.TELBENEXDesignConditions.WinterDBIndoor, gloWbwini)
        ' Below -20 the outdoor humidity ratio is taken as zero and -20 stands in for the outdoor
        ' temperature in the slope. For example, an indoor temperature of 20 gives Qr = 40 / Wi.
        If gProjectData.TELBENEXDesignConditions.WinterDBOutdoor >= -20 Then
            Try
                Wos = HumidityRatio(0.8, gProjectData.TELBENEXDesignConditions.WinterDBOutdoor)
                Qr = (gProjectData.TELBENEXDesignConditions.WinterDBIndoor - gProjectData.TELBENEXDesignConditions.WinterDBOutdoor) / (Wi - Wos)
            Catch ex As Exception
            End Try
        Else
            Try
                Wos = 0.0
                Qr = (gProjectData.TELBENEXDesignConditions.WinterDBIndoor + 20) / (Wi - Wos)
            Catch ex As Exception
            End Try
        End If

        ' Qr is the temperature change per unit of humidity ratio along the indoor-to-outdoor
        ' line. CosPhi builds the cubic for where a line with that slope through the indoor state
        ' meets saturation.
        cphi = CosPhi(Qr)
        Select Case cphi
            ' Below -1 the three-real-root form has no solution, and the code treats this as no
            ' frost control being needed.
            Case Is < -1#
                message = "Frost control is not required at these conditions."
                message = message & vbNewLine & "You may enter values manually, however, this will"
                message = message & vbNewLine & "result in excessive energy use and reduced savings."
                title = "Estimate of Preheater Parameters"
                DevExpress.XtraEditors.XtraMessageBox.Show(message, title, MessageBoxButtons.OK, MessageBoxIcon.None)
                Capacity = 0.0
                Tfrost = gProjectData.TELBENEXDesignConditions.WinterDBOutdoor
                Exit Sub
            Case -1#
                Phi = 3.14149
                value2 = 2 * Math.Sqrt(-1 * Alpha / 3) * Math.Cos(4.1866666666666665 + (Phi / 3@)) - (P / 3@)
                value1 = 2 * Math.Sqrt(-1 * Alpha / 3) * Math.Cos(Phi / 3@) - (P / 3@)
                Tfrost1 = (value2 + value1) / 2
            Case Is > -1
                Phi = Arccos(cphi)
                M = cphi
                ' Delta starts at zero, so the loop runs unless cphi is already within 0.00001 of
                ' zero. Each pass averages two roots, recomputes the slope to that saturation
                ' point, and stops once cos(phi) changes by less than 0.00001.
                Do While Math.Abs(M - Delta) > 0.00001
                    value2 = 2 * Math.Sqrt(-1 * Alpha / 3) * Math.Cos(4.1866666666666665 + (Phi / 3@)) - (P / 3@)
                    value1 = 2 * Math.Sqrt(-1 * Alpha / 3) * Math.Cos(Phi / 3@) - (P / 3@)

                    Tfrost1 = (value2 + value1) / 2

                    ys = SaturationHR(Tfrost1, gloElevation)
                    Qs = (gProjectData.TELBENEXDesignConditions.WinterDBIndoor - Tfrost1) / (Wi - ys)
                    Delta = M
                    M = CosPhi(Qs)
                    Phi = Arccos(M)
                Loop
        End Select

        ' Finds the temperature at which the converged line from the indoor state reaches the
        ' outdoor humidity Wos, then subtracts the outdoor temperature to get the required rise.
        Capacity = gProjectData.TELBENEXDesignConditions.WinterDBIndoor - (Qs * (Wi - Wos)) - gProjectData.TELBENEXDesignConditions.WinterDBOutdoor
        Try
            D1 = 0.8 * A
        Catch ex As Exception
        End Try

        ' Repeats the cubic solve against 0.8 times the saturation curve, along the line with the
        ' converged slope Qs.
        D2 = 0.8 * B
        D3 = 0.8 * C
        D4 = 0.8 * D
        value1 = D3 / D4
        value2 = (D2 - (1 / Qs)) / D4
        S1 = (D1 + (gProjectData.TELBENEXDesignConditions.WinterDBIndoor / Qs) - Wi) / D4


        Alpha1 = (3 * value2 - (value1 * value1)) / 3
        Beta1 = ((2 * (value1 * value1 * value1)) - (9 * value1 * value2) + (27 * S1)) / 27

        D5 = -(Beta1 / 2) / Math.Sqrt(-Alpha1 * Alpha1 * Alpha1 / 27#)

        Z = Arccos(D5)

        ' tfr takes the root with the added angle offset, and subtracting value1 / 3 below undoes
        ' the depressed-cubic shift.
        tfr = 2 * Math.Sqrt(-Alpha1 / 3) * Math.Cos((Z / 3) + 4.188786666666666)
        Wiz = 2 * Math.Sqrt(-Alpha1 / 3) * Math.Cos(Z / 3)

        Tfrost = tfr - (value1 / 3)
    End Sub

    Public Function CosPhi(ByVal Slope As Double) As Double
        Try
            x = 1 / Slope
        Catch ex As Exception
        End Try
        P = C / D
        Q = (B - x) / D
        R = (A - Wi + (x * gProjectData.TELBENEXDesignConditions.WinterDBIndoor)) / D

        Alpha = (3 * Q - (P * P)) / 3
        Beta = ((2 * (P * P * P)) - (9 * P * Q) + (27 * R)) / 27

        CosPhi = -(Beta / 2) / Math.Sqrt(-Alpha * Alpha * Alpha / 27#)
    End Function
    Public Function Arccos(ByVal x As Double) As Double

        ' Uses arccos(x) = pi/2 - arcsin(x), written with Atan, so it is defined only for x
        ' strictly between -1 and 1.
        Arccos = Math.Atan(-x / Math.Sqrt(-x * x + 1)) + 2! * Math.Atan(1)
    End Function

    Public Shared Sub Preheat2(ByRef Tfrost As Double, ByRef Capacity As Double)

        Dim Inputs As New AirXDLL.Inputs
        With Inputs
            .Elevation = gloElevation

            .OutDBWin = gProjectData.TELBENEXDesignConditions.WinterDBOutdoor
            .InWBWin = gProjectData.TELBENEXDesignConditions.WinterWBIndoor
            .InDBWin = gProjectData.TELBENEXDesignConditions.WinterDBIndoor

        End With


        Dim Outputs As New AirXDLL.Outputs
        Dim Calculator As New AirXDLL.Calculate
        Dim Errors As New List(Of AirXDLL.ErrFlags)

        ' The call fills Errors, but this method does not read it; the results come back through
        ' Outputs.
        Call Calculator.CalculatePreHeat2(Inputs, Outputs, Errors)

        Tfrost = Outputs.TFrost
        Capacity = Outputs.Capacity

        ' A zero capacity produces the same no-frost-control message that Preheat shows.
        If Capacity = 0 Then
            Dim message As String = "Frost control is not required at these conditions."
            message = message & vbNewLine & "You may enter values manually, however, this will"
            message = message & vbNewLine & "result in excessive energy use and reduced savings."
            Dim title As String = "Estimate of Preheater Parameters"
            DevExpress.XtraEditors.XtraMessageBox.Show(message, title, MessageBoxButtons.OK, MessageBoxIcon.None)
        End If
    End Sub

End Class
