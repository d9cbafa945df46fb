''' <summary>
''' Computes the maximum water depth in a rectangular clarifier collector channel that takes inflow
''' evenly along its length. The calculate handler sets the flow, the channel length and a starting
''' depth just above critical depth. It then steps upstream with fourth-order Runge-Kutta, calling
''' FSlope for each slope, and FSlope calls FrictF for the friction factor. These routines pass
''' values only through the shared fields, so FSlope needs Y and Q set first. Other handlers copy a
''' text report to the clipboard or hide the form.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' FSlope reads Y, Q, B and KS and writes A, RH, TW, V, K and FS; FrictF reads K, RH and V and
    ''' writes F.
    ''' </summary>
    Private A, V, RH, K, F, FS, TW, A1, A2, A3, A4 As Double
    Private DELY, Q0, QL, CS, B, KS, XL, DIST, DELX, G, Q As Double
    Private YC, Y0, Y As Double
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        G = 9.81
        DIST = 0.0
        Q0 = Val(tbQ0.Text)
        CS = Val(tbCS.Text)
        B = Val(tbCWidth.Text) / 1000
        KS = Val(tbKS.Text) / 1000
        ' A circular channel is taken as half its circumference carrying half the discharge; for
        ' example, radius 10 m gives XL of about 31.4 m.
        If rdbCirc.Checked = True Then
            XL = Val(tbCRad.Text) * 3.1416
            Q0 = Q0 / 2.0
            Q = Q0
        End If
        If rdbStr.Checked = True Then
            XL = Val(tbCLen.Text)
            Q = Q0
        End If
        ' QL is the inflow per metre of channel, so each 0.1 m step upstream lowers Q by 0.1·QL.
        QL = Q0 / XL
        YC = (Q ^ 2 / (B ^ 2 * G)) ^ 0.3333
        ' YC is the critical depth of a rectangular section; starting 2% above it keeps the
        ' denominator 1 − Q²·TW/(g·A³) away from zero, where it vanishes.
        Y0 = 1.02 * YC
        Y = Y0
        ' The negative step marches upstream from the outlet end.
        DELX = -0.1
Again:
        Call FSlope()
        ' Each of A1 to A4 is dy/dx for flow with lateral inflow; Q drops by half a step's inflow
        ' before A2 and again before A4.
        A1 = (CS - FS - 2.0 * QL * Q / (G * A * A)) / (1.0 - Q * Q * TW / (G * A ^ 3))
        Y = Y0 + 0.5 * A1 * DELX
        Q = Q + 0.5 * DELX * Q0 / XL
        Call FSlope()
        A2 = (CS - FS - 2.0 * QL * Q / (G * A * A)) / (1.0 - Q * Q * TW / (G * A ^ 3))
        Y = Y0 + 0.5 * A2 * DELX
        Call FSlope()
        A3 = (CS - FS - 2.0 * QL * Q / (G * A * A)) / (1.0 - Q * Q * TW / (G * A ^ 3))
        Y = Y0 + A3 * DELX
        Q = Q + 0.5 * DELX * Q0 / XL
        Call FSlope()
        A4 = (CS - FS - 2.0 * QL * Q / (G * A * A)) / (1.0 - Q * Q * TW / (G * A ^ 3))
        DELY = DELX / 6.0 * (A1 + 2.0 * A2 + 2.0 * A3 + A4)
        Y = Y0 + DELY
        Y0 = Y
        DIST = DIST + DELX
        ' Stops once another step would reach or pass XL, so the last depth lies within one step
        ' of the upstream end.
        If Math.Abs(DIST + DELX) >= XL Then
            'do nothing
        Else
            GoTo Again
        End If
        tbWD.Text = FormatNumber(Y * 1000, 1)
    End Sub

    ''' <summary>
    ''' Gives the Darcy-Weisbach friction slope V²·F/(8·g·RH) for width B and depth Y.
    ''' </summary>
    Private Sub FSlope()
        A = B * Y
        RH = B * Y / (B + 2.0 * Y)
        TW = B
        V = Q / A
        K = KS
        Call FrictF()
        FS = F * Q * Q / (8.0 * G * A * A * RH)
    End Sub

    ''' <summary>
    ''' Bisection solves Colebrook-White for F, using 4·RH as the diameter, between FMIN and F0,
    ''' starting at 0.25.
    ''' </summary>
    Private Sub FrictF()
        Dim C0, F0, FMIN, RESID, FNEW, DIFF, OMEGA, RE As Double
        C0 = 1.307E-06
        F0 = 0.5
        'Choose a minimum value for F
        FMIN = 0.0
        F = (F0 + FMIN) / 2.0
Start:
        OMEGA = 1.0 / Math.Sqrt(F)
        RE = (K / (3.7 * 4.0 * RH)) + (2.51 * C0 / (4.0 * RH * V * Math.Sqrt(F)))
        RESID = OMEGA + 0.88 * Math.Log(RE)
        ' The residual falls as F rises, so a negative residual makes F the new upper bound.
        If RESID < 0.0 Then F0 = F
        If RESID > 0.0 Then FMIN = F
        'Next value of F is the average of the two bounds:
        FNEW = (F0 + FMIN) / 2.0
        'How does this compare with the previous F?
        DIFF = Math.Abs(((FNEW - F) / F))
        F = FNEW
        'If the difference is more than 0.5%, repeat iteration.
        If DIFF > 0.005 Then GoTo Start
    End Sub

    ''' <summary>
    ''' Places a plain-text report of the inputs and the last shown depth on the clipboard.
    ''' </summary>
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click
        Dim myString As String

        myString = "Job Ref:" & vbCr & vbCr

        If rdbCirc.Checked = True Then
            myString = myString & "Collector channel on circular clarifier " & vbCr & vbCr
            myString = myString & "Collector channel radius (m) = " & tbCRad.Text & vbCr
        End If
        If rdbStr.Checked = True Then
            myString = myString & "Straight collector channel " & vbCr & vbCr
            myString = myString & "Collector channel length (m) = " & tbCLen.Text & vbCr
        End If
        myString = myString & "Design discharge (m^3/s) = " & tbQ0.Text & vbCr
        myString = myString & "Channel Gradient = " & tbCS.Text & vbCr
        myString = myString & "Channel width (mm) = " & tbCWidth.Text & vbCr
        myString = myString & "Wall roughness (mm) = " & tbKS.Text & vbCr
        myString = myString & "Max water depth (mm) = " & tbWD.Text & vbCr & vbCr
        myString = myString & "Signed:  " & vbCr & vbCr
        myString = myString & "Date:  " & vbCr
        Clipboard.SetDataObject(myString)
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Hide()
        Exit Sub
    End Sub

End Class
