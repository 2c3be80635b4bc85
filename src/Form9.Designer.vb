<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
    Friend WithEvents lblh1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtend As System.Windows.Forms.TextBox
    Friend WithEvents cmdgen As System.Windows.Forms.Button
    Friend WithEvents cmdexit As System.Windows.Forms.Button
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txt6 As System.Windows.Forms.TextBox
    Friend WithEvents txt7 As System.Windows.Forms.TextBox
    Friend WithEvents txtc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtc5 As System.Windows.Forms.TextBox
    Friend WithEvents txtc6 As System.Windows.Forms.TextBox
    Friend WithEvents txtc7 As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblh1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.txt6 = New System.Windows.Forms.TextBox
        Me.txt7 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtc1 = New System.Windows.Forms.TextBox
        Me.txtc2 = New System.Windows.Forms.TextBox
        Me.txtc3 = New System.Windows.Forms.TextBox
        Me.txtc4 = New System.Windows.Forms.TextBox
        Me.txtc5 = New System.Windows.Forms.TextBox
        Me.txtc6 = New System.Windows.Forms.TextBox
        Me.txtc7 = New System.Windows.Forms.TextBox
        Me.txtend = New System.Windows.Forms.TextBox
        Me.cmdgen = New System.Windows.Forms.Button
        Me.cmdexit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblh1
        '
        Me.lblh1.Location = New System.Drawing.Point(16, 16)
        Me.lblh1.Name = "lblh1"
        Me.lblh1.Size = New System.Drawing.Size(112, 24)
        Me.lblh1.TabIndex = 3
        Me.lblh1.Text = "Header One"
        Me.lblh1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Header Two"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Header Three"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Header Four"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Header Five"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 24)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Header Six"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 24)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Header Seven"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(144, 16)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(120, 20)
        Me.txt1.TabIndex = 12
        Me.txt1.Text = ""
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(144, 48)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(120, 20)
        Me.txt2.TabIndex = 13
        Me.txt2.Text = ""
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(144, 80)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(120, 20)
        Me.txt3.TabIndex = 14
        Me.txt3.Text = ""
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(144, 112)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(120, 20)
        Me.txt4.TabIndex = 15
        Me.txt4.Text = ""
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(144, 144)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(120, 20)
        Me.txt5.TabIndex = 16
        Me.txt5.Text = ""
        '
        'txt6
        '
        Me.txt6.Location = New System.Drawing.Point(144, 176)
        Me.txt6.Name = "txt6"
        Me.txt6.Size = New System.Drawing.Size(120, 20)
        Me.txt6.TabIndex = 17
        Me.txt6.Text = ""
        '
        'txt7
        '
        Me.txt7.Location = New System.Drawing.Point(144, 208)
        Me.txt7.Name = "txt7"
        Me.txt7.Size = New System.Drawing.Size(120, 20)
        Me.txt7.TabIndex = 18
        Me.txt7.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(280, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 24)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Column One"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(280, 48)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 24)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Column Two"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(280, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 24)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Column Three"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(280, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 24)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Column Four"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(280, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 24)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Column Five"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(280, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 24)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Column Six"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(280, 208)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 24)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Column Seven"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtc1
        '
        Me.txtc1.Location = New System.Drawing.Point(352, 16)
        Me.txtc1.Name = "txtc1"
        Me.txtc1.Size = New System.Drawing.Size(80, 20)
        Me.txtc1.TabIndex = 29
        Me.txtc1.Text = ""
        '
        'txtc2
        '
        Me.txtc2.Location = New System.Drawing.Point(352, 48)
        Me.txtc2.Name = "txtc2"
        Me.txtc2.Size = New System.Drawing.Size(80, 20)
        Me.txtc2.TabIndex = 30
        Me.txtc2.Text = ""
        '
        'txtc3
        '
        Me.txtc3.Location = New System.Drawing.Point(352, 80)
        Me.txtc3.Name = "txtc3"
        Me.txtc3.Size = New System.Drawing.Size(80, 20)
        Me.txtc3.TabIndex = 31
        Me.txtc3.Text = ""
        '
        'txtc4
        '
        Me.txtc4.Location = New System.Drawing.Point(352, 112)
        Me.txtc4.Name = "txtc4"
        Me.txtc4.Size = New System.Drawing.Size(80, 20)
        Me.txtc4.TabIndex = 32
        Me.txtc4.Text = ""
        '
        'txtc5
        '
        Me.txtc5.Location = New System.Drawing.Point(352, 144)
        Me.txtc5.Name = "txtc5"
        Me.txtc5.Size = New System.Drawing.Size(80, 20)
        Me.txtc5.TabIndex = 33
        Me.txtc5.Text = ""
        '
        'txtc6
        '
        Me.txtc6.Location = New System.Drawing.Point(352, 176)
        Me.txtc6.Name = "txtc6"
        Me.txtc6.Size = New System.Drawing.Size(80, 20)
        Me.txtc6.TabIndex = 34
        Me.txtc6.Text = ""
        '
        'txtc7
        '
        Me.txtc7.Location = New System.Drawing.Point(352, 208)
        Me.txtc7.Name = "txtc7"
        Me.txtc7.Size = New System.Drawing.Size(80, 20)
        Me.txtc7.TabIndex = 35
        Me.txtc7.Text = ""
        '
        'txtend
        '
        Me.txtend.Location = New System.Drawing.Point(456, 8)
        Me.txtend.Multiline = True
        Me.txtend.Name = "txtend"
        Me.txtend.Size = New System.Drawing.Size(200, 248)
        Me.txtend.TabIndex = 36
        Me.txtend.Text = ""
        '
        'cmdgen
        '
        Me.cmdgen.Location = New System.Drawing.Point(208, 240)
        Me.cmdgen.Name = "cmdgen"
        Me.cmdgen.Size = New System.Drawing.Size(128, 24)
        Me.cmdgen.TabIndex = 37
        Me.cmdgen.Text = "Generate"
        '
        'cmdexit
        '
        Me.cmdexit.Location = New System.Drawing.Point(360, 240)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(72, 24)
        Me.cmdexit.TabIndex = 38
        Me.cmdexit.Text = "Exit"
        '
        'Form9
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(672, 266)
        Me.Controls.Add(Me.cmdexit)
        Me.Controls.Add(Me.cmdgen)
        Me.Controls.Add(Me.txtend)
        Me.Controls.Add(Me.txtc7)
        Me.Controls.Add(Me.txtc6)
        Me.Controls.Add(Me.txtc5)
        Me.Controls.Add(Me.txtc4)
        Me.Controls.Add(Me.txtc3)
        Me.Controls.Add(Me.txtc2)
        Me.Controls.Add(Me.txtc1)
        Me.Controls.Add(Me.txt7)
        Me.Controls.Add(Me.txt6)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblh1)
        Me.Name = "Form9"
        Me.Text = "7 Table Builder"
        Me.ResumeLayout(False)

    End Sub

End Class
