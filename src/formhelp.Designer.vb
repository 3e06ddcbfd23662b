<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formhelp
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Labelhelp = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Labelhelp
        '
        Me.Labelhelp.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        Me.Labelhelp.ForeColor = System.Drawing.Color.White
        Me.Labelhelp.Location = New System.Drawing.Point(6, 6)
        Me.Labelhelp.Name = "Labelhelp"
        Me.Labelhelp.Size = New System.Drawing.Size(228, 256)
        Me.Labelhelp.Text = "Main screen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Screen : turns the screen off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Power : turns the device off" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "ReBoot : restarts the device" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Battery : charge, time left, temperature and current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Memory : memory used, total and free" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Heat Sensor : sounds an alarm when the battery gets warm (40 c) or hot (45 c)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "W M shortcuts : opens the shortcuts screen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Shortcuts screen, left to right" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Top : File Explorer, Internet Explorer, Word, Excel, Notes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Middle : Calendar, Messaging, Messenger, Clock, Media Player" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Bottom : Tasks, Solitaire, Bubble Breaker, Calculator" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "Back : returns to the main screen"
        '
        'formhelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Labelhelp)
        Me.Name = "formhelp"
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Labelhelp As System.Windows.Forms.Label
End Class
