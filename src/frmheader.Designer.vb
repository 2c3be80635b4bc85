Partial Class frmheader
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdgen As System.Windows.Forms.Button
    Friend WithEvents lblh1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txt8 As System.Windows.Forms.TextBox
    Friend WithEvents txtend As System.Windows.Forms.TextBox
    Friend WithEvents cmdexit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtc5 As System.Windows.Forms.TextBox
    Friend WithEvents txtc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtc7 As System.Windows.Forms.TextBox
    Friend WithEvents txtc8 As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtend = New System.Windows.Forms.TextBox
        Me.lblh1 = New System.Windows.Forms.Label
        Me.cmdgen = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.txt6 = New System.Windows.Forms.TextBox
        Me.txt7 = New System.Windows.Forms.TextBox
        Me.txt8 = New System.Windows.Forms.TextBox
        Me.cmdexit = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtc1 = New System.Windows.Forms.TextBox
        Me.txtc2 = New System.Windows.Forms.TextBox
        Me.txtc3 = New System.Windows.Forms.TextBox
        Me.txtc4 = New System.Windows.Forms.TextBox
        Me.txtc5 = New System.Windows.Forms.TextBox
        Me.txtc6 = New System.Windows.Forms.TextBox
        Me.txtc7 = New System.Windows.Forms.TextBox
        Me.txtc8 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(72, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(464, 40)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Table Header Generator for Webpages"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtend
        '
        Me.txtend.Location = New System.Drawing.Point(440, 48)
        Me.txtend.Multiline = True
        Me.txtend.Name = "txtend"
        Me.txtend.Size = New System.Drawing.Size(232, 248)
        Me.txtend.TabIndex = 1
        Me.txtend.Text = ""
        '
        'lblh1
        '
        Me.lblh1.Location = New System.Drawing.Point(8, 64)
        Me.lblh1.Name = "lblh1"
        Me.lblh1.Size = New System.Drawing.Size(112, 24)
        Me.lblh1.TabIndex = 2
        Me.lblh1.Text = "Header One"
        Me.lblh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdgen
        '
        Me.cmdgen.Location = New System.Drawing.Point(440, 312)
        Me.cmdgen.Name = "cmdgen"
        Me.cmdgen.Size = New System.Drawing.Size(128, 24)
        Me.cmdgen.TabIndex = 3
        Me.cmdgen.Text = "Generate"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Header Two"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 24)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Header Three"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 159)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 24)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Header Four"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 24)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Header Five"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Header Six"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 256)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(112, 24)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Header Seven"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 288)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 24)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Header Eight"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(136, 64)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(120, 20)
        Me.txt1.TabIndex = 11
        Me.txt1.Text = ""
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(136, 96)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(120, 20)
        Me.txt2.TabIndex = 12
        Me.txt2.Text = ""
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(136, 128)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(120, 20)
        Me.txt3.TabIndex = 13
        Me.txt3.Text = ""
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(136, 160)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(120, 20)
        Me.txt4.TabIndex = 14
        Me.txt4.Text = ""
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(136, 192)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(120, 20)
        Me.txt5.TabIndex = 15
        Me.txt5.Text = ""
        '
        'txt6
        '
        Me.txt6.Location = New System.Drawing.Point(136, 224)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(120, 20)
        Me.txt6.TabIndex = 16
        Me.txt6.Text = ""
        '
        'txt7
        '
        Me.txt7.Location = New System.Drawing.Point(136, 256)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(120, 20)
        Me.txt7.TabIndex = 17
        Me.txt7.Text = ""
        '
        'txt8
        '
        Me.txt8.Location = New System.Drawing.Point(136, 288)
        Me.txt8.Name = "txt8"
        Me.txt8.Size = New System.Drawing.Size(120, 20)
        Me.txt8.TabIndex = 18
        Me.txt8.Text = ""
        '
        'cmdexit
        '
        Me.cmdexit.Location = New System.Drawing.Point(600, 312)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(72, 24)
        Me.cmdexit.TabIndex = 19
        Me.cmdexit.Text = "Exit"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(272, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 24)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Column One"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(272, 96)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 24)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Column Two"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(272, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 24)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Column Three"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(272, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 24)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Column Four"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(272, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 24)
        Me.Label13.TabIndex = 24
        Me.Label13.Text = "Column Five"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(272, 224)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 24)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Column Six"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(272, 256)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 24)
        Me.Label15.TabIndex = 26
        Me.Label15.Text = "Column Seven"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(272, 288)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 24)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "Column Eight"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtc1
        '
        Me.txtc1.Location = New System.Drawing.Point(344, 64)
        Me.txtc1.Name = "txtc1"
        Me.txtc1.Size = New System.Drawing.Size(80, 20)
        Me.txtc1.TabIndex = 28
        Me.txtc1.Text = ""
        '
        'txtc2
        '
        Me.txtc2.Location = New System.Drawing.Point(344, 96)
        Me.txtc2.Name = "txtc2"
        Me.txtc2.Size = New System.Drawing.Size(80, 20)
        Me.txtc2.TabIndex = 29
        Me.txtc2.Text = ""
        '
        'txtc3
        '
        Me.txtc3.Location = New System.Drawing.Point(344, 128)
        Me.txtc3.Name = "txtc3"
        Me.txtc3.Size = New System.Drawing.Size(80, 20)
        Me.txtc3.TabIndex = 30
        Me.txtc3.Text = ""
        '
        'txtc4
        '
        Me.txtc4.Location = New System.Drawing.Point(344, 160)
        Me.txtc4.Name = "txtc4"
        Me.txtc4.Size = New System.Drawing.Size(80, 20)
        Me.txtc4.TabIndex = 31
        Me.txtc4.Text = ""
        '
        'txtc5
        '
        Me.txtc5.Location = New System.Drawing.Point(344, 192)
        Me.txtc5.Name = "txtc5"
        Me.txtc5.Size = New System.Drawing.Size(80, 20)
        Me.txtc5.TabIndex = 32
        Me.txtc5.Text = ""
        '
        'txtc6
        '
        Me.txtc6.Location = New System.Drawing.Point(344, 224)
        Me.txtc6.Name = "txtc6"
        Me.txtc6.Size = New System.Drawing.Size(80, 20)
        Me.txtc6.TabIndex = 33
        Me.txtc6.Text = ""
        '
        'txtc7
        '
        Me.txtc7.Location = New System.Drawing.Point(344, 256)
        Me.txtc7.Name = "txtc7"
        Me.txtc7.Size = New System.Drawing.Size(80, 20)
        Me.txtc7.TabIndex = 34
        Me.txtc7.Text = ""
        '
        'txtc8
        '
        Me.txtc8.Location = New System.Drawing.Point(344, 288)
        Me.txtc8.Name = "txtc8"
        Me.txtc8.Size = New System.Drawing.Size(80, 20)
        Me.txtc8.TabIndex = 35
        Me.txtc8.Text = ""
        '
        'frmheader
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(688, 366)
        Me.Controls.Add(Me.txtc8)
        Me.Controls.Add(Me.txtc7)
        Me.Controls.Add(Me.txtc6)
        Me.Controls.Add(Me.txtc5)
        Me.Controls.Add(Me.txtc4)
        Me.Controls.Add(Me.txtc3)
        Me.Controls.Add(Me.txtc2)
        Me.Controls.Add(Me.txtc1)
        Me.Controls.Add(Me.txt8)
        Me.Controls.Add(Me.txt7)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.txtend)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cmdexit)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdgen)
        Me.Controls.Add(Me.lblh1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmheader"
        Me.Text = "8 Table Builder"
        Me.ResumeLayout(False)

    End Sub
End Class
