''' <summary>
''' Reads eight numeric wave and pile inputs, calls Wave.Newton with depth and period, then passes
''' Wave.kd and Wave.k from that same object to NormalForce and shows its four maxima; the second
''' button blanks the fields but restores default coefficients and counts.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Empty or non-numeric text, as right after a reset, is reported instead of parsed.
        For Each Box As TextBox In {Me.Depth, Me.Period, Me.Wheight, Me.Diameter, Me.Drag, Me.Mass, Me.NumT, Me.NumH}
            ' All eight boxes are checked before any Parse below, so those Parse calls do not meet
            ' unparsable text.
            If Not Double.TryParse(Box.Text, Nothing) Then
                MessageBox.Show("請輸入數值")
                Exit Sub
            End If
        Next
        Dim DD As Double = Double.Parse(Me.Depth.Text)
        Dim PP As Double = Double.Parse(Me.Period.Text)
        Dim HH As Double = Double.Parse(Me.Wheight.Text)
        Dim D As Double = Double.Parse(Me.Diameter.Text)
        Dim Cd As Double = Double.Parse(Me.Drag.Text)
        Dim Cm As Double = Double.Parse(Me.Mass.Text)
        Dim NT As Double = Double.Parse(Me.NumT.Text)
        Dim NH As Double = Double.Parse(Me.NumH.Text)
        Dim Wave As Morison.Wave = New Morison.Wave

        Wave.Newton(DD, PP)

        Me.Length.Text = Wave.L.ToString("f2")
        ' For example, a diameter of 2 and a wavelength of 50 give 0.04, and a depth of 10 gives
        ' 0.20 below.
        Me.DLratio.Text = (D / Wave.L).ToString("f2")
        Me.dLrate.Text = (DD / Wave.L).ToString("f2")
        Wave.NormalForce(HH, PP, DD, NH, NT, Wave.kd, Wave.k, Cd, Cm, D)

        Me.MaxF.Text = Wave.Fmax.ToString("f2")
        Me.MaxM.Text = Wave.FImax.ToString("f2")
        Me.MaxD.Text = Wave.FDmax.ToString("f2")
        Me.MaxL.Text = Wave.FLmax.ToString("f2")


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        Me.MaxM.Text = ""
        Me.MaxF.Text = ""
        Me.MaxD.Text = " "
        Me.MaxL.Text = ""
        Me.Depth.Text = ""
        ' Because these four get defaults, after a reset only depth, period, height and diameter
        ' must be typed before the check passes.
        Me.Drag.Text = "1.0"
        Me.Mass.Text = "2.0"
        Me.NumT.Text = "24"
        Me.NumH.Text = "10"
        Me.Period.Text = ""
        Me.Wheight.Text = ""
        Me.Diameter.Text = ""
        Me.Length.Text = ""
        Me.DLratio.Text = " "
        Me.dLrate.Text = ""

    End Sub

End Class
