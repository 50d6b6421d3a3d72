<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.reqname = New System.Windows.Forms.TextBox()
        Me.requser = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.reqemail = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.hrgroupemail = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.add1email = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.add2email = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.add3email = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.add4email = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.add5email = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.vpname = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.vpemail = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(13, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Requester Name"
        '
        'reqname
        '
        Me.reqname.Location = New System.Drawing.Point(144, 71)
        Me.reqname.Name = "reqname"
        Me.reqname.Size = New System.Drawing.Size(213, 20)
        Me.reqname.TabIndex = 0
        '
        'requser
        '
        Me.requser.Location = New System.Drawing.Point(144, 97)
        Me.requser.Name = "requser"
        Me.requser.Size = New System.Drawing.Size(213, 20)
        Me.requser.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(13, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Requester Username"
        '
        'reqemail
        '
        Me.reqemail.Location = New System.Drawing.Point(144, 123)
        Me.reqemail.Name = "reqemail"
        Me.reqemail.Size = New System.Drawing.Size(213, 20)
        Me.reqemail.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(13, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Requester Email Address"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Gray
        Me.TextBox4.Location = New System.Drawing.Point(12, 12)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(368, 53)
        Me.TextBox4.TabIndex = 6
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "Manager information should be filled out here before using the HRRequester applic" &
    "ation. Username and email address may be different. If you are unsure, consult w" &
    "ith the IT department."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(16, 367)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(341, 29)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Save Settings"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'hrgroupemail
        '
        Me.hrgroupemail.Location = New System.Drawing.Point(144, 149)
        Me.hrgroupemail.Name = "hrgroupemail"
        Me.hrgroupemail.Size = New System.Drawing.Size(213, 20)
        Me.hrgroupemail.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(13, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "HR Email Address"
        '
        'add1email
        '
        Me.add1email.Location = New System.Drawing.Point(144, 227)
        Me.add1email.Name = "add1email"
        Me.add1email.Size = New System.Drawing.Size(213, 20)
        Me.add1email.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 230)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Additional Email Address"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(246, 399)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 12)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "RED - REQUIRED FIELD"
        '
        'add2email
        '
        Me.add2email.Location = New System.Drawing.Point(144, 253)
        Me.add2email.Name = "add2email"
        Me.add2email.Size = New System.Drawing.Size(213, 20)
        Me.add2email.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 256)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(122, 13)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Additional Email Address"
        '
        'add3email
        '
        Me.add3email.Location = New System.Drawing.Point(144, 279)
        Me.add3email.Name = "add3email"
        Me.add3email.Size = New System.Drawing.Size(213, 20)
        Me.add3email.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 282)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(122, 13)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Additional Email Address"
        '
        'add4email
        '
        Me.add4email.Location = New System.Drawing.Point(144, 305)
        Me.add4email.Name = "add4email"
        Me.add4email.Size = New System.Drawing.Size(213, 20)
        Me.add4email.TabIndex = 9
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 308)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Additional Email Address"
        '
        'add5email
        '
        Me.add5email.Location = New System.Drawing.Point(144, 331)
        Me.add5email.Name = "add5email"
        Me.add5email.Size = New System.Drawing.Size(213, 20)
        Me.add5email.TabIndex = 10
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 334)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Additional Email Address"
        '
        'vpname
        '
        Me.vpname.Location = New System.Drawing.Point(144, 175)
        Me.vpname.Name = "vpname"
        Me.vpname.Size = New System.Drawing.Size(213, 20)
        Me.vpname.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(13, 178)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Approver: (Name)"
        '
        'vpemail
        '
        Me.vpemail.Location = New System.Drawing.Point(144, 201)
        Me.vpemail.Name = "vpemail"
        Me.vpemail.Size = New System.Drawing.Size(213, 20)
        Me.vpemail.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(13, 204)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Approver: (Email)"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 424)
        Me.Controls.Add(Me.vpemail)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.vpname)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.add5email)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.add4email)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.add3email)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.add2email)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.add1email)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.hrgroupemail)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.reqemail)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.requser)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.reqname)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Requester Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents reqname As TextBox
    Friend WithEvents requser As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents reqemail As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents hrgroupemail As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents add1email As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents add2email As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents add3email As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents add4email As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents add5email As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents vpname As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents vpemail As TextBox
    Friend WithEvents Label12 As Label
End Class
