Public Class FormTests

    Private Shared Function ShownForm() As frmVDtoMBConvert
        Dim frm As New frmVDtoMBConvert
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ' Enters the time taken to crystallize, clicks "Calculate >>" and reads the result boxes from top
    ' to bottom, then the actual equilibration time.
    Private Shared Function Calculated(ByVal crystallizationTime As String) As String()
        Using frm = ShownForm()
            frm.txtXTime.Text = crystallizationTime
            frm.Button1.PerformClick()
            Return {frm.txtMBVolume.Text, frm.txtMBProteinConc.Text, frm.txtMBProteinSaltConc.Text, frm.txtMBSaltConc.Text,
                    frm.txtMBOrganicsConc.Text, frm.txtMBBufferConc.Text, frm.txtMBSpread.Text, frm.txtVDEquilibTime.Text}
        End Using
    End Function

    <Fact>
    Public Sub StartShowsTheMainWindowAndItStaysUp()
        Dim main As Form = Nothing
        Dim stillUp As Boolean
        Dim timer As New Timer With {.Interval = 1000}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   main = Application.OpenForms(0)
                                   stillUp = main.Visible
                                   main.Close()
                               End Sub
        timer.Start()
        GetType(frmVDtoMBConvert).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        Assert.IsType(Of frmVDtoMBConvert)(main)
        Assert.Equal("Vapor Diffusion to Microbatch Converter", main.Text)
        Assert.True(stillUp)
    End Sub

    <Fact>
    Public Sub EquilibrationTimeBoxKeepsTheFocusUntilANumberIsEntered()
        Using frm = ShownForm(), timer As New Timer With {.Interval = 200}
            Dim captions As New List(Of String)
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If f IsNot frm Then captions.Add(f.Text) : f.Close()
                                       Next
                                   End Sub
            timer.Start()
            frm.txt1MEqu.Focus()
            frm.txt1MEqu.Text = "abc"
            frm.txtXTime.Focus()
            Assert.Equal({"Bad Number Format"}, captions)
            Assert.Same(frm.txt1MEqu, frm.ActiveControl)

            frm.txt1MEqu.Text = "0.5"
            frm.txtXTime.Focus()
            Assert.Single(captions)
            Assert.Same(frm.txtXTime, frm.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateShowsTheMicrobatchDropForTheDefaults()
        Assert.Equal({"0.21", "9.70", "48.48", "1.55", "4.8%", "97.0", "0.0%", "0.3"}, Calculated("5"))
    End Sub

    <Fact>
    Public Sub CalculateRunsOnWithTheValuesSetBeforeABoxThatFailsToConvert()
        ' The hygroscopic ratio stays 0, so the protein's salt draws no water.
        Assert.Equal({"0.20", "10.00", "50.00", "1.60", "5.0%", "100.0", "50.0%", "0.3"}, Calculated("abc"))
    End Sub

    <Fact>
    Public Sub PictureClickOpensTheLinkAndMarksItVisited()
        Using frm = ShownForm()
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.PictureBox1, {EventArgs.Empty})
            Assert.True(frm.LinkLabel1.Links(0).Visited)
        End Using
    End Sub

End Class
