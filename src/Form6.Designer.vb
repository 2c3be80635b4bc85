<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtend As System.Windows.Forms.TextBox
    Friend WithEvents cmdgen As System.Windows.Forms.Button
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txt4 As System.Windows.Forms.TextBox
    Friend WithEvents txt5 As System.Windows.Forms.TextBox
    Friend WithEvents txtc2 As System.Windows.Forms.TextBox
    Friend WithEvents txtc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtc4 As System.Windows.Forms.TextBox
    Friend WithEvents txtc5 As System.Windows.Forms.TextBox
    Friend WithEvents cmdexit As System.Windows.Forms.Button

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
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.txt3 = New System.Windows.Forms.TextBox
        Me.txt4 = New System.Windows.Forms.TextBox
        Me.txt5 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtc1 = New System.Windows.Forms.TextBox
        Me.txtc2 = New System.Windows.Forms.TextBox
        Me.txtc3 = New System.Windows.Forms.TextBox
        Me.txtc4 = New System.Windows.Forms.TextBox
        Me.txtc5 = New System.Windows.Forms.TextBox
        Me.txtend = New System.Windows.Forms.TextBox
        Me.cmdgen = New System.Windows.Forms.Button
        Me.cmdexit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblh1
        '
        Me.lblh1.Location = New System.Drawing.Point(8, 16)
        Me.lblh1.Name = "lblh1"
        Me.lblh1.Size = New System.Drawing.Size(112, 24)
        Me.lblh1.TabIndex = 4
        Me.lblh1.Text = "Header One"
        Me.lblh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Header Two"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Header Three"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Header Four"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 24)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Header Five"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(128, 16)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(120, 20)
        Me.txt1.TabIndex = 13
        Me.txt1.Text = ""
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(128, 48)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(120, 20)
        Me.txt2.TabIndex = 14
        Me.txt2.Text = ""
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(128, 80)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(120, 20)
        Me.txt3.TabIndex = 15
        Me.txt3.Text = ""
        '
        'txt4
        '
        Me.txt4.Location = New System.Drawing.Point(128, 112)
        Me.txt4.Name = "txt4"
        Me.txt4.Size = New System.Drawing.Size(120, 20)
        Me.txt4.TabIndex = 16
        Me.txt4.Text = ""
        '
        'txt5
        '
        Me.txt5.Location = New System.Drawing.Point(128, 144)
        Me.txt5.Name = "txt5"
        Me.txt5.Size = New System.Drawing.Size(120, 20)
        Me.txt5.TabIndex = 17
        Me.txt5.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(264, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 24)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = "Column One"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(264, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 24)
        Me.Label6.TabIndex = 23
        Me.Label6.Text = "Column Two"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(264, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 24)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Column Three"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(264, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 24)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Column Four"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(264, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 24)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Column Five"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtc1
        '
        Me.txtc1.Location = New System.Drawing.Point(336, 16)
        Me.txtc1.Name = "txtc1"
        Me.txtc1.Size = New System.Drawing.Size(80, 20)
        Me.txtc1.TabIndex = 30
        Me.txtc1.Text = ""
        '
        'txtc2
        '
        Me.txtc2.Location = New System.Drawing.Point(336, 48)
        Me.txtc2.Name = "txtc2"
        Me.txtc2.Size = New System.Drawing.Size(80, 20)
        Me.txtc2.TabIndex = 31
        Me.txtc2.Text = ""
        '
        'txtc3
        '
        Me.txtc3.Location = New System.Drawing.Point(336, 80)
        Me.txtc3.Name = "txtc3"
        Me.txtc3.Size = New System.Drawing.Size(80, 20)
        Me.txtc3.TabIndex = 32
        Me.txtc3.Text = ""
        '
        'txtc4
        '
        Me.txtc4.Location = New System.Drawing.Point(336, 112)
        Me.txtc4.Name = "txtc4"
        Me.txtc4.Size = New System.Drawing.Size(80, 20)
        Me.txtc4.TabIndex = 33
        Me.txtc4.Text = ""
        '
        'txtc5
        '
        Me.txtc5.Location = New System.Drawing.Point(336, 144)
        Me.txtc5.Name = "txtc5"
        Me.txtc5.Size = New System.Drawing.Size(80, 20)
        Me.txtc5.TabIndex = 34
        Me.txtc5.Text = ""
        '
        'txtend
        '
        Me.txtend.Location = New System.Drawing.Point(432, 16)
        Me.txtend.Multiline = True
        Me.txtend.Name = "txtend"
        Me.txtend.Size = New System.Drawing.Size(160, 224)
        Me.txtend.TabIndex = 35
        Me.txtend.Text = ""
        '
        'cmdgen
        '
        Me.cmdgen.Location = New System.Drawing.Point(288, 184)
        Me.cmdgen.Name = "cmdgen"
        Me.cmdgen.Size = New System.Drawing.Size(128, 24)
        Me.cmdgen.TabIndex = 36
        Me.cmdgen.Text = "Generate"
        '
        'cmdexit
        '
        Me.cmdexit.Location = New System.Drawing.Point(344, 216)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(72, 24)
        Me.cmdexit.TabIndex = 37
        Me.cmdexit.Text = "Exit"
        '
        'Form6
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(608, 266)
        Me.Controls.Add(Me.cmdexit)
        Me.Controls.Add(Me.cmdgen)
        Me.Controls.Add(Me.txtend)
        Me.Controls.Add(Me.txtc5)
        Me.Controls.Add(Me.txtc4)
        Me.Controls.Add(Me.txtc3)
        Me.Controls.Add(Me.txtc2)
        Me.Controls.Add(Me.txtc1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt5)
        Me.Controls.Add(Me.txt4)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblh1)
        Me.Name = "Form6"
        Me.Text = "5 Table Builder"
        Me.ResumeLayout(False)

    End Sub

End Class
