Public Class frmVDtoMBConvert

    Private Sub CalculateConcentrationEquivalents()

        ' Does the dirty work on converting conditions

        Dim VD As New TVDParameters
        Dim MB As New TMBParameters

        'Collect all the parameters into one TVDParameters instance

        Try
            ' If one box fails to convert, the user is told and nothing is calculated.
            With VD
                .DropProteinVolume = Convert.ToSingle(txtVDProtVol.Text)
                .DropReservoirVolume = Convert.ToSingle(txtVDResVol.Text)
                .ProteinStockConc = Convert.ToSingle(txtVDProtConc.Text)
                ' Entered in mM and held in M, e.g. 50 becomes 0.05; the display multiplies by
                ' 1000 to show mM again.
                .ProteinStockSaltConc = Convert.ToSingle(txtProtSaltConc.Text) / 1000
                .ResSaltConc = Convert.ToSingle(txtResSaltConc.Text)
                .ResOrgConc = Convert.ToSingle(txtResOrgConc.Text)
                .ResBufferConc = Convert.ToSingle(txtResBuffConc.Text) / 1000
                .EquilibrationTime = Convert.ToSingle(txt1MEqu.Text)
                .CrystallizationTime = Convert.ToSingle(txtXTime.Text)
                .HygroscopicRatio = 1
            End With
        Catch
            MsgBox("You must enter a valid floating point number in each field.", _
            MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Bad Number Format")
            Exit Sub
        End Try

        ' Convert from vapour diffusion to concentration at t = infinity, the end state reached in microbatch,
        ' but with VALID = T (Equilibration time very short compared to crystallization)

        VD.CalculateConcentrationEquivalents()
        ' Calculate the most likely FINAL state the drop will reach in microbatch with VALID = T,
        ' the end state reached in microbatch.
        ' Margin of error with be VD drop/res ratio (eg 2-10) unless crystallizationtime is the dominant process

        MB.CalculateConditions(VD)

        'Display in the interface
        With MB
            txtMBVolume.Text = .Volume.ToString("0.00")
            txtMBProteinConc.Text = .ProteinConc.ToString("0.00")
            txtMBProteinSaltConc.Text = (.ProteinSaltConc * 1000).ToString("0.00")
            txtMBSaltConc.Text = .SaltConc.ToString("0.00")
            ' The "%" format multiplies by 100, so the percent value is divided by 100 first, e.g.
            ' 5 becomes 0.05 and shows as "5.0%".
            txtMBOrganicsConc.Text = (.OrganicsConc / 100).ToString("0.0%")
            txtMBBufferConc.Text = (.BufferConc * 1000).ToString("0.0")
            txtMBSpread.Text = .Spread.ToString("0.0%")
            txtVDEquilibTime.Text = VD.CharacteristicTime.ToString("0.0")
        End With

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Button1.Click
        CalculateConcentrationEquivalents()
    End Sub

    Private Sub Validating_Float(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
    Handles txt1MEqu.Validating

        Dim str As String = sender.text 'string to be tested

        Try
            Dim Rval As Double = Convert.ToDouble(str)
        Catch
            MsgBox("You must enter a valid floating point number in this field.", _
            MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "Bad Number Format")
            ' Cancelling keeps focus in the box until a number is entered.
            e.Cancel = True
        End Try
    End Sub

    Private Sub frmVDtoMBConvert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        ' A LinkLabel starts with one link over its whole text, so Links(0) exists.
        With LinkLabel1.Links(0)
            .Description = "Visit the Northwind Labs Website"
            .LinkData = "www.northwindlabs.example"
        End With
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
    Handles LinkLabel1.LinkClicked

        ' Determine which link was clicked within the LinkLabel.
        Me.LinkLabel1.Links(LinkLabel1.Links.IndexOf(e.Link)).Visited = True

        ' Display the appropriate link based on the value of the 
        ' LinkData property of the Link object.
        Dim target As String = e.Link.LinkData
        If Not (Nothing = target) And target.StartsWith("www") Then

            ' Launch the default browser with the Url information.
            System.Diagnostics.Process.Start(target)
        Else
            ' If the value looks unrecognized, display the LinkData string.
            MessageBox.Show("Item clicked: " & target)
        End If
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The picture reuses the link handler with the label's first link, so both open the same
        ' target.
        Dim a As New System.Windows.Forms.LinkLabelLinkClickedEventArgs(Me.LinkLabel1.Links(0))
        Me.LinkLabel1_LinkClicked(Me.PictureBox1, a)
    End Sub

End Class
