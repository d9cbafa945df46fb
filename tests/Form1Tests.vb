Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ' Shows Form1, picks the launder type with its radio button, fills the inputs and clicks Calculate.
    Private Shared Function Calculated(ByVal circular As Boolean, ByVal size As String, ByVal q0 As String,
                                       ByVal slope As String, ByVal width As String, ByVal ks As String) As Form1
        Dim frm As New Form1
        frm.Show()
        If circular Then
            frm.rdbCirc.PerformClick()
            frm.tbCRad.Text = size
        Else
            frm.rdbStr.PerformClick()
            frm.tbCLen.Text = size
        End If
        frm.tbQ0.Text = q0
        frm.tbCS.Text = slope
        frm.tbCWidth.Text = width
        frm.tbKS.Text = ks
        frm.btnCalc.PerformClick()
        Return frm
    End Function

    ' The depths come from a separate re-implementation of the same method (Runge-Kutta steps of
    ' 0.1 m upstream from 1.02 times critical depth, Colebrook-White friction by bisection); a fine
    ' integration with the exact Colebrook coefficient gives about 237.9 and 264.1 mm, so the figures
    ' are the method's own.
    <Fact>
    Public Sub CalculateCircularLaunder()
        Using frm As Form1 = Calculated(True, "10", "0.1", "0.001", "300", "1")
            Assert.Equal("237.6", frm.tbWD.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateStraightLaunder()
        Using frm As Form1 = Calculated(False, "12", "0.05", "0.002", "250", "0.5")
            Assert.Equal("264.8", frm.tbWD.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CopyToClipboardPutsTheReport()
        Using frm As Form1 = Calculated(True, "10", "0.1", "0.001", "300", "1")
            frm.btnCopy.PerformClick()
            Dim report As String = Clipboard.GetText()
            Assert.Contains("Collector channel on circular clarifier", report)
            Assert.Contains("Collector channel radius (m) = 10" & vbCr, report)
            Assert.Contains("Design discharge (m^3/s) = 0.1" & vbCr, report)
            Assert.Contains("Channel Gradient = 0.001" & vbCr, report)
            Assert.Contains("Channel width (mm) = 300" & vbCr, report)
            Assert.Contains("Wall roughness (mm) = 1" & vbCr, report)
            Assert.Contains("Max water depth (mm) = 237.6" & vbCr, report)
        End Using
    End Sub

    <Fact>
    Public Sub OKHidesTheForm()
        Using frm As New Form1
            frm.Show()
            frm.btnOK.PerformClick()
            Assert.False(frm.Visible)
        End Using
    End Sub

End Class
