<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shortcuts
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
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(shortcuts))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.PictureBoxfileexplore = New System.Windows.Forms.PictureBox()
        Me.PictureBoxinternet = New System.Windows.Forms.PictureBox()
        Me.PictureBoxword = New System.Windows.Forms.PictureBox()
        Me.PictureBoxcalc = New System.Windows.Forms.PictureBox()
        Me.PictureBoxnotes = New System.Windows.Forms.PictureBox()
        Me.PictureBoxcalendar = New System.Windows.Forms.PictureBox()
        Me.PictureBoxmail = New System.Windows.Forms.PictureBox()
        Me.PictureBoxexcel = New System.Windows.Forms.PictureBox()
        Me.PictureBoxinstant = New System.Windows.Forms.PictureBox()
        Me.PictureBoxclock = New System.Windows.Forms.PictureBox()
        Me.PictureBoxwmplayer = New System.Windows.Forms.PictureBox()
        Me.PictureBoxtasks = New System.Windows.Forms.PictureBox()
        Me.PictureBoxsolitare = New System.Windows.Forms.PictureBox()
        Me.PictureBoxbubble = New System.Windows.Forms.PictureBox()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Back"
        '
        'PictureBoxfileexplore
        '
        Me.PictureBoxfileexplore.Image = CType(resources.GetObject("PictureBoxfileexplore.Image"), System.Drawing.Image)
        Me.PictureBoxfileexplore.Location = New System.Drawing.Point(16, 12)
        Me.PictureBoxfileexplore.Name = "PictureBoxfileexplore"
        Me.PictureBoxfileexplore.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxfileexplore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxinternet
        '
        Me.PictureBoxinternet.Image = CType(resources.GetObject("PictureBoxinternet.Image"), System.Drawing.Image)
        Me.PictureBoxinternet.Location = New System.Drawing.Point(58, 12)
        Me.PictureBoxinternet.Name = "PictureBoxinternet"
        Me.PictureBoxinternet.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxinternet.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxword
        '
        Me.PictureBoxword.Image = CType(resources.GetObject("PictureBoxword.Image"), System.Drawing.Image)
        Me.PictureBoxword.Location = New System.Drawing.Point(100, 12)
        Me.PictureBoxword.Name = "PictureBoxword"
        Me.PictureBoxword.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxword.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxcalc
        '
        Me.PictureBoxcalc.Image = CType(resources.GetObject("PictureBoxcalc.Image"), System.Drawing.Image)
        Me.PictureBoxcalc.Location = New System.Drawing.Point(162, 97)
        Me.PictureBoxcalc.Name = "PictureBoxcalc"
        Me.PictureBoxcalc.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxcalc.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxnotes
        '
        Me.PictureBoxnotes.Image = CType(resources.GetObject("PictureBoxnotes.Image"), System.Drawing.Image)
        Me.PictureBoxnotes.Location = New System.Drawing.Point(185, 12)
        Me.PictureBoxnotes.Name = "PictureBoxnotes"
        Me.PictureBoxnotes.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxnotes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxcalendar
        '
        Me.PictureBoxcalendar.Image = CType(resources.GetObject("PictureBoxcalendar.Image"), System.Drawing.Image)
        Me.PictureBoxcalendar.Location = New System.Drawing.Point(15, 55)
        Me.PictureBoxcalendar.Name = "PictureBoxcalendar"
        Me.PictureBoxcalendar.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxcalendar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxmail
        '
        Me.PictureBoxmail.Image = CType(resources.GetObject("PictureBoxmail.Image"), System.Drawing.Image)
        Me.PictureBoxmail.Location = New System.Drawing.Point(58, 55)
        Me.PictureBoxmail.Name = "PictureBoxmail"
        Me.PictureBoxmail.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxmail.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxexcel
        '
        Me.PictureBoxexcel.Image = CType(resources.GetObject("PictureBoxexcel.Image"), System.Drawing.Image)
        Me.PictureBoxexcel.Location = New System.Drawing.Point(142, 12)
        Me.PictureBoxexcel.Name = "PictureBoxexcel"
        Me.PictureBoxexcel.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxexcel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxinstant
        '
        Me.PictureBoxinstant.Image = CType(resources.GetObject("PictureBoxinstant.Image"), System.Drawing.Image)
        Me.PictureBoxinstant.Location = New System.Drawing.Point(100, 55)
        Me.PictureBoxinstant.Name = "PictureBoxinstant"
        Me.PictureBoxinstant.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxinstant.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxclock
        '
        Me.PictureBoxclock.Image = CType(resources.GetObject("PictureBoxclock.Image"), System.Drawing.Image)
        Me.PictureBoxclock.Location = New System.Drawing.Point(142, 55)
        Me.PictureBoxclock.Name = "PictureBoxclock"
        Me.PictureBoxclock.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxclock.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxwmplayer
        '
        Me.PictureBoxwmplayer.Image = CType(resources.GetObject("PictureBoxwmplayer.Image"), System.Drawing.Image)
        Me.PictureBoxwmplayer.Location = New System.Drawing.Point(185, 55)
        Me.PictureBoxwmplayer.Name = "PictureBoxwmplayer"
        Me.PictureBoxwmplayer.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxwmplayer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxtasks
        '
        Me.PictureBoxtasks.Image = CType(resources.GetObject("PictureBoxtasks.Image"), System.Drawing.Image)
        Me.PictureBoxtasks.Location = New System.Drawing.Point(33, 97)
        Me.PictureBoxtasks.Name = "PictureBoxtasks"
        Me.PictureBoxtasks.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxtasks.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxsolitare
        '
        Me.PictureBoxsolitare.Image = CType(resources.GetObject("PictureBoxsolitare.Image"), System.Drawing.Image)
        Me.PictureBoxsolitare.Location = New System.Drawing.Point(77, 98)
        Me.PictureBoxsolitare.Name = "PictureBoxsolitare"
        Me.PictureBoxsolitare.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxsolitare.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'PictureBoxbubble
        '
        Me.PictureBoxbubble.Image = CType(resources.GetObject("PictureBoxbubble.Image"), System.Drawing.Image)
        Me.PictureBoxbubble.Location = New System.Drawing.Point(120, 97)
        Me.PictureBoxbubble.Name = "PictureBoxbubble"
        Me.PictureBoxbubble.Size = New System.Drawing.Size(32, 32)
        Me.PictureBoxbubble.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        '
        'shortcuts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.PictureBoxbubble)
        Me.Controls.Add(Me.PictureBoxsolitare)
        Me.Controls.Add(Me.PictureBoxtasks)
        Me.Controls.Add(Me.PictureBoxwmplayer)
        Me.Controls.Add(Me.PictureBoxclock)
        Me.Controls.Add(Me.PictureBoxinstant)
        Me.Controls.Add(Me.PictureBoxexcel)
        Me.Controls.Add(Me.PictureBoxmail)
        Me.Controls.Add(Me.PictureBoxcalendar)
        Me.Controls.Add(Me.PictureBoxnotes)
        Me.Controls.Add(Me.PictureBoxcalc)
        Me.Controls.Add(Me.PictureBoxword)
        Me.Controls.Add(Me.PictureBoxinternet)
        Me.Controls.Add(Me.PictureBoxfileexplore)
        Me.Menu = Me.mainMenu1
        Me.Name = "shortcuts"
        Me.Text = "Windows Mobile shortcuts"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents PictureBoxfileexplore As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxinternet As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxword As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxcalc As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxnotes As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxcalendar As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxmail As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxexcel As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxinstant As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxclock As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxwmplayer As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxtasks As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxsolitare As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxbubble As System.Windows.Forms.PictureBox
End Class
