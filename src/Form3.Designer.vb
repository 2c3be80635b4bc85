<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblh1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtc2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtc3 As System.Windows.Forms.TextBox
    Friend WithEvents txtend As System.Windows.Forms.TextBox
    Friend WithEvents cmdgen As System.Windows.Forms.Button
    Friend WithEvents cmdexit As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblh1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt1 = New System.Windows.Forms.TextBox()
        Me.txt2 = New System.Windows.Forms.TextBox()
        Me.txt3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtc1 = New System.Windows.Forms.TextBox()
        Me.txtc2 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtc3 = New System.Windows.Forms.TextBox()
        Me.txtend = New System.Windows.Forms.TextBox()
        Me.cmdgen = New System.Windows.Forms.Button()
        Me.cmdexit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblh1
        '
        Me.lblh1.Location = New System.Drawing.Point(16, 16)
        Me.lblh1.Name = "lblh1"
        Me.lblh1.Size = New System.Drawing.Size(112, 24)
        Me.lblh1.TabIndex = 4
        Me.lblh1.Text = "Header One"
        Me.lblh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Header Two"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 24)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Header Three"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(136, 16)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(120, 20)
        Me.txt1.TabIndex = 13
        Me.txt1.Text = ""
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(136, 48)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(120, 20)
        Me.txt2.TabIndex = 14
        Me.txt2.Text = ""
        '
        'txt3
        '
        Me.txt3.Location = New System.Drawing.Point(136, 80)
        Me.txt3.Name = "txt3"
        Me.txt3.Size = New System.Drawing.Size(120, 20)
        Me.txt3.TabIndex = 15
        Me.txt3.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(56, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 24)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Column One"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(56, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 24)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Column Two"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtc1
        '
        Me.txtc1.Location = New System.Drawing.Point(136, 112)
        Me.txtc1.Name = "txtc1"
        Me.txtc1.Size = New System.Drawing.Size(80, 20)
        Me.txtc1.TabIndex = 30
        Me.txtc1.Text = ""
        '
        'txtc2
        '
        Me.txtc2.Location = New System.Drawing.Point(136, 144)
        Me.txtc2.Name = "txtc2"
        Me.txtc2.Size = New System.Drawing.Size(80, 20)
        Me.txtc2.TabIndex = 31
        Me.txtc2.Text = ""
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(56, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 24)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Column Three"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtc3
        '
        Me.txtc3.Location = New System.Drawing.Point(136, 176)
        Me.txtc3.Name = "txtc3"
        Me.txtc3.Size = New System.Drawing.Size(80, 20)
        Me.txtc3.TabIndex = 33
        Me.txtc3.Text = ""
        '
        'txtend
        '
        Me.txtend.Location = New System.Drawing.Point(424, 9)
        Me.txtend.Multiline = True
        Me.txtend.Name = "txtend"
        Me.txtend.Size = New System.Drawing.Size(232, 248)
        Me.txtend.TabIndex = 34
        Me.txtend.Text = ""
        '
        'cmdgen
        '
        Me.cmdgen.Location = New System.Drawing.Point(288, 176)
        Me.cmdgen.Name = "cmdgen"
        Me.cmdgen.Size = New System.Drawing.Size(128, 24)
        Me.cmdgen.TabIndex = 35
        Me.cmdgen.Text = "Generate"
        '
        'cmdexit
        '
        Me.cmdexit.Location = New System.Drawing.Point(344, 216)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(72, 24)
        Me.cmdexit.TabIndex = 36
        Me.cmdexit.Text = "Exit"
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(672, 266)
        Me.Controls.Add(Me.cmdexit)
        Me.Controls.Add(Me.cmdgen)
        Me.Controls.Add(Me.txtend)
        Me.Controls.Add(Me.txtc3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtc2)
        Me.Controls.Add(Me.txtc1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt3)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblh1)
        Me.Name = "Form3"
        Me.Text = "3 Table Builder"
        Me.ResumeLayout(False)

    End Sub

End Class
