<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnRun = New System.Windows.Forms.Button()
        Me.pbRun = New System.Windows.Forms.ProgressBar()
        Me.pnlSections = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ckbSection12 = New System.Windows.Forms.CheckBox()
        Me.ckbSection11 = New System.Windows.Forms.CheckBox()
        Me.ckbSection10 = New System.Windows.Forms.CheckBox()
        Me.ckbSection9 = New System.Windows.Forms.CheckBox()
        Me.ckbSection8 = New System.Windows.Forms.CheckBox()
        Me.ckbSection7 = New System.Windows.Forms.CheckBox()
        Me.ckbSection6 = New System.Windows.Forms.CheckBox()
        Me.ckbSection5 = New System.Windows.Forms.CheckBox()
        Me.ckbSection4 = New System.Windows.Forms.CheckBox()
        Me.ckbSection3 = New System.Windows.Forms.CheckBox()
        Me.ckbSection2 = New System.Windows.Forms.CheckBox()
        Me.ckbSection1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtGenSum = New System.Windows.Forms.TextBox()
        Me.txtCheckSum = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblFileSize = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblMapSize = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.cmdBrowse = New System.Windows.Forms.Button()
        Me.txtFileName = New System.Windows.Forms.TextBox()
        Me.gbGames = New System.Windows.Forms.GroupBox()
        Me.rbCorinth = New System.Windows.Forms.RadioButton()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.pnlSections.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.gbGames.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnRun
        '
        Me.btnRun.Location = New System.Drawing.Point(545, 12)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(75, 23)
        Me.btnRun.TabIndex = 0
        Me.btnRun.Text = "Run"
        Me.btnRun.UseVisualStyleBackColor = True
        '
        'pbRun
        '
        Me.pbRun.Location = New System.Drawing.Point(29, 421)
        Me.pbRun.Name = "pbRun"
        Me.pbRun.Size = New System.Drawing.Size(714, 23)
        Me.pbRun.TabIndex = 31
        '
        'pnlSections
        '
        Me.pnlSections.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSections.Controls.Add(Me.Label7)
        Me.pnlSections.Controls.Add(Me.ckbSection12)
        Me.pnlSections.Controls.Add(Me.ckbSection11)
        Me.pnlSections.Controls.Add(Me.ckbSection10)
        Me.pnlSections.Controls.Add(Me.ckbSection9)
        Me.pnlSections.Controls.Add(Me.ckbSection8)
        Me.pnlSections.Controls.Add(Me.ckbSection7)
        Me.pnlSections.Controls.Add(Me.ckbSection6)
        Me.pnlSections.Controls.Add(Me.ckbSection5)
        Me.pnlSections.Controls.Add(Me.ckbSection4)
        Me.pnlSections.Controls.Add(Me.ckbSection3)
        Me.pnlSections.Controls.Add(Me.ckbSection2)
        Me.pnlSections.Controls.Add(Me.ckbSection1)
        Me.pnlSections.Location = New System.Drawing.Point(545, 55)
        Me.pnlSections.Name = "pnlSections"
        Me.pnlSections.Size = New System.Drawing.Size(198, 334)
        Me.pnlSections.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Sections"
        '
        'ckbSection12
        '
        Me.ckbSection12.AutoSize = True
        Me.ckbSection12.Location = New System.Drawing.Point(18, 302)
        Me.ckbSection12.Name = "ckbSection12"
        Me.ckbSection12.Size = New System.Drawing.Size(63, 17)
        Me.ckbSection12.TabIndex = 35
        Me.ckbSection12.Tag = "12"
        Me.ckbSection12.Text = "12 - Cut"
        Me.ckbSection12.UseVisualStyleBackColor = True
        '
        'ckbSection11
        '
        Me.ckbSection11.AutoSize = True
        Me.ckbSection11.Location = New System.Drawing.Point(18, 279)
        Me.ckbSection11.Name = "ckbSection11"
        Me.ckbSection11.Size = New System.Drawing.Size(86, 17)
        Me.ckbSection11.TabIndex = 34
        Me.ckbSection11.Tag = "11"
        Me.ckbSection11.Text = "11 - Embank"
        Me.ckbSection11.UseVisualStyleBackColor = True
        '
        'ckbSection10
        '
        Me.ckbSection10.AutoSize = True
        Me.ckbSection10.Location = New System.Drawing.Point(18, 256)
        Me.ckbSection10.Name = "ckbSection10"
        Me.ckbSection10.Size = New System.Drawing.Size(75, 17)
        Me.ckbSection10.TabIndex = 33
        Me.ckbSection10.Tag = "10"
        Me.ckbSection10.Text = "10 - Stone"
        Me.ckbSection10.UseVisualStyleBackColor = True
        '
        'ckbSection9
        '
        Me.ckbSection9.AutoSize = True
        Me.ckbSection9.Location = New System.Drawing.Point(18, 233)
        Me.ckbSection9.Name = "ckbSection9"
        Me.ckbSection9.Size = New System.Drawing.Size(76, 17)
        Me.ckbSection9.TabIndex = 32
        Me.ckbSection9.Tag = "9"
        Me.ckbSection9.Text = "9 - Fences"
        Me.ckbSection9.UseVisualStyleBackColor = True
        '
        'ckbSection8
        '
        Me.ckbSection8.AutoSize = True
        Me.ckbSection8.Location = New System.Drawing.Point(18, 210)
        Me.ckbSection8.Name = "ckbSection8"
        Me.ckbSection8.Size = New System.Drawing.Size(74, 17)
        Me.ckbSection8.TabIndex = 31
        Me.ckbSection8.Tag = "8"
        Me.ckbSection8.Text = "8 - Creeks"
        Me.ckbSection8.UseVisualStyleBackColor = True
        '
        'ckbSection7
        '
        Me.ckbSection7.AutoSize = True
        Me.ckbSection7.Location = New System.Drawing.Point(18, 187)
        Me.ckbSection7.Name = "ckbSection7"
        Me.ckbSection7.Size = New System.Drawing.Size(79, 17)
        Me.ckbSection7.TabIndex = 30
        Me.ckbSection7.Tag = "7"
        Me.ckbSection7.Text = "7 - Streams"
        Me.ckbSection7.UseVisualStyleBackColor = True
        '
        'ckbSection6
        '
        Me.ckbSection6.AutoSize = True
        Me.ckbSection6.Location = New System.Drawing.Point(18, 164)
        Me.ckbSection6.Name = "ckbSection6"
        Me.ckbSection6.Size = New System.Drawing.Size(85, 17)
        Me.ckbSection6.TabIndex = 29
        Me.ckbSection6.Tag = "6"
        Me.ckbSection6.Text = "6 - Railroads"
        Me.ckbSection6.UseVisualStyleBackColor = True
        '
        'ckbSection5
        '
        Me.ckbSection5.AutoSize = True
        Me.ckbSection5.Location = New System.Drawing.Point(18, 141)
        Me.ckbSection5.Name = "ckbSection5"
        Me.ckbSection5.Size = New System.Drawing.Size(64, 17)
        Me.ckbSection5.TabIndex = 28
        Me.ckbSection5.Tag = "5"
        Me.ckbSection5.Text = "5 -Pikes"
        Me.ckbSection5.UseVisualStyleBackColor = True
        '
        'ckbSection4
        '
        Me.ckbSection4.AutoSize = True
        Me.ckbSection4.Location = New System.Drawing.Point(18, 118)
        Me.ckbSection4.Name = "ckbSection4"
        Me.ckbSection4.Size = New System.Drawing.Size(72, 17)
        Me.ckbSection4.TabIndex = 27
        Me.ckbSection4.Tag = "4"
        Me.ckbSection4.Text = "4 - Roads"
        Me.ckbSection4.UseVisualStyleBackColor = True
        '
        'ckbSection3
        '
        Me.ckbSection3.AutoSize = True
        Me.ckbSection3.Location = New System.Drawing.Point(18, 95)
        Me.ckbSection3.Name = "ckbSection3"
        Me.ckbSection3.Size = New System.Drawing.Size(66, 17)
        Me.ckbSection3.TabIndex = 26
        Me.ckbSection3.Tag = "3"
        Me.ckbSection3.Text = "3 - Trails"
        Me.ckbSection3.UseVisualStyleBackColor = True
        '
        'ckbSection2
        '
        Me.ckbSection2.AutoSize = True
        Me.ckbSection2.Location = New System.Drawing.Point(18, 71)
        Me.ckbSection2.Name = "ckbSection2"
        Me.ckbSection2.Size = New System.Drawing.Size(90, 17)
        Me.ckbSection2.TabIndex = 25
        Me.ckbSection2.Tag = "2"
        Me.ckbSection2.Text = "2 - Elevations"
        Me.ckbSection2.UseVisualStyleBackColor = True
        '
        'ckbSection1
        '
        Me.ckbSection1.AutoSize = True
        Me.ckbSection1.Location = New System.Drawing.Point(18, 47)
        Me.ckbSection1.Name = "ckbSection1"
        Me.ckbSection1.Size = New System.Drawing.Size(106, 17)
        Me.ckbSection1.TabIndex = 24
        Me.ckbSection1.Tag = "1"
        Me.ckbSection1.Text = "1 - Terrain Types"
        Me.ckbSection1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtGenSum)
        Me.GroupBox1.Controls.Add(Me.txtCheckSum)
        Me.GroupBox1.Location = New System.Drawing.Point(247, 268)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(258, 89)
        Me.GroupBox1.TabIndex = 33
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "CheckSums:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "MAP Checksum:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Generator Checksum:"
        '
        'txtGenSum
        '
        Me.txtGenSum.Location = New System.Drawing.Point(135, 19)
        Me.txtGenSum.Name = "txtGenSum"
        Me.txtGenSum.Size = New System.Drawing.Size(100, 20)
        Me.txtGenSum.TabIndex = 30
        '
        'txtCheckSum
        '
        Me.txtCheckSum.Location = New System.Drawing.Point(135, 48)
        Me.txtCheckSum.Name = "txtCheckSum"
        Me.txtCheckSum.Size = New System.Drawing.Size(100, 20)
        Me.txtCheckSum.TabIndex = 29
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblFileSize)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.lblMapSize)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.lblVersion)
        Me.GroupBox2.Location = New System.Drawing.Point(29, 268)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(199, 121)
        Me.GroupBox2.TabIndex = 34
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "File Header Information:"
        '
        'lblFileSize
        '
        Me.lblFileSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblFileSize.Location = New System.Drawing.Point(87, 55)
        Me.lblFileSize.Name = "lblFileSize"
        Me.lblFileSize.Size = New System.Drawing.Size(83, 20)
        Me.lblFileSize.TabIndex = 17
        Me.lblFileSize.Text = "File Size"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "File Size:"
        '
        'lblMapSize
        '
        Me.lblMapSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMapSize.Location = New System.Drawing.Point(87, 81)
        Me.lblMapSize.Name = "lblMapSize"
        Me.lblMapSize.Size = New System.Drawing.Size(83, 20)
        Me.lblMapSize.TabIndex = 15
        Me.lblMapSize.Text = "Map Size"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Map Size:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "File Version:"
        '
        'lblVersion
        '
        Me.lblVersion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblVersion.Location = New System.Drawing.Point(87, 29)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(36, 20)
        Me.lblVersion.TabIndex = 12
        Me.lblVersion.Text = "Ver"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdBrowse)
        Me.GroupBox3.Controls.Add(Me.txtFileName)
        Me.GroupBox3.Location = New System.Drawing.Point(29, 55)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(376, 114)
        Me.GroupBox3.TabIndex = 35
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select MAP File to Process:"
        '
        'cmdBrowse
        '
        Me.cmdBrowse.Location = New System.Drawing.Point(282, 13)
        Me.cmdBrowse.Name = "cmdBrowse"
        Me.cmdBrowse.Size = New System.Drawing.Size(75, 23)
        Me.cmdBrowse.TabIndex = 32
        Me.cmdBrowse.Text = "Browse"
        Me.cmdBrowse.UseVisualStyleBackColor = True
        '
        'txtFileName
        '
        Me.txtFileName.Location = New System.Drawing.Point(19, 42)
        Me.txtFileName.Multiline = True
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(338, 66)
        Me.txtFileName.TabIndex = 31
        Me.txtFileName.Text = "Main.map"
        '
        'gbGames
        '
        Me.gbGames.Controls.Add(Me.rbCorinth)
        Me.gbGames.Location = New System.Drawing.Point(29, 175)
        Me.gbGames.Name = "gbGames"
        Me.gbGames.Size = New System.Drawing.Size(218, 78)
        Me.gbGames.TabIndex = 36
        Me.gbGames.TabStop = False
        Me.gbGames.Text = "Game:"
        '
        'rbCorinth
        '
        Me.rbCorinth.AutoSize = True
        Me.rbCorinth.Checked = True
        Me.rbCorinth.Location = New System.Drawing.Point(16, 20)
        Me.rbCorinth.Name = "rbCorinth"
        Me.rbCorinth.Size = New System.Drawing.Size(91, 17)
        Me.rbCorinth.TabIndex = 0
        Me.rbCorinth.TabStop = True
        Me.rbCorinth.Text = "Corinth (1559)"
        Me.rbCorinth.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(668, 12)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(75, 23)
        Me.cmdClose.TabIndex = 37
        Me.cmdClose.Text = "Close"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 467)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.gbGames)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlSections)
        Me.Controls.Add(Me.pbRun)
        Me.Controls.Add(Me.btnRun)
        Me.Name = "frmMain"
        Me.Text = "MAP Checksum Generator"
        Me.pnlSections.ResumeLayout(False)
        Me.pnlSections.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.gbGames.ResumeLayout(False)
        Me.gbGames.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRun As System.Windows.Forms.Button
    Friend WithEvents pbRun As System.Windows.Forms.ProgressBar
    Friend WithEvents pnlSections As System.Windows.Forms.Panel
    Friend WithEvents ckbSection12 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection11 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection10 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection9 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection8 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection7 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection6 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection5 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection4 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection3 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbSection1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtGenSum As System.Windows.Forms.TextBox
    Friend WithEvents txtCheckSum As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFileSize As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblMapSize As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents gbGames As System.Windows.Forms.GroupBox
    Friend WithEvents rbCorinth As System.Windows.Forms.RadioButton
    Friend WithEvents cmdClose As System.Windows.Forms.Button

End Class
