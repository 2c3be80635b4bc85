Partial Class Form2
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

    Friend WithEvents lblh1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtc1 As System.Windows.Forms.TextBox
    Friend WithEvents txtend As System.Windows.Forms.TextBox
    Friend WithEvents cmdgen As System.Windows.Forms.Button
    Friend WithEvents cmdexit As System.Windows.Forms.Button
    Friend WithEvents txt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtc2 As System.Windows.Forms.TextBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lblh1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt1 = New System.Windows.Forms.TextBox
        Me.txt2 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtc1 = New System.Windows.Forms.TextBox
        Me.txtc2 = New System.Windows.Forms.TextBox
        Me.txtend = New System.Windows.Forms.TextBox
        Me.cmdgen = New System.Windows.Forms.Button
        Me.cmdexit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblh1
        '
        Me.lblh1.Location = New System.Drawing.Point(32, 16)
        Me.lblh1.Name = "lblh1"
        Me.lblh1.Size = New System.Drawing.Size(112, 24)
        Me.lblh1.TabIndex = 3
        Me.lblh1.Text = "Header One"
        Me.lblh1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(32, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 24)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Header Two"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt1
        '
        Me.txt1.Location = New System.Drawing.Point(160, 16)
        Me.txt1.Name = "txt1"
        Me.txt1.Size = New System.Drawing.Size(120, 20)
        Me.txt1.TabIndex = 12
        Me.txt1.Text = ""
        '
        'txt2
        '
        Me.txt2.Location = New System.Drawing.Point(160, 48)
        Me.txt2.Name = "txt2"
        Me.txt2.Size = New System.Drawing.Size(120, 20)
        Me.txt2.TabIndex = 13
        Me.txt2.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(80, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 24)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Column One"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(80, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 24)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Column Two"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtc1
        '
        Me.txtc1.Location = New System.Drawing.Point(160, 88)
        Me.txtc1.Name = "txtc1"
        Me.txtc1.Size = New System.Drawing.Size(80, 20)
        Me.txtc1.TabIndex = 29
        Me.txtc1.Text = ""
        '
        'txtc2
        '
        Me.txtc2.Location = New System.Drawing.Point(160, 120)
        Me.txtc2.Name = "txtc2"
        Me.txtc2.Size = New System.Drawing.Size(80, 20)
        Me.txtc2.TabIndex = 30
        Me.txtc2.Text = ""
        '
        'txtend
        '
        Me.txtend.Location = New System.Drawing.Point(320, 8)
        Me.txtend.Multiline = True
        Me.txtend.Name = "txtend"
        Me.txtend.Size = New System.Drawing.Size(232, 248)
        Me.txtend.TabIndex = 31
        Me.txtend.Text = ""
        '
        'cmdgen
        '
        Me.cmdgen.Location = New System.Drawing.Point(176, 176)
        Me.cmdgen.Name = "cmdgen"
        Me.cmdgen.Size = New System.Drawing.Size(128, 24)
        Me.cmdgen.TabIndex = 32
        Me.cmdgen.Text = "Generate"
        '
        'cmdexit
        '
        Me.cmdexit.Location = New System.Drawing.Point(232, 216)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(72, 24)
        Me.cmdexit.TabIndex = 33
        Me.cmdexit.Text = "Exit"
        '
        'Form2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(568, 266)
        Me.Controls.Add(Me.cmdexit)
        Me.Controls.Add(Me.cmdgen)
        Me.Controls.Add(Me.txtend)
        Me.Controls.Add(Me.txtc2)
        Me.Controls.Add(Me.txtc1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt2)
        Me.Controls.Add(Me.txt1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblh1)
        Me.Name = "Form2"
        Me.Text = "2 Table Builder"
        Me.ResumeLayout(False)

    End Sub

End Class
