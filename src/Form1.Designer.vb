<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.PictureBoxReboot = New System.Windows.Forms.PictureBox
        Me.PictureBoxOff = New System.Windows.Forms.PictureBox
        Me.PictureBoxSb = New System.Windows.Forms.PictureBox
        Me.PictureBoxBattery = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBoxMemory = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBoxheat = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Labelheat = New System.Windows.Forms.Label
        Me.Timerheat = New System.Windows.Forms.Timer
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.labelbatt4 = New System.Windows.Forms.Label
        Me.labelbatt3 = New System.Windows.Forms.Label
        Me.labelpaneltitle = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.labelbatt1 = New System.Windows.Forms.Label
        Me.labelbatt2 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Labelwarning = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.RadioButtonhot = New System.Windows.Forms.RadioButton
        Me.RadioButtonwarm = New System.Windows.Forms.RadioButton
        Me.RadioButtonnotset = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.PictureBoxshortcuts = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel2.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem2)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Help"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "Exit"
        '
        'PictureBoxReboot
        '
        Me.PictureBoxReboot.Image = CType(resources.GetObject("PictureBoxReboot.Image"), System.Drawing.Image)
        Me.PictureBoxReboot.Location = New System.Drawing.Point(155, 8)
        Me.PictureBoxReboot.Name = "PictureBoxReboot"
        Me.PictureBoxReboot.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxReboot.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxOff
        '
        Me.PictureBoxOff.BackColor = System.Drawing.Color.Black
        Me.PictureBoxOff.Image = CType(resources.GetObject("PictureBoxOff.Image"), System.Drawing.Image)
        Me.PictureBoxOff.Location = New System.Drawing.Point(92, 8)
        Me.PictureBoxOff.Name = "PictureBoxOff"
        Me.PictureBoxOff.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxSb
        '
        Me.PictureBoxSb.Image = CType(resources.GetObject("PictureBoxSb.Image"), System.Drawing.Image)
        Me.PictureBoxSb.Location = New System.Drawing.Point(28, 8)
        Me.PictureBoxSb.Name = "PictureBoxSb"
        Me.PictureBoxSb.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxSb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxBattery
        '
        Me.PictureBoxBattery.Image = CType(resources.GetObject("PictureBoxBattery.Image"), System.Drawing.Image)
        Me.PictureBoxBattery.Location = New System.Drawing.Point(34, 63)
        Me.PictureBoxBattery.Name = "PictureBoxBattery"
        Me.PictureBoxBattery.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxBattery.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(31, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 12)
        Me.Label2.Text = "Battery"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(27, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 10)
        Me.Label3.Text = "Screen"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(92, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 10)
        Me.Label6.Text = "Power"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(152, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 10)
        Me.Label7.Text = "ReBoot"
        '
        'PictureBoxMemory
        '
        Me.PictureBoxMemory.Image = CType(resources.GetObject("PictureBoxMemory.Image"), System.Drawing.Image)
        Me.PictureBoxMemory.Location = New System.Drawing.Point(113, 61)
        Me.PictureBoxMemory.Name = "PictureBoxMemory"
        Me.PictureBoxMemory.Size = New System.Drawing.Size(78, 32)
        Me.PictureBoxMemory.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(130, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 14)
        Me.Label10.Text = "Memory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBoxheat
        '
        Me.PictureBoxheat.Image = CType(resources.GetObject("PictureBoxheat.Image"), System.Drawing.Image)
        Me.PictureBoxheat.Location = New System.Drawing.Point(125, 116)
        Me.PictureBoxheat.Name = "PictureBoxheat"
        Me.PictureBoxheat.Size = New System.Drawing.Size(59, 34)
        Me.PictureBoxheat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(120, 153)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 12)
        Me.Label4.Text = "Heat Sensor"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelheat
        '
        Me.Labelheat.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Labelheat.ForeColor = System.Drawing.Color.White
        Me.Labelheat.Location = New System.Drawing.Point(113, 165)
        Me.Labelheat.Name = "Labelheat"
        Me.Labelheat.Size = New System.Drawing.Size(84, 12)
        Me.Labelheat.Text = "Not set"
        Me.Labelheat.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timerheat
        '
        Me.Timerheat.Interval = 5000
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.labelbatt4)
        Me.Panel2.Controls.Add(Me.labelbatt3)
        Me.Panel2.Controls.Add(Me.labelpaneltitle)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.labelbatt1)
        Me.Panel2.Controls.Add(Me.labelbatt2)
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(178, 128)
        '
        'labelbatt4
        '
        Me.labelbatt4.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.labelbatt4.ForeColor = System.Drawing.Color.White
        Me.labelbatt4.Location = New System.Drawing.Point(5, 80)
        Me.labelbatt4.Name = "labelbatt4"
        Me.labelbatt4.Size = New System.Drawing.Size(177, 11)
        '
        'labelbatt3
        '
        Me.labelbatt3.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.labelbatt3.ForeColor = System.Drawing.Color.White
        Me.labelbatt3.Location = New System.Drawing.Point(4, 61)
        Me.labelbatt3.Name = "labelbatt3"
        Me.labelbatt3.Size = New System.Drawing.Size(177, 11)
        '
        'labelpaneltitle
        '
        Me.labelpaneltitle.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.labelpaneltitle.ForeColor = System.Drawing.Color.White
        Me.labelpaneltitle.Location = New System.Drawing.Point(3, 2)
        Me.labelpaneltitle.Name = "labelpaneltitle"
        Me.labelpaneltitle.Size = New System.Drawing.Size(178, 14)
        Me.labelpaneltitle.Text = "Based on current power consumption"
        Me.labelpaneltitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(148, 108)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(30, 20)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "OK"
        '
        'labelbatt1
        '
        Me.labelbatt1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.labelbatt1.ForeColor = System.Drawing.Color.White
        Me.labelbatt1.Location = New System.Drawing.Point(5, 22)
        Me.labelbatt1.Name = "labelbatt1"
        Me.labelbatt1.Size = New System.Drawing.Size(176, 11)
        '
        'labelbatt2
        '
        Me.labelbatt2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.labelbatt2.ForeColor = System.Drawing.Color.White
        Me.labelbatt2.Location = New System.Drawing.Point(5, 41)
        Me.labelbatt2.Name = "labelbatt2"
        Me.labelbatt2.Size = New System.Drawing.Size(176, 11)
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.Controls.Add(Me.Button4)
        Me.Panel8.Controls.Add(Me.Labelwarning)
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(178, 54)
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(145, 31)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(30, 20)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "OK"
        '
        'Labelwarning
        '
        Me.Labelwarning.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Labelwarning.ForeColor = System.Drawing.Color.White
        Me.Labelwarning.Location = New System.Drawing.Point(7, 3)
        Me.Labelwarning.Name = "Labelwarning"
        Me.Labelwarning.Size = New System.Drawing.Size(166, 14)
        Me.Labelwarning.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Yellow
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(198, 253)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(184, 134)
        Me.Panel1.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Yellow
        Me.Panel7.Controls.Add(Me.Panel8)
        Me.Panel7.Location = New System.Drawing.Point(223, 187)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(184, 60)
        Me.Panel7.Visible = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.Controls.Add(Me.Button3)
        Me.Panel6.Controls.Add(Me.RadioButtonhot)
        Me.Panel6.Controls.Add(Me.RadioButtonwarm)
        Me.Panel6.Controls.Add(Me.RadioButtonnotset)
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(178, 128)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(145, 105)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(30, 20)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "OK"
        '
        'RadioButtonhot
        '
        Me.RadioButtonhot.BackColor = System.Drawing.Color.Black
        Me.RadioButtonhot.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButtonhot.ForeColor = System.Drawing.Color.White
        Me.RadioButtonhot.Location = New System.Drawing.Point(10, 82)
        Me.RadioButtonhot.Name = "RadioButtonhot"
        Me.RadioButtonhot.Size = New System.Drawing.Size(75, 23)
        Me.RadioButtonhot.TabIndex = 5
        Me.RadioButtonhot.TabStop = False
        Me.RadioButtonhot.Text = "Hot"
        '
        'RadioButtonwarm
        '
        Me.RadioButtonwarm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButtonwarm.ForeColor = System.Drawing.Color.White
        Me.RadioButtonwarm.Location = New System.Drawing.Point(10, 53)
        Me.RadioButtonwarm.Name = "RadioButtonwarm"
        Me.RadioButtonwarm.Size = New System.Drawing.Size(75, 23)
        Me.RadioButtonwarm.TabIndex = 4
        Me.RadioButtonwarm.TabStop = False
        Me.RadioButtonwarm.Text = "Warm"
        '
        'RadioButtonnotset
        '
        Me.RadioButtonnotset.Checked = True
        Me.RadioButtonnotset.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.RadioButtonnotset.ForeColor = System.Drawing.Color.White
        Me.RadioButtonnotset.Location = New System.Drawing.Point(9, 24)
        Me.RadioButtonnotset.Name = "RadioButtonnotset"
        Me.RadioButtonnotset.Size = New System.Drawing.Size(93, 23)
        Me.RadioButtonnotset.TabIndex = 3
        Me.RadioButtonnotset.Text = "Do not set"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(9, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(166, 14)
        Me.Label13.Text = "Heat sensor settings"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Yellow
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Location = New System.Drawing.Point(220, 50)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(184, 134)
        Me.Panel5.Visible = False
        '
        'PictureBoxshortcuts
        '
        Me.PictureBoxshortcuts.Image = CType(resources.GetObject("PictureBoxshortcuts.Image"), System.Drawing.Image)
        Me.PictureBoxshortcuts.Location = New System.Drawing.Point(34, 116)
        Me.PictureBoxshortcuts.Name = "PictureBoxshortcuts"
        Me.PictureBoxshortcuts.Size = New System.Drawing.Size(34, 34)
        Me.PictureBoxshortcuts.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(17, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 10)
        Me.Label1.Text = "W M shortcuts"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label5.Location = New System.Drawing.Point(26, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(176, 14)
        Me.Label5.Text = "V1.0 Copyright (c) BrariVio Software"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label8.Location = New System.Drawing.Point(61, 193)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 14)
        Me.Label8.Text = "www.brariviosoft.example"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBoxshortcuts)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Labelheat)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBoxheat)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.PictureBoxMemory)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBoxBattery)
        Me.Controls.Add(Me.PictureBoxSb)
        Me.Controls.Add(Me.PictureBoxOff)
        Me.Controls.Add(Me.PictureBoxReboot)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "BrariVio PocketPC Utils"
        Me.Panel2.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents PictureBoxReboot As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxOff As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxSb As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxBattery As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxMemory As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxheat As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Labelheat As System.Windows.Forms.Label
    Friend WithEvents Timerheat As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents labelbatt4 As System.Windows.Forms.Label
    Friend WithEvents labelbatt3 As System.Windows.Forms.Label
    Friend WithEvents labelpaneltitle As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents labelbatt1 As System.Windows.Forms.Label
    Friend WithEvents labelbatt2 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Labelwarning As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents RadioButtonhot As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonwarm As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonnotset As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PictureBoxshortcuts As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
