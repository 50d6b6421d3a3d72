<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.empreason = New System.Windows.Forms.RichTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.emptourbonus = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.empshift3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.empshift2 = New System.Windows.Forms.TextBox()
        Me.ReqName = New System.Windows.Forms.Label()
        Me.reqpass = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.emphw = New System.Windows.Forms.TextBox()
        Me.empsick = New System.Windows.Forms.TextBox()
        Me.empfhol = New System.Windows.Forms.TextBox()
        Me.emphol = New System.Windows.Forms.TextBox()
        Me.empvac = New System.Windows.Forms.TextBox()
        Me.empwcomp = New System.Windows.Forms.TextBox()
        Me.empsalary = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.empchange = New System.Windows.Forms.DateTimePicker()
        Me.empname = New System.Windows.Forms.TextBox()
        Me.sendbutton = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.emptitle = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.vpappr = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.empLoc = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'empreason
        '
        Me.empreason.BackColor = System.Drawing.Color.White
        Me.empreason.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.empreason.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empreason.Location = New System.Drawing.Point(147, 427)
        Me.empreason.Name = "empreason"
        Me.empreason.Size = New System.Drawing.Size(188, 61)
        Me.empreason.TabIndex = 14
        Me.empreason.Text = ""
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(15, 429)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(117, 13)
        Me.Label17.TabIndex = 81
        Me.Label17.Text = "Reason for Change"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(15, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 13)
        Me.Label5.TabIndex = 79
        Me.Label5.Text = "End of Tour Bonus"
        '
        'emptourbonus
        '
        Me.emptourbonus.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emptourbonus.Location = New System.Drawing.Point(147, 211)
        Me.emptourbonus.Name = "emptourbonus"
        Me.emptourbonus.Size = New System.Drawing.Size(188, 21)
        Me.emptourbonus.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 188)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 78
        Me.Label4.Text = "3rd Shift"
        '
        'empshift3
        '
        Me.empshift3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empshift3.Location = New System.Drawing.Point(147, 184)
        Me.empshift3.Name = "empshift3"
        Me.empshift3.Size = New System.Drawing.Size(188, 21)
        Me.empshift3.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(15, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "2nd Shift"
        '
        'empshift2
        '
        Me.empshift2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empshift2.Location = New System.Drawing.Point(147, 157)
        Me.empshift2.Name = "empshift2"
        Me.empshift2.Size = New System.Drawing.Size(188, 21)
        Me.empshift2.TabIndex = 4
        '
        'ReqName
        '
        Me.ReqName.AutoSize = True
        Me.ReqName.BackColor = System.Drawing.Color.FromArgb(CType(CType(27, Byte), Integer), CType(CType(83, Byte), Integer), CType(CType(133, Byte), Integer))
        Me.ReqName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReqName.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ReqName.ForeColor = System.Drawing.Color.White
        Me.ReqName.Location = New System.Drawing.Point(147, 541)
        Me.ReqName.Name = "ReqName"
        Me.ReqName.Size = New System.Drawing.Size(61, 14)
        Me.ReqName.TabIndex = 76
        Me.ReqName.Text = "ReqName"
        '
        'reqpass
        '
        Me.reqpass.BackColor = System.Drawing.Color.Red
        Me.reqpass.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reqpass.ForeColor = System.Drawing.Color.White
        Me.reqpass.Location = New System.Drawing.Point(147, 517)
        Me.reqpass.Name = "reqpass"
        Me.reqpass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.reqpass.Size = New System.Drawing.Size(188, 21)
        Me.reqpass.TabIndex = 15
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(15, 296)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 13)
        Me.Label26.TabIndex = 73
        Me.Label26.Text = "Holiday"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(15, 269)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 13)
        Me.Label25.TabIndex = 74
        Me.Label25.Text = "Vacation"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(15, 377)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(105, 13)
        Me.Label29.TabIndex = 68
        Me.Label29.Text = "Health / Wellness"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(15, 350)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(64, 13)
        Me.Label28.TabIndex = 69
        Me.Label28.Text = "Sick Days"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(15, 323)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(97, 13)
        Me.Label27.TabIndex = 70
        Me.Label27.Text = "Floating Holiday"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(15, 133)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 13)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Salary"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(15, 241)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(95, 13)
        Me.Label24.TabIndex = 72
        Me.Label24.Text = "Worker's Comp"
        '
        'emphw
        '
        Me.emphw.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emphw.Location = New System.Drawing.Point(147, 373)
        Me.emphw.Name = "emphw"
        Me.emphw.Size = New System.Drawing.Size(188, 21)
        Me.emphw.TabIndex = 12
        '
        'empsick
        '
        Me.empsick.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empsick.Location = New System.Drawing.Point(147, 346)
        Me.empsick.Name = "empsick"
        Me.empsick.Size = New System.Drawing.Size(188, 21)
        Me.empsick.TabIndex = 11
        '
        'empfhol
        '
        Me.empfhol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empfhol.Location = New System.Drawing.Point(147, 319)
        Me.empfhol.Name = "empfhol"
        Me.empfhol.Size = New System.Drawing.Size(188, 21)
        Me.empfhol.TabIndex = 10
        '
        'emphol
        '
        Me.emphol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emphol.Location = New System.Drawing.Point(147, 292)
        Me.emphol.Name = "emphol"
        Me.emphol.Size = New System.Drawing.Size(188, 21)
        Me.emphol.TabIndex = 9
        '
        'empvac
        '
        Me.empvac.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empvac.Location = New System.Drawing.Point(147, 265)
        Me.empvac.Name = "empvac"
        Me.empvac.Size = New System.Drawing.Size(188, 21)
        Me.empvac.TabIndex = 8
        '
        'empwcomp
        '
        Me.empwcomp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empwcomp.Location = New System.Drawing.Point(147, 238)
        Me.empwcomp.Name = "empwcomp"
        Me.empwcomp.Size = New System.Drawing.Size(188, 21)
        Me.empwcomp.TabIndex = 7
        '
        'empsalary
        '
        Me.empsalary.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empsalary.Location = New System.Drawing.Point(147, 130)
        Me.empsalary.Name = "empsalary"
        Me.empsalary.Size = New System.Drawing.Size(188, 21)
        Me.empsalary.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(15, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 13)
        Me.Label6.TabIndex = 61
        Me.Label6.Text = "Effective Date"
        '
        'empchange
        '
        Me.empchange.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empchange.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.empchange.Location = New System.Drawing.Point(147, 43)
        Me.empchange.Name = "empchange"
        Me.empchange.Size = New System.Drawing.Size(188, 21)
        Me.empchange.TabIndex = 1
        '
        'empname
        '
        Me.empname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empname.Location = New System.Drawing.Point(147, 16)
        Me.empname.Name = "empname"
        Me.empname.Size = New System.Drawing.Size(188, 21)
        Me.empname.TabIndex = 0
        '
        'sendbutton
        '
        Me.sendbutton.Image = CType(resources.GetObject("sendbutton.Image"), System.Drawing.Image)
        Me.sendbutton.Location = New System.Drawing.Point(15, 518)
        Me.sendbutton.Name = "sendbutton"
        Me.sendbutton.Size = New System.Drawing.Size(126, 36)
        Me.sendbutton.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.sendbutton.TabIndex = 59
        Me.sendbutton.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(15, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "Employee Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 82
        Me.Label7.Text = "Job Title"
        '
        'emptitle
        '
        Me.emptitle.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emptitle.Location = New System.Drawing.Point(147, 70)
        Me.emptitle.Name = "emptitle"
        Me.emptitle.Size = New System.Drawing.Size(188, 21)
        Me.emptitle.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(16, 476)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 12)
        Me.Label8.TabIndex = 83
        Me.Label8.Text = "RED - REQUIRED FIELD"
        '
        'vpappr
        '
        Me.vpappr.Enabled = False
        Me.vpappr.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vpappr.Location = New System.Drawing.Point(147, 400)
        Me.vpappr.Name = "vpappr"
        Me.vpappr.Size = New System.Drawing.Size(188, 21)
        Me.vpappr.TabIndex = 13
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Gray
        Me.Label30.Location = New System.Drawing.Point(15, 404)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 13)
        Me.Label30.TabIndex = 67
        Me.Label30.Text = "Approver:"
        '
        'empLoc
        '
        Me.empLoc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.empLoc.Location = New System.Drawing.Point(147, 97)
        Me.empLoc.Name = "empLoc"
        Me.empLoc.Size = New System.Drawing.Size(188, 21)
        Me.empLoc.TabIndex = 84
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 13)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "Location"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(62, 497)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(237, 13)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "Enter your password and Press Send Notification"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(353, 559)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.empLoc)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.vpappr)
        Me.Controls.Add(Me.emptitle)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.empreason)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.emptourbonus)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.empshift3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.empshift2)
        Me.Controls.Add(Me.ReqName)
        Me.Controls.Add(Me.reqpass)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.emphw)
        Me.Controls.Add(Me.empsick)
        Me.Controls.Add(Me.empfhol)
        Me.Controls.Add(Me.emphol)
        Me.Controls.Add(Me.empvac)
        Me.Controls.Add(Me.empwcomp)
        Me.Controls.Add(Me.empsalary)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.empchange)
        Me.Controls.Add(Me.empname)
        Me.Controls.Add(Me.sendbutton)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Personnel Change Request"
        CType(Me.sendbutton, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents empreason As RichTextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents emptourbonus As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents empshift3 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents empshift2 As TextBox
    Friend WithEvents ReqName As Label
    Friend WithEvents reqpass As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents emphw As TextBox
    Friend WithEvents empsick As TextBox
    Friend WithEvents empfhol As TextBox
    Friend WithEvents emphol As TextBox
    Friend WithEvents empvac As TextBox
    Friend WithEvents empwcomp As TextBox
    Friend WithEvents empsalary As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents empchange As DateTimePicker
    Friend WithEvents empname As TextBox
    Friend WithEvents sendbutton As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents emptitle As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents vpappr As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents empLoc As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
End Class
