<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class help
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
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Lines = New String() {"MoHConfig builds a server config file from the settings in its main window.", "", "Gravity, Speed and Admin password: tick a box to type its value (seta sv_gravity, seta sv_runspeed, seta rconpassword). Untick it to clear the value and leave it out of the file.", "", "Scores Message: tick it to type the scoreboard message, written as seta g_obj_alliedtext3 ""message"".", "", "Inactivity Settings: tick Inactivity Spectate or Inactivity Kick and type the time (seta g_inactivespectate, seta g_inactivekick).", "", "Gizmo (Ctrl+G): type one whole config line and press Slot 1, 2 or 3. Up to three lines are written as typed; pressing a slot again replaces its line.", "", "Compile to config, or File > Compile > Normal (Ctrl+Shift+C): saves the settings as a .cfg file.", "File > Compile > Special Save (Ctrl+S): saves the same content as a .txt file.", "", "File > New (Ctrl+N): clears every setting, the gizmo lines and the inactivity times."}
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(384, 312)
        Me.TextBox1.TabIndex = 0
        '
        'help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 312)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "help"
        Me.Text = "MoHConfig Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
