<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVDtoMBConvert
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVDtoMBConvert))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtVDEquilibTime = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt1MEqu = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtXTime = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtResBuffConc = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtResOrgConc = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtResSaltConc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtProtSaltConc = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtVDProtConc = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtVDResVol = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtVDProtVol = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtMBSpread = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtMBBufferConc = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtMBOrganicsConc = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtMBSaltConc = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtMBProteinSaltConc = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtMBProteinConc = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtMBVolume = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtVDEquilibTime)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txt1MEqu)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtXTime)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtResBuffConc)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtResOrgConc)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtResSaltConc)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtProtSaltConc)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtVDProtConc)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtVDResVol)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtVDProtVol)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 26)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(267, 280)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vapor Diffusion Conditions Which Gave Crystals"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(21, 247)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 16)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Actual Equilibration Time (days)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVDEquilibTime
        '
        Me.txtVDEquilibTime.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtVDEquilibTime.Location = New System.Drawing.Point(225, 245)
        Me.txtVDEquilibTime.Name = "txtVDEquilibTime"
        Me.txtVDEquilibTime.Size = New System.Drawing.Size(28, 20)
        Me.txtVDEquilibTime.TabIndex = 18
        Me.txtVDEquilibTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(21, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(200, 16)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "1/e Equilibration Time for 1M salt (days)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt1MEqu
        '
        Me.txt1MEqu.Location = New System.Drawing.Point(225, 224)
        Me.txt1MEqu.Name = "txt1MEqu"
        Me.txt1MEqu.Size = New System.Drawing.Size(28, 20)
        Me.txt1MEqu.TabIndex = 16
        Me.txt1MEqu.Text = "0.5"
        Me.txt1MEqu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(21, 205)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(200, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Time taken to crystallize (days)"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtXTime
        '
        Me.txtXTime.Location = New System.Drawing.Point(225, 203)
        Me.txtXTime.Name = "txtXTime"
        Me.txtXTime.Size = New System.Drawing.Size(28, 20)
        Me.txtXTime.TabIndex = 14
        Me.txtXTime.Text = "5"
        Me.txtXTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(21, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Reservoir Buffer Concentration (mM)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtResBuffConc
        '
        Me.txtResBuffConc.Location = New System.Drawing.Point(225, 172)
        Me.txtResBuffConc.Name = "txtResBuffConc"
        Me.txtResBuffConc.Size = New System.Drawing.Size(28, 20)
        Me.txtResBuffConc.TabIndex = 12
        Me.txtResBuffConc.Text = "100"
        Me.txtResBuffConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(21, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 16)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Reservoir Organics Concentration (%)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtResOrgConc
        '
        Me.txtResOrgConc.Location = New System.Drawing.Point(225, 151)
        Me.txtResOrgConc.Name = "txtResOrgConc"
        Me.txtResOrgConc.Size = New System.Drawing.Size(28, 20)
        Me.txtResOrgConc.TabIndex = 10
        Me.txtResOrgConc.Text = "5"
        Me.txtResOrgConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(21, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(200, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Reservoir Salt Concentration (M)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtResSaltConc
        '
        Me.txtResSaltConc.Location = New System.Drawing.Point(225, 130)
        Me.txtResSaltConc.Name = "txtResSaltConc"
        Me.txtResSaltConc.Size = New System.Drawing.Size(28, 20)
        Me.txtResSaltConc.TabIndex = 8
        Me.txtResSaltConc.Text = "1.6"
        Me.txtResSaltConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(6, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(215, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Protein Salt (Buffer etc) Concentration (mM)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtProtSaltConc
        '
        Me.txtProtSaltConc.Location = New System.Drawing.Point(225, 99)
        Me.txtProtSaltConc.Name = "txtProtSaltConc"
        Me.txtProtSaltConc.Size = New System.Drawing.Size(28, 20)
        Me.txtProtSaltConc.TabIndex = 6
        Me.txtProtSaltConc.Text = "50"
        Me.txtProtSaltConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(21, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Protein Stock Concentration (mg/ml)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVDProtConc
        '
        Me.txtVDProtConc.Location = New System.Drawing.Point(225, 78)
        Me.txtVDProtConc.Name = "txtVDProtConc"
        Me.txtVDProtConc.Size = New System.Drawing.Size(28, 20)
        Me.txtVDProtConc.TabIndex = 4
        Me.txtVDProtConc.Text = "10"
        Me.txtVDProtConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(21, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(200, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Reservoir Solution Volume in Drop (µl)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVDResVol
        '
        Me.txtVDResVol.Location = New System.Drawing.Point(225, 49)
        Me.txtVDResVol.Name = "txtVDResVol"
        Me.txtVDResVol.Size = New System.Drawing.Size(28, 20)
        Me.txtVDResVol.TabIndex = 2
        Me.txtVDResVol.Text = "0.2"
        Me.txtVDResVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(21, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Protein Volume in Drop (µl)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVDProtVol
        '
        Me.txtVDProtVol.Location = New System.Drawing.Point(225, 28)
        Me.txtVDProtVol.Name = "txtVDProtVol"
        Me.txtVDProtVol.Size = New System.Drawing.Size(28, 20)
        Me.txtVDProtVol.TabIndex = 0
        Me.txtVDProtVol.Text = "0.2"
        Me.txtVDProtVol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtMBSpread)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.txtMBBufferConc)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.txtMBOrganicsConc)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtMBSaltConc)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.txtMBProteinSaltConc)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.txtMBProteinConc)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.txtMBVolume)
        Me.GroupBox2.Location = New System.Drawing.Point(436, 26)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(204, 280)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Best Guess Microbatch Conditions"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(7, 226)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(150, 16)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "Uncertainty (Spread %)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMBSpread
        '
        Me.txtMBSpread.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtMBSpread.Location = New System.Drawing.Point(163, 224)
        Me.txtMBSpread.Name = "txtMBSpread"
        Me.txtMBSpread.Size = New System.Drawing.Size(28, 20)
        Me.txtMBSpread.TabIndex = 36
        Me.txtMBSpread.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(7, 171)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 16)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Buffer Concentration (mM)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMBBufferConc
        '
        Me.txtMBBufferConc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtMBBufferConc.Location = New System.Drawing.Point(163, 167)
        Me.txtMBBufferConc.Name = "txtMBBufferConc"
        Me.txtMBBufferConc.Size = New System.Drawing.Size(28, 20)
        Me.txtMBBufferConc.TabIndex = 32
        Me.txtMBBufferConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(7, 150)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(150, 16)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "Organics Concentration (%)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMBOrganicsConc
        '
        Me.txtMBOrganicsConc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtMBOrganicsConc.Location = New System.Drawing.Point(163, 146)
        Me.txtMBOrganicsConc.Name = "txtMBOrganicsConc"
        Me.txtMBOrganicsConc.Size = New System.Drawing.Size(28, 20)
        Me.txtMBOrganicsConc.TabIndex = 30
        Me.txtMBOrganicsConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(7, 129)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(150, 16)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "Salt Concentration (M)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMBSaltConc
        '
        Me.txtMBSaltConc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtMBSaltConc.Location = New System.Drawing.Point(163, 125)
        Me.txtMBSaltConc.Name = "txtMBSaltConc"
        Me.txtMBSaltConc.Size = New System.Drawing.Size(28, 20)
        Me.txtMBSaltConc.TabIndex = 28
        Me.txtMBSaltConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(7, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(150, 16)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "Protein Salt Concentration (mM)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMBProteinSaltConc
        '
        Me.txtMBProteinSaltConc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtMBProteinSaltConc.Location = New System.Drawing.Point(163, 94)
        Me.txtMBProteinSaltConc.Name = "txtMBProteinSaltConc"
        Me.txtMBProteinSaltConc.Size = New System.Drawing.Size(28, 20)
        Me.txtMBProteinSaltConc.TabIndex = 26
        Me.txtMBProteinSaltConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(7, 77)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 16)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "Protein Concentration (mg/ml)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMBProteinConc
        '
        Me.txtMBProteinConc.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtMBProteinConc.Location = New System.Drawing.Point(163, 73)
        Me.txtMBProteinConc.Name = "txtMBProteinConc"
        Me.txtMBProteinConc.Size = New System.Drawing.Size(28, 20)
        Me.txtMBProteinConc.TabIndex = 24
        Me.txtMBProteinConc.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(7, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 16)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Drop Volume (µl)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMBVolume
        '
        Me.txtMBVolume.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.txtMBVolume.Location = New System.Drawing.Point(163, 23)
        Me.txtMBVolume.Name = "txtMBVolume"
        Me.txtMBVolume.Size = New System.Drawing.Size(28, 20)
        Me.txtMBVolume.TabIndex = 20
        Me.txtMBVolume.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(304, 59)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 55)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Calculate >>"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(304, 247)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(113, 16)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Northwind Labs"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(304, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 110)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'frmVDtoMBConvert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(665, 328)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVDtoMBConvert"
        Me.Text = "Vapor Diffusion to Microbatch Converter"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtResOrgConc As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtResSaltConc As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtProtSaltConc As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtVDProtConc As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtVDResVol As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtVDProtVol As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtResBuffConc As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtVDEquilibTime As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt1MEqu As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtXTime As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMBSpread As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtMBBufferConc As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtMBOrganicsConc As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtMBSaltConc As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtMBProteinSaltConc As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtMBProteinConc As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtMBVolume As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
