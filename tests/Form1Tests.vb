<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' These UI tests share one Form1 setup, so the assembly attribute runs them one at a time rather
''' than in parallel.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Find with False searches only the form's direct controls; indexing (0) throws when no
    ''' control has that name.
    ''' </summary>
    Private Shared Function Box(form As Form, name As String) As TextBox
        Return CType(form.Controls.Find(name, False)(0), TextBox)
    End Function

    Private Shared Sub Click(form As Form, name As String)
        CType(form.Controls.Find(name, False)(0), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Gives each test a shown form already computed for depth 10, Wheight 2, period 8 and diameter
    ''' 1; the caller's Using disposes it.
    ''' </summary>
    Private Shared Function ComputedForm() As Form1
        Dim form As New Form1()
        form.Show()
        Box(form, "Depth").Text = "10"
        Box(form, "Wheight").Text = "2"
        Box(form, "Period").Text = "8"
        Box(form, "Diameter").Text = "1"
        Click(form, "Button1")
        Return form
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindowAndKeepsRunning()
        ' Runs the built assembly under mono, quoting its path so spaces survive, and keeps stderr
        ' to report a crash.
        Dim start As New ProcessStartInfo("mono", """" & GetType(Form1).Assembly.Location & """") With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Using program = Process.Start(start)
            Dim exited = program.WaitForExit(8000)
            ' Still running after 8 seconds counts as success, so the process is killed before the
            ' assertion.
            If Not exited Then program.Kill()
            Assert.False(exited, "the program ended on start: " & program.StandardError.ReadToEnd())
        End Using
    End Sub

    ' Expected values from linear wave theory with g = 9.8 for the dispersion relation and a unit
    ' weight of sea water of 10.1 kN/m3: kd = 0.8868 solves kd·tanh(kd) = (2π/8)²·10/9.8, so
    ' L = 2π·10/kd; drag ½·w·D·Cd·a²·(kd + sinh(2kd)/2)/sinh(2kd); inertia w·πD²/4·Cm·a·tanh(kd);
    ' lift ½·CL·ρ·D·(aω/sinh(kd))²·(d/2 + sinh(2kd)/(4k)) with CL = 0.245·π·2 + 0.245.
    <Fact>
    Public Sub ComputeFillsWaveLengthRatiosAndMaximumForces()
        Using form = ComputedForm()
            Dim expected = New Object(,) {{"Length", 70.854}, {"dLrate", 0.1411}, {"DLratio", 0.0141},
                {"MaxF", 15.351}, {"MaxM", 11.261}, {"MaxD", 4.09}, {"MaxL", 7.291}}
            For i = 0 To expected.GetUpperBound(0)
                ' The third argument compares both values rounded to 2 decimal places.
                Assert.Equal(CDbl(expected(i, 1)), Double.Parse(Box(form, expected(i, 0)).Text), 2)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ResetEmptiesInputsAndResultsAndRestoresDefaults()
        Using form = ComputedForm()
            Click(form, "Button2")
            ' Trim lets a box that holds only blanks count as empty.
            For Each name In {"Depth", "Wheight", "Period", "Diameter", "Length", "dLrate", "DLratio", "MaxF", "MaxM", "MaxD", "MaxL"}
                Assert.Equal("", Box(form, name).Text.Trim())
            Next
            Assert.Equal({"1.0", "2.0", "24", "10"}, {Box(form, "Drag").Text, Box(form, "Mass").Text, Box(form, "NumT").Text, Box(form, "NumH").Text})
        End Using
    End Sub

    <Fact>
    Public Sub ComputeAfterResetReportsTheEmptyInputInsteadOfFailing()
        ' Every 300 ms the timer closes the first open form other than the main one and counts it.
        Using form = ComputedForm(), closer As New Timer With {.Interval = 300}
            Dim reports = 0
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms
                                            If open IsNot form Then reports += 1 : open.Close() : Exit For
                                        Next
                                    End Sub
            closer.Start()
            Click(form, "Button2")
            Click(form, "Button1")
            ' Exactly one extra window must have opened between the two clicks.
            Assert.Equal(1, reports)
            ' The empty input must leave the result box blank, not filled by the failed compute.
            Assert.Equal("", Box(form, "MaxF").Text)
        End Using
    End Sub

End Class
