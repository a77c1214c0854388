''' <summary>
''' Drives the converter form through its controls on the UI thread, checking start-up, input
''' checks, the calculated results and the picture's link. ShownForm gives each test a freshly shown
''' form with its default values, and Calculated reads every result box after one click.
''' DialogCaptions lets a test run an action that would block on modal message boxes, closing them
''' from a timer and reporting their captions. The tests share no state, and each closes or disposes
''' the form it opens.
''' </summary>
Public Class FormTests

    Private Shared Function ShownForm() As frmVDtoMBConvert
        Dim frm As New frmVDtoMBConvert
        frm.Show()
        ' DoEvents handles the messages that Show left pending, so the form is ready before the
        ' test reads or clicks it.
        Application.DoEvents()
        Return frm
    End Function

    ' Runs the action and returns the captions of the message boxes that it shows, closing each.
    Private Shared Function DialogCaptions(ByVal frm As Form, ByVal action As Action) As List(Of String)
        Dim captions As New List(Of String)
        ' A Windows Forms timer ticks on this thread, so it only fires while the action pumps
        ' messages, as a modal box does. On each tick every open form other than frm is closed and
        ' its caption kept, so several boxes in a row are each caught.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                           If f IsNot frm Then captions.Add(f.Text) : f.Close()
                                       Next
                                   End Sub
            timer.Start()
            ' An action that shows nothing returns before the first 200 ms tick, which leaves the
            ' list empty.
            action()
        End Using
        Return captions
    End Function

    ' Clicks "Calculate >>" with the form's values and reads the result boxes from top to bottom,
    ' then the actual equilibration time.
    Private Shared Function Calculated() As String()
        Using frm = ShownForm()
            frm.Button1.PerformClick()
            Return {frm.txtMBVolume.Text, frm.txtMBProteinConc.Text, frm.txtMBProteinSaltConc.Text, frm.txtMBSaltConc.Text,
                    frm.txtMBOrganicsConc.Text, frm.txtMBBufferConc.Text, frm.txtMBSpread.Text, frm.txtVDEquilibTime.Text}
        End Using
    End Function

    <Fact>
    Public Sub StartShowsTheMainWindowAndItStaysUp()
        Dim main As Form = Nothing
        Dim stillUp As Boolean
        ' The timer ticks once, a second in, inside the message loop run by the entry point.
        ' Closing the main form there ends that loop, so Invoke returns and the asserts see what
        ' the tick captured.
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
        Using frm = ShownForm()
            frm.txt1MEqu.Focus()
            frm.txt1MEqu.Text = "abc"
            ' Leaving the box with "abc" must show exactly one warning and keep the focus where it
            ' was.
            Assert.Equal({"Bad Number Format"}, DialogCaptions(frm, Sub() frm.txtXTime.Focus()))
            Assert.Same(frm.txt1MEqu, frm.ActiveControl)

            frm.txt1MEqu.Text = "0.5"
            Assert.Empty(DialogCaptions(frm, Sub() frm.txtXTime.Focus()))
            Assert.Same(frm.txtXTime, frm.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateShowsTheMicrobatchDropForTheDefaults()
        ' The order follows Calculated, and comparing strings pins each box's formatting as well
        ' as its value.
        Assert.Equal({"0.21", "9.70", "48.48", "1.55", "4.8%", "97.0", "0.0%", "0.3"}, Calculated())
    End Sub

    <Fact>
    Public Sub CalculateWarnsAndShowsNoResultWhenABoxIsLeftEmpty()
        Using frm = ShownForm()
            frm.txtResSaltConc.Text = ""
            Assert.Equal({"Bad Number Format"}, DialogCaptions(frm, Sub() frm.Button1.PerformClick()))
            ' Joining the three boxes checks in one assert that none of them was filled.
            Assert.Equal("", frm.txtMBVolume.Text & frm.txtMBSpread.Text & frm.txtVDEquilibTime.Text)
        End Using
    End Sub

    <Fact>
    Public Sub PictureClickOpensTheLinkAndMarksItVisited()
        Using frm = ShownForm()
            ' OnClick is protected, so reflection calls it to raise Click as a user's click would.
            GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.PictureBox1, {EventArgs.Empty})
            Assert.True(frm.LinkLabel1.Links(0).Visited)
        End Using
    End Sub

End Class
