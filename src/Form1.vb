' Computes a rifle bullet's trajectory from the form's inputs when Button1 is clicked, and shows
' the hold and wind corrections, remaining velocity, energy and time of flight. Velocity is
' converted to feet per second and placed in one of a set of velocity bands. Each band supplies
' quadratic fits for a space function S and a time function T. For a distance X, the code adds X
' divided by the density-corrected coefficient to S(muzzle), selects a band again from the result
' and inverts the quadratic to get the remaining velocity. A three-pass GoTo loop evaluates the
' zero distance and then the target distance, and their difference gives the hold. The whole
' computation runs twice: first with the angle's cosine applied to the distance, then without it,
' and the first result is carried to the second through TextBox1.
Imports System
Imports System.Windows.Forms

''' <summary>
''' One form holds every input control, every output box and all the working state of the ballistic
''' computation.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' All working values are class fields, so both halves of Button1_Click share them and they
    ''' keep their values between clicks; in particular VB1, ag, bs, cs, at, bt and ct keep the
    ''' previous band's numbers whenever no band condition matches.
    ''' </summary>
    Dim v, al, tf, g, j4c, D, X, e1, e2, e3, ps, j1, j2, j3, j4, j4b, j5, j6, j7, j8, dx As Double
    Dim r2, af, rf, ro, c1, u, en, F As Double
    Dim tu, tv, t, YM, Df, pa, pc, H As Double
    Dim ct, bt, at, cs, bs, ag As Double
    Dim su, sv As Double
    Dim vv1, vv2, vv3, Vent, var, t2, md As Double
    Dim q1, q3 As Double
    Dim VB1, M, HM As Double
    Dim j7a, j7b, cor, MOA As Double
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Application.Exit()

    End Sub

    Private Sub Panel1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Reads every input and runs the trajectory computation twice, with and without the slant
    ''' cosine. It writes the hold in centimetres and in clicks, the wind drift in centimetres and
    ''' in clicks, and the remaining velocity, energy and time of flight.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' A decimal comma, as in the default "0,495", or a point reads the same on any machine.
        ' Non-numeric text throws here, before any output changes.
        MOA = Double.Parse(TextBox4.Text.Replace(",", "."), Globalization.CultureInfo.InvariantCulture)

        ' Cosine of the angle entered in degrees; for example 30 gives 0.866 and 0 gives 1. Only
        ' the first computation multiplies the target distance by it.
        cor = Math.Cos((Coseno.Value * Math.PI) / 180)
        ' Metres per second times 3.281 gives feet per second, and Int floors it; for example 800
        ' m/s gives 2624.8, which becomes 2624 and falls in the 2500 to 3000 band.
        v = Int((NumericUpDown1.Value) * 3.281)               'velocita' metri al secondo (inizializazzione)
        al = (NumericUpDown4.Value) * 3.281                  'altitudine piedi
        ' Celsius to Fahrenheit; for example 15 gives 15/5*9+32 = 59.
        tf = (NumericUpDown5.Value / 5) * 9 + 32      'temperatura gradi fahrenheit
        ' Read as MOA is, so the default text "0,495" is 0.495 on any machine.
        c1 = Double.Parse(TextBox9.Text.Replace(",", "."), Globalization.CultureInfo.InvariantCulture)    'coeff.balistico *per avere risultati piu' aderenti agli specifici software
        H = (NumericUpDown10.Value / 10)                         'altezza centro ottica mm divisi x 10
        g = (NumericUpDown7.Value)                                  'peso ogiva in grani
        t2 = (NumericUpDown6.Value)                     'distanza x taratura mirino metri
        ' Altitude factor for air density as a quadratic in feet; at 0 ft it is exactly 1 and it
        ' falls as altitude rises.
        af = 1 - 3.59596 * 10 ^ (-5) * al + (4.7741 * 10 ^ (-10)) * al ^ 2
        ' Ratio of absolute temperatures in Rankine (459.67 + °F); at 59 °F it is 518.67/518.67 =
        ' 1, so sea level at 15 °C gives ro = 1.
        rf = 518.67 / (459.67 + tf)
        ' ro scales the ballistic coefficient as c1/ro everywhere below, so thinner air (ro < 1)
        ' acts like a larger coefficient.
        ro = af * rf
        md = NumericUpDown3.Value
        X = md * 3.2808                                        'distanza expo metri convertita in piedi
        ' Pass counters for the GoTo loop; they must be reset on every click, because values left
        ' at 4 and 1 from a previous click would make the first pass exit at once with stale e1.
        q1 = 0
        q3 = 0

        ' The velocity bands are half-open and join end to end from 300 to 4500 ft/s, so at most
        ' one block assigns. VB1 is the band's centre, and ag/bs/cs and at/bt/ct are the fits S(v)
        ' = ag + bs(v-VB1) + cs(v-VB1)² and T(v) = at + bt(v-VB1) + ct(v-VB1)². A v outside
        ' 300..4500 leaves the previous coefficients in place.
        If v >= 300 And v < 400 Then
            VB1 = 350
            ag = 39663
            bs = -63.768
            cs = 0.0758391
            at = 49.699
            bt = -0.1845
            ct = 0.000482396
        End If
        If v >= 400 And v < 500 Then
            VB1 = 450
            ag = 33958.1
            bs = -51.756
            cs = 0.0473157
            at = 35.269
            bt = -0.115879
            ct = 0.000234824
        End If
        If v >= 500 And v < 600 Then
            VB1 = 550
            ag = 29218.7
            bs = -43.64
            cs = 0.035161
            at = 25.7322
            bt = -0.079629
            ct = 0.000136695
        End If
        If v >= 600 And v < 700 Then
            VB1 = 650
            ag = 25192.0
            bs = -37.095
            cs = 0.0311391
            at = 18.9904
            bt = -0.057305
            ct = 0.0000920586
        End If
        If v >= 700 And v < 800 Then
            VB1 = 750
            ag = 21792.0
            bs = -30.896
            cs = 0.0313196
            at = 14.1144
            bt = -0.041349
            ct = 0.000069381
        End If
        If v >= 800 And v < 900 Then
            VB1 = 850
            ag = 19020.1
            bs = -24.4588
            cs = 0.0330303
            at = 10.6366
            bt = -0.0288527
            ct = 0.0000558719
        End If
        If v >= 900 And v < 1000 Then
            VB1 = 950
            ag = 16906.5
            bs = -17.8388
            cs = 0.0325134
            at = 8.27886
            bt = -0.01884
            ct = 0.0000441677
        End If
        If v >= 1000 And v < 1050 Then
            VB1 = 1025
            ag = 15747.2
            bs = -13.2423
            cs = 0.0276581
            at = 7.10211
            bt = -0.0129298
            ct = 0.0000332035
        End If
        If v >= 1050 And v < 1075 Then
            VB1 = 1062.5
            ag = 15288.1
            bs = -11.3183
            cs = 0.023346
            at = 6.66207
            bt = -0.0106524
            ct = 0.0000268757
        End If
        If v >= 1075 And v < 1100 Then
            VB1 = 1087.5
            ag = 15019.2
            bs = -10.2383
            cs = 0.0199585
            at = 6.41183
            bt = -0.00941688
            ct = 0.000022611
        End If
        If v >= 1100 And v < 1110 Then
            VB1 = 1105.0
            ag = 14846.0
            bs = -9.58136
            cs = 0.0164795
            at = 6.25378
            bt = -0.00866849
            ct = 0.000020396
        End If
        If v >= 1110 And v < 1120 Then
            VB1 = 1115.0
            ag = 14751.9
            bs = -9.23136
            cs = 0.0165939
            at = 6.16907
            bt = -0.00828369
            ct = 0.0000183284
        End If
        If v >= 1120 And v < 1130 Then
            VB1 = 1125.0
            ag = 14661.2
            bs = -8.93002
            cs = 0.0147629
            at = 6.08802
            bt = -0.00793184
            ct = 0.0000170991
        End If
        If v >= 1130 And v < 1150 Then
            VB1 = 1140.0
            ag = 14530.6
            bs = -8.482
            cs = 0.0116909
            at = 5.97274
            bt = -0.00745342
            ct = 0.0000150953
        End If
        If v >= 1150 And v < 1250 Then
            VB1 = 1200.0
            ag = 14062.5
            bs = -7.2568
            cs = 0.00850001
            at = 5.57228
            bt = -0.006058000028133392
            ct = 0.0000096174
        End If
        If v >= 1250 And v < 1500 Then
            VB1 = 1375.0
            ag = 12977.5
            bs = -5.5464
            cs = 0.00306207
            at = 4.72557
            bt = -0.00405656
            ct = 0.00000372586
        End If
        If v >= 1500 And v < 2000 Then
            VB1 = 1750.0
            ag = 11189.1
            bs = -4.31589
            cs = 0.000960342
            at = 3.56969
            bt = -0.00249074
            ct = 0.00000127366
        End If
        If v >= 2000 And v < 2500 Then
            VB1 = 2250.0
            ag = 9222.06
            bs = -3.66916
            cs = 0.00045401
            at = 2.57801
            bt = -0.00163915
            ct = 0.000000568494
        End If
        If v >= 2500 And v < 3000 Then
            VB1 = 2750.0
            ag = 7492.73
            bs = -3.26733
            cs = 0.000371407
            at = 1.88267
            bt = -0.001192399999126792
            ct = 0.000000352828
        End If
        If v >= 3000 And v < 3500 Then
            VB1 = 3250.0
            ag = 5950.45
            bs = -2.90704
            cs = 0.000348885
            at = 1.36656
            bt = -0.000897071
            ct = 0.000000245908
        End If
        If v >= 3500 And v < 4000 Then
            VB1 = 3750.0
            ag = 4582.38
            bs = -2.57414
            cs = 0.000310524
            at = 0.974457
            bt = -0.000688003
            ct = 0.000000174925
        End If
        If v >= 4000 And v < 4500 Then
            VB1 = 4250.0
            ag = 3369.09
            bs = -2.29123
            cs = 0.000257709
            at = 0.670381
            bt = -0.000540083
            ct = 0.000000124357
        End If
        ' S and T of the muzzle velocity are computed once, before the loop label just below, so
        ' every pass reuses them and only X changes between passes.
        sv = ag + bs * (v - VB1) + cs * (v - VB1) ^ 2
        tv = at + bt * (v - VB1) + ct * (v - VB1) ^ 2
        'esegue-----------------------------------------
3:      su = sv + (X / (c1 / ro))
        'cambio equazione
        If su <= 43041 And su > 36664.2 Then
            ' The su limits are S at the velocity band edges: S(300) = 39663 + 63.768*50 +
            ' 0.0758391*2500 = 43041 and S(400) = 39663 - 3188.4 + 189.6 = 36664.2. S falls as
            ' velocity rises, so these blocks select the band of the slowed bullet, and an su
            ' above 43041 or at most 2812.29 keeps the muzzle band's coefficients.
            VB1 = 350
            ag = 39663
            bs = -63.768
            cs = 0.0758391
            at = 49.699
            bt = -0.1845
            ct = 0.000482396
        End If
        If su <= 36664.2 And su > 31488.6 Then
            VB1 = 450
            ag = 33958.1
            bs = -51.756
            cs = 0.0473157
            at = 35.269
            bt = -0.115879
            ct = 0.000234824
        End If
        If su <= 31488.6 And su > 27124.6 Then
            VB1 = 550
            ag = 29218.7
            bs = -43.64
            cs = 0.035161
            at = 25.7322
            bt = -0.079629
            ct = 0.000136695
        End If
        If su <= 27124.6 And su > 23415.1 Then
            VB1 = 650
            ag = 25192.0
            bs = -37.095
            cs = 0.0311391
            at = 18.9904
            bt = -0.057305
            ct = 0.0000920586
        End If
        If su <= 23415.1 And su > 20325.5 Then
            VB1 = 750
            ag = 21792.0
            bs = -30.896
            cs = 0.0313196
            at = 14.1144
            bt = -0.041349
            ct = 0.000069381
        End If
        If su <= 20325.5 And su > 17879.9 Then
            VB1 = 850
            ag = 19020.1
            bs = -24.4588
            cs = 0.0330303
            at = 10.6366
            bt = -0.0288527
            ct = 0.0000558719
        End If
        If su <= 17879.9 And su > 16095.6 Then
            VB1 = 950
            ag = 16906.5
            bs = -17.8388
            cs = 0.0325134
            at = 8.27886
            bt = -0.01884
            ct = 0.0000441677
        End If
        If su <= 16095.6 And su > 15433.3 Then
            VB1 = 1025
            ag = 15747.2
            bs = -13.2423
            cs = 0.0276581
            at = 7.10211
            bt = -0.0129298
            ct = 0.0000332035
        End If
        If su <= 15433.3 And su > 15150.3 Then
            VB1 = 1062.5
            ag = 15288.1
            bs = -11.3183
            cs = 0.023346
            at = 6.66207
            bt = -0.0106524
            ct = 0.0000268757
        End If
        If su <= 15150.3 And su > 14894.3 Then
            VB1 = 1087.5
            ag = 15019.2
            bs = -10.2383
            cs = 0.0199585
            at = 6.41183
            bt = -0.00941688
            ct = 0.000022611
        End If
        If su <= 14894.3 And su > 14798.5 Then
            VB1 = 1105.0
            ag = 14846.0
            bs = -9.58136
            cs = 0.0164795
            at = 6.25378
            bt = -0.00866849
            ct = 0.000020396
        End If
        If su <= 14798.5 And su > 14706.2 Then
            VB1 = 1115.0
            ag = 14751.9
            bs = -9.23136
            cs = 0.0165939
            at = 6.16907
            bt = -0.00828369
            ct = 0.0000183284
        End If
        If su <= 14706.2 And su > 14616.9 Then
            VB1 = 1125.0
            ag = 14661.2
            bs = -8.93002
            cs = 0.0147629
            at = 6.08802
            bt = -0.00793184
            ct = 0.0000170991
        End If
        If su <= 14616.9 And su > 14447 Then
            VB1 = 1140.0
            ag = 14530.6
            bs = -8.482
            cs = 0.0116909
            at = 5.97274
            bt = -0.00745342
            ct = 0.0000150953
        End If
        If su <= 14447 And su > 13720.5 Then
            VB1 = 1200.0
            ag = 14062.5
            bs = -7.2568
            cs = 0.00850001
            at = 5.57228
            bt = -0.006058000028133392
            ct = 0.0000096174
        End If
        If su <= 13720.5 And su > 12330.3 Then
            VB1 = 1375.0
            ag = 12977.5
            bs = -5.5464
            cs = 0.00306207
            at = 4.72557
            bt = -0.00405656
            ct = 0.00000372586
        End If
        If su <= 12330.3 And su > 10168.1 Then
            VB1 = 1750.0
            ag = 11189.1
            bs = -4.31589
            cs = 0.000960342
            at = 3.56969
            bt = -0.00249074
            ct = 0.00000127366
        End If
        If su <= 10168.1 And su > 8332.83 Then
            VB1 = 2250.0
            ag = 9222.06
            bs = -3.66916
            cs = 0.00045401
            at = 2.57801
            bt = -0.00163915
            ct = 0.000000568494
        End If
        If su <= 8332.83 And su > 6699.05 Then
            VB1 = 2750.0
            ag = 7492.73
            bs = -3.26733
            cs = 0.000371407
            at = 1.88267
            bt = -0.001192399999126792
            ct = 0.000000352828
        End If
        If su <= 6699.05 And su > 5245.45 Then
            VB1 = 3250.0
            ag = 5950.45
            bs = -2.90704
            cs = 0.000348885
            at = 1.36656
            bt = -0.000897071
            ct = 0.000000245908
        End If
        If su <= 5245.45 And su > 3958.11 Then
            VB1 = 3750.0
            ag = 4582.38
            bs = -2.57414
            cs = 0.000310524
            at = 0.974457
            bt = -0.000688003
            ct = 0.000000174925
        End If
        If su <= 3958.11 And su > 2812.29 Then
            VB1 = 4250.0
            ag = 3369.09
            bs = -2.29123
            cs = 0.000257709
            at = 0.670381
            bt = -0.000540083
            ct = 0.000000124357
        End If

        ' Solves cs·d² + bs·d + (ag - su) = 0 for d = u - VB1 with the minus root, which gives d =
        ' 0 when su equals ag; for example su = 39663 in the 350 band gives u = 350.
        u = VB1 + ((-bs - Math.Sqrt(bs ^ 2 - 4 * cs * (ag - su))) / (2 * cs))
        ' u² times weight in grains divided by about 2*32.17*7000 gives foot-pounds.
        en = (u ^ 2 * g) / 450400
        ' F is a quadratic in the ratio of remaining to muzzle velocity, centred on 0.65; it
        ' serves as the drop factor in D = F·t².
        F = 14.0069 + 6.59285 * ((u / v) - 0.65) - 1.94051 * ((u / v) - 0.65) ^ 2
        tu = at + bt * (u - VB1) + ct * (u - VB1) ^ 2
        ' Time of flight is the difference of the T fits scaled by the density-corrected
        ' coefficient; at X = 0, u equals v, so t comes out 0.
        t = c1 / ro * (tu - tv)
        ' F·t² is in feet; 12 and 2.54 turn it into centimetres.
        D = 12 * F * (t ^ 2) * 2.54
        YM = 0.436 * 32.2 * ((t) ^ 2)
        ' The lag time (flight time minus X/v) is multiplied by 176 and then by 2.54.
        Df = 176 * ((t) - (X / v)) * 2.54
        pa = u * 0.3048
        ' 0.1383 converts foot-pounds to kilogram-force metres.
        pc = en * 0.1383
        HM = YM - 0.4 * H
        ' HM is clamped so it is never negative.
        If HM < 0 Then HM = 0
        ' At X = 0 the time, drop, ordinate and HM are forced to zero. The e3 branch avoids
        ' dividing by X/300 and uses the sight height H.
        If X = 0 Then t = 0
        If X = 0 Then D = 0
        If X = 0 Then YM = 0
        If X = 0 Then HM = 0
        If X = 0 Then
            e3 = H
        Else
            ' Drop plus sight height, both in centimetres, divided by the distance in 300 ft
            ' units, gives centimetres per 300 ft; this lets values at two distances be compared.
            e3 = (D + H) / ((X) / 300)
        End If
        If X = 0 Then t = 0
        If X = 0 Then D = 0
        If X = 0 Then
            e3 = H
        Else
            e3 = (D + H) / ((X) / 300)
        End If

        ' The loop makes three passes. The first, with q1 = 0, sets q1 = 4 and reruns at the zero
        ' distance t2. The second sets q3 = 1, stores that result in e1 and reruns at the target
        ' distance. The third stores e2 and falls through.
        If q1 = 4 And q3 = 1 Then
            e2 = e3
        Else
            If q1 = 4 Then
                q3 = 1
            Else
                q1 = 4
                If q1 = 4 Then

                    ' Zero distance in metres converted to feet and floored.
                    X = Int((3.2808 * t2))
                    GoTo 3

                End If
            End If
            e1 = e3
            ' Target distance in feet, reduced by the slant cosine for this first computation.
            dx = 3.2808 * md * cor
            X = dx
            GoTo 3
        End If
        'fine loop
        If cor = 0 Then j1 = (Int((X) * 10 / 3.2808 + 0.49)) / 10
        ' Converts X back to metres, divides by cor to undo the slant factor and rounds to one
        ' decimal. Adding 0.49 before Int rounds .51 up and .50 down; the line above handles cor =
        ' 0 without dividing.
        If cor <> 0 Then j1 = (Int(((X) * 10 / 3.2808 + 0.49) / cor)) / 10
        ' Grains times 0.0648 gives grams; the flooring and division by 10000 give kilograms
        ' truncated to 0.1 g.
        ps = Int(g * 0.0648 * 10) / 10000
        j2 = Int(pa + 0.49)
        j3 = Int(1000 * t + 0.49) / 1000
        ' Difference between the per-300-ft values at the zero distance and at the target
        ' distance; a target beyond zero has the larger drop, so e2 > e1 and j4 is negative.
        j4 = e1 - e2
        ' Multiplying back by X/300 turns the per-300-ft difference into centimetres at the target
        ' distance, rounded to one decimal.
        j4b = Int((j4 * (X / 300)) * 10 + 0.49) / 10
        j5 = Int(Df * 10 + 0.49) / 10
        j6 = Int(pc + 0.49)
        j7 = Int(D * 10 + 0.49) / 10
        j8 = Int((HM) * 10 + 0.49) / 10
        j7b = j7
        ' At zero distance the hold is minus the sight height.
        If X = 0 Then j4b = -H

        dx = 3.2808 * md




        ' Horizontal distance in whole metres, floored, from the same cosine and distance inputs.
        TextBox6.Text = Int((Math.Cos((Coseno.Value * Math.PI) / 180)) * NumericUpDown3.Value)
        ' The slant-corrected hold is stored here and read back into var after the second
        ' computation overwrites j4b.
        TextBox1.Text = j4b

        ' The second computation repeats the input reading and the loop. Its final pass uses the
        ' distance without the cosine, and it supplies the velocity, energy and time shown in the
        ' labels.
        cor = Math.Cos((Coseno.Value * Math.PI) / 180)

        v = Int((NumericUpDown1.Value) * 3.281)               'velocita' metri al secondo (inizializazzione)
        al = (NumericUpDown4.Value) * 3.281                  'altitudine piedi
        tf = (NumericUpDown5.Value / 5) * 9 + 32      'temperatura gradi fahrenheit
        c1 = Double.Parse(TextBox9.Text.Replace(",", "."), Globalization.CultureInfo.InvariantCulture)    'coeff.balistico *per avere risultati piu' aderenti agli specifici software
        H = (NumericUpDown10.Value / 10)                         'altezza centro ottica mm divisi x 10
        g = (NumericUpDown7.Value)                                  'peso ogiva in grani
        t2 = (NumericUpDown6.Value)                     'distanza x taratura mirino metri
        af = 1 - 3.59596 * 10 ^ (-5) * al + (4.7741 * 10 ^ (-10)) * al ^ 2
        rf = 518.67 / (459.67 + tf)
        ro = af * rf
        md = NumericUpDown3.Value
        X = md * 3.2808                                        'distanza expo metri convertita in piedi
        ' The same reset as before is required here, because the first loop left q1 = 4 and q3 =
        ' 1.
        q1 = 0
        q3 = 0

        If v >= 300 And v < 400 Then
            VB1 = 350
            ag = 39663
            bs = -63.768
            cs = 0.0758391
            at = 49.699
            bt = -0.1845
            ct = 0.000482396
        End If
        If v >= 400 And v < 500 Then
            VB1 = 450
            ag = 33958.1
            bs = -51.756
            cs = 0.0473157
            at = 35.269
            bt = -0.115879
            ct = 0.000234824
        End If
        If v >= 500 And v < 600 Then
            VB1 = 550
            ag = 29218.7
            bs = -43.64
            cs = 0.035161
            at = 25.7322
            bt = -0.079629
            ct = 0.000136695
        End If
        If v >= 600 And v < 700 Then
            VB1 = 650
            ag = 25192.0
            bs = -37.095
            cs = 0.0311391
            at = 18.9904
            bt = -0.057305
            ct = 0.0000920586
        End If
        If v >= 700 And v < 800 Then
            VB1 = 750
            ag = 21792.0
            bs = -30.896
            cs = 0.0313196
            at = 14.1144
            bt = -0.041349
            ct = 0.000069381
        End If
        If v >= 800 And v < 900 Then
            VB1 = 850
            ag = 19020.1
            bs = -24.4588
            cs = 0.0330303
            at = 10.6366
            bt = -0.0288527
            ct = 0.0000558719
        End If
        If v >= 900 And v < 1000 Then
            VB1 = 950
            ag = 16906.5
            bs = -17.8388
            cs = 0.0325134
            at = 8.27886
            bt = -0.01884
            ct = 0.0000441677
        End If
        If v >= 1000 And v < 1050 Then
            VB1 = 1025
            ag = 15747.2
            bs = -13.2423
            cs = 0.0276581
            at = 7.10211
            bt = -0.0129298
            ct = 0.0000332035
        End If
        If v >= 1050 And v < 1075 Then
            VB1 = 1062.5
            ag = 15288.1
            bs = -11.3183
            cs = 0.023346
            at = 6.66207
            bt = -0.0106524
            ct = 0.0000268757
        End If
        If v >= 1075 And v < 1100 Then
            VB1 = 1087.5
            ag = 15019.2
            bs = -10.2383
            cs = 0.0199585
            at = 6.41183
            bt = -0.00941688
            ct = 0.000022611
        End If
        If v >= 1100 And v < 1110 Then
            VB1 = 1105.0
            ag = 14846.0
            bs = -9.58136
            cs = 0.0164795
            at = 6.25378
            bt = -0.00866849
            ct = 0.000020396
        End If
        If v >= 1110 And v < 1120 Then
            VB1 = 1115.0
            ag = 14751.9
            bs = -9.23136
            cs = 0.0165939
            at = 6.16907
            bt = -0.00828369
            ct = 0.0000183284
        End If
        If v >= 1120 And v < 1130 Then
            VB1 = 1125.0
            ag = 14661.2
            bs = -8.93002
            cs = 0.0147629
            at = 6.08802
            bt = -0.00793184
            ct = 0.0000170991
        End If
        If v >= 1130 And v < 1150 Then
            VB1 = 1140.0
            ag = 14530.6
            bs = -8.482
            cs = 0.0116909
            at = 5.97274
            bt = -0.00745342
            ct = 0.0000150953
        End If
        If v >= 1150 And v < 1250 Then
            VB1 = 1200.0
            ag = 14062.5
            bs = -7.2568
            cs = 0.00850001
            at = 5.57228
            bt = -0.006058000028133392
            ct = 0.0000096174
        End If
        If v >= 1250 And v < 1500 Then
            VB1 = 1375.0
            ag = 12977.5
            bs = -5.5464
            cs = 0.00306207
            at = 4.72557
            bt = -0.00405656
            ct = 0.00000372586
        End If
        If v >= 1500 And v < 2000 Then
            VB1 = 1750.0
            ag = 11189.1
            bs = -4.31589
            cs = 0.000960342
            at = 3.56969
            bt = -0.00249074
            ct = 0.00000127366
        End If
        If v >= 2000 And v < 2500 Then
            VB1 = 2250.0
            ag = 9222.06
            bs = -3.66916
            cs = 0.00045401
            at = 2.57801
            bt = -0.00163915
            ct = 0.000000568494
        End If
        If v >= 2500 And v < 3000 Then
            VB1 = 2750.0
            ag = 7492.73
            bs = -3.26733
            cs = 0.000371407
            at = 1.88267
            bt = -0.001192399999126792
            ct = 0.000000352828
        End If
        If v >= 3000 And v < 3500 Then
            VB1 = 3250.0
            ag = 5950.45
            bs = -2.90704
            cs = 0.000348885
            at = 1.36656
            bt = -0.000897071
            ct = 0.000000245908
        End If
        If v >= 3500 And v < 4000 Then
            VB1 = 3750.0
            ag = 4582.38
            bs = -2.57414
            cs = 0.000310524
            at = 0.974457
            bt = -0.000688003
            ct = 0.000000174925
        End If
        If v >= 4000 And v < 4500 Then
            VB1 = 4250.0
            ag = 3369.09
            bs = -2.29123
            cs = 0.000257709
            at = 0.670381
            bt = -0.000540083
            ct = 0.000000124357
        End If
        ' S and T of the muzzle velocity are computed again, before label 2, for the second loop.
        sv = ag + bs * (v - VB1) + cs * (v - VB1) ^ 2
        tv = at + bt * (v - VB1) + ct * (v - VB1) ^ 2
        'esegue-----------------------------------------
2:      su = sv + (X / (c1 / ro))
        'cambio equazione
        If su <= 43041 And su > 36664.2 Then
            ' Same su band limits as in the first loop, with the same fallback to the muzzle
            ' band's coefficients.
            VB1 = 350
            ag = 39663
            bs = -63.768
            cs = 0.0758391
            at = 49.699
            bt = -0.1845
            ct = 0.000482396
        End If
        If su <= 36664.2 And su > 31488.6 Then
            VB1 = 450
            ag = 33958.1
            bs = -51.756
            cs = 0.0473157
            at = 35.269
            bt = -0.115879
            ct = 0.000234824
        End If
        If su <= 31488.6 And su > 27124.6 Then
            VB1 = 550
            ag = 29218.7
            bs = -43.64
            cs = 0.035161
            at = 25.7322
            bt = -0.079629
            ct = 0.000136695
        End If
        If su <= 27124.6 And su > 23415.1 Then
            VB1 = 650
            ag = 25192.0
            bs = -37.095
            cs = 0.0311391
            at = 18.9904
            bt = -0.057305
            ct = 0.0000920586
        End If
        If su <= 23415.1 And su > 20325.5 Then
            VB1 = 750
            ag = 21792.0
            bs = -30.896
            cs = 0.0313196
            at = 14.1144
            bt = -0.041349
            ct = 0.000069381
        End If
        If su <= 20325.5 And su > 17879.9 Then
            VB1 = 850
            ag = 19020.1
            bs = -24.4588
            cs = 0.0330303
            at = 10.6366
            bt = -0.0288527
            ct = 0.0000558719
        End If
        If su <= 17879.9 And su > 16095.6 Then
            VB1 = 950
            ag = 16906.5
            bs = -17.8388
            cs = 0.0325134
            at = 8.27886
            bt = -0.01884
            ct = 0.0000441677
        End If
        If su <= 16095.6 And su > 15433.3 Then
            VB1 = 1025
            ag = 15747.2
            bs = -13.2423
            cs = 0.0276581
            at = 7.10211
            bt = -0.0129298
            ct = 0.0000332035
        End If
        If su <= 15433.3 And su > 15150.3 Then
            VB1 = 1062.5
            ag = 15288.1
            bs = -11.3183
            cs = 0.023346
            at = 6.66207
            bt = -0.0106524
            ct = 0.0000268757
        End If
        If su <= 15150.3 And su > 14894.3 Then
            VB1 = 1087.5
            ag = 15019.2
            bs = -10.2383
            cs = 0.0199585
            at = 6.41183
            bt = -0.00941688
            ct = 0.000022611
        End If
        If su <= 14894.3 And su > 14798.5 Then
            VB1 = 1105.0
            ag = 14846.0
            bs = -9.58136
            cs = 0.0164795
            at = 6.25378
            bt = -0.00866849
            ct = 0.000020396
        End If
        If su <= 14798.5 And su > 14706.2 Then
            VB1 = 1115.0
            ag = 14751.9
            bs = -9.23136
            cs = 0.0165939
            at = 6.16907
            bt = -0.00828369
            ct = 0.0000183284
        End If
        If su <= 14706.2 And su > 14616.9 Then
            VB1 = 1125.0
            ag = 14661.2
            bs = -8.93002
            cs = 0.0147629
            at = 6.08802
            bt = -0.00793184
            ct = 0.0000170991
        End If
        If su <= 14616.9 And su > 14447 Then
            VB1 = 1140.0
            ag = 14530.6
            bs = -8.482
            cs = 0.0116909
            at = 5.97274
            bt = -0.00745342
            ct = 0.0000150953
        End If
        If su <= 14447 And su > 13720.5 Then
            VB1 = 1200.0
            ag = 14062.5
            bs = -7.2568
            cs = 0.00850001
            at = 5.57228
            bt = -0.006058000028133392
            ct = 0.0000096174
        End If
        If su <= 13720.5 And su > 12330.3 Then
            VB1 = 1375.0
            ag = 12977.5
            bs = -5.5464
            cs = 0.00306207
            at = 4.72557
            bt = -0.00405656
            ct = 0.00000372586
        End If
        If su <= 12330.3 And su > 10168.1 Then
            VB1 = 1750.0
            ag = 11189.1
            bs = -4.31589
            cs = 0.000960342
            at = 3.56969
            bt = -0.00249074
            ct = 0.00000127366
        End If
        If su <= 10168.1 And su > 8332.83 Then
            VB1 = 2250.0
            ag = 9222.06
            bs = -3.66916
            cs = 0.00045401
            at = 2.57801
            bt = -0.00163915
            ct = 0.000000568494
        End If
        If su <= 8332.83 And su > 6699.05 Then
            VB1 = 2750.0
            ag = 7492.73
            bs = -3.26733
            cs = 0.000371407
            at = 1.88267
            bt = -0.001192399999126792
            ct = 0.000000352828
        End If
        If su <= 6699.05 And su > 5245.45 Then
            VB1 = 3250.0
            ag = 5950.45
            bs = -2.90704
            cs = 0.000348885
            at = 1.36656
            bt = -0.000897071
            ct = 0.000000245908
        End If
        If su <= 5245.45 And su > 3958.11 Then
            VB1 = 3750.0
            ag = 4582.38
            bs = -2.57414
            cs = 0.000310524
            at = 0.974457
            bt = -0.000688003
            ct = 0.000000174925
        End If
        If su <= 3958.11 And su > 2812.29 Then
            VB1 = 4250.0
            ag = 3369.09
            bs = -2.29123
            cs = 0.000257709
            at = 0.670381
            bt = -0.000540083
            ct = 0.000000124357
        End If

        ' Same inverse quadratic as in the first computation.
        u = VB1 + ((-bs - Math.Sqrt(bs ^ 2 - 4 * cs * (ag - su))) / (2 * cs))
        en = (u ^ 2 * g) / 450400
        F = 14.0069 + 6.59285 * ((u / v) - 0.65) - 1.94051 * ((u / v) - 0.65) ^ 2
        tu = at + bt * (u - VB1) + ct * (u - VB1) ^ 2
        t = c1 / ro * (tu - tv)
        D = 12 * F * (t ^ 2) * 2.54
        YM = 0.436 * 32.2 * ((t) ^ 2)
        Df = 176 * ((t) - (X / v)) * 2.54
        pa = u * 0.3048
        pc = en * 0.1383
        HM = YM - 0.4 * H
        If HM < 0 Then HM = 0
        If X = 0 Then t = 0
        If X = 0 Then D = 0
        If X = 0 Then YM = 0
        If X = 0 Then HM = 0
        If X = 0 Then
            e3 = H
        Else
            e3 = (D + H) / ((X) / 300)
        End If
        If X = 0 Then t = 0
        If X = 0 Then D = 0
        If X = 0 Then
            e3 = H
        Else
            e3 = (D + H) / ((X) / 300)
        End If

        ' Same three-pass sequence, jumping to label 2, except that the last pass uses the full
        ' distance without the cosine.
        If q1 = 4 And q3 = 1 Then
            e2 = e3
        Else
            If q1 = 4 Then
                q3 = 1
            Else
                q1 = 4
                If q1 = 4 Then

                    X = Int((3.2808 * t2))
                    GoTo 2

                End If
            End If
            e1 = e3
            ' Unlike the first loop, no cosine factor is applied.
            dx = 3.2808 * md
            X = dx
            GoTo 2
        End If
        'fine loop
        ps = Int(g * 0.0648 * 10) / 10000
        ' No cosine division here, since this X was not reduced.
        j1 = (Int((X) * 10 / 3.2808 + 0.49)) / 10
        j2 = Int(pa + 0.49)
        j3 = Int(1000 * t + 0.49) / 1000
        j4 = e1 - e2
        j4b = Int((j4 * (X / 300)) * 10 + 0.49) / 10
        j5 = Int(Df * 10 + 0.49) / 10
        j6 = Int(pc + 0.49)
        j7 = Int(D * 10 + 0.49) / 10
        j8 = Int((HM) * 10 + 0.49) / 10
        j7b = j7
        If X = 0 Then j4b = -H
        dx = 3.2808 * md
        var = TextBox1.Text
        Label17.Text = j2
        Label12.Text = j6

        ' Converts the hold in centimetres into clicks by dividing by (distance/100)*(MOA/10) and
        ' negating. For example, var = -12.3, 300 m and MOA 0.495 give -12.3/0.1485 = -82.83, then
        ' 82.83, then Int(828.3)/10 = 82.8; Int floors, so a negative result moves away from zero.
        TextBox5.Text = Int(((var / ((NumericUpDown3.Value) / 100 * (MOA / 10))) * -1) * 10) / 10
        Label24.Text = j3
        vv1 = (Vento.Value * 0.6214) * 1.467                                     'vento  Km/h  kk x 0.6214 = miglia/h   --  1 miglio ora = 1.467 piedi al sec
        vv2 = NumericUpDown3.Value * 3.281                                         'distanza  piedi
        vv3 = NumericUpDown1.Value * 3.281                                       'velocita' palla piedi/sec.
        ' Crosswind speed in ft/s times the lag time (flight time minus the no-drag time
        ' distance/velocity) gives feet. Multiplying by 30.48 gives centimetres, floored to one
        ' decimal; j3 here comes from the second computation, without the cosine.
        Vent = Int((vv1 * (j3 - ((vv2) / (vv3))) * 30.48) * 10) / 10
        TextBox7.Text = Vent
        ' Wind drift in clicks, using the same divisor as the hold but not negated, so its sign
        ' follows Vent.
        TextBox8.Text = Int(((Vent / ((NumericUpDown3.Value) / 100 * (MOA / 10))) * 10)) / 10

    End Sub

    Private Sub CheckBox1_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub
End Class
