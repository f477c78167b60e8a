''' <summary>
''' Collects game server settings and writes them to a text file of seta lines. The settings come
''' from this form's text boxes, from Form2's two inactivity boxes and from three gizmo slots. Each
''' CheckBox enables one TextBox and empties it when unchecked, and TextBox4 feeds the scoreboard
''' line kept in TextBox9, which the saves compare with emptyScoreboard before writing it. Timer1
''' fills one gizmo slot per start by copying the Gizmo window's text into the slot that gizmoSlot
''' selects. Four save handlers run the same gather-and-write sequence and differ only in the dialog
''' filter, and three reset handlers clear the shared state.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Picks the slot Timer1 fills: 1, 2 or 3 select giz1, giz2 or giz3, and any other value,
    ''' including the starting 0, makes a tick copy nothing. Because it is declared As Object, each
    ''' comparison with it is late bound. This class only ever sets it back to 0.
    ''' </summary>
    Public gizmoSlot As Object = 0
    ''' <summary>
    ''' Holds one complete gizmo line that the saves write as it stands. Until it is filled it is
    ''' Nothing, and Visual Basic compares Nothing with "" as equal, so an unfilled slot is skipped
    ''' just like an empty one.
    ''' </summary>
    Public giz1 As Object
    Public giz2 As Object
    Public giz3 As Object
    ''' <summary>
    ''' Gates the box whose text becomes the sv_gravity value. Unchecking empties TextBox1, so an
    ''' unchecked option adds nothing to a save.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            TextBox1.Enabled = True

        Else
            TextBox1.Enabled = False
            ' The saves test only the text and ignore Enabled, so emptying the box, not disabling
            ' it, is what keeps an old value out of the next file.
            TextBox1.Text = ""
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' TextBox1 is empty at load, so TextBox9 starts out equal to emptyScoreboard's text and an
        ' untouched form writes no scoreboard line.
        TextBox9.Text = TextBox7.Text + TextBox1.Text + TextBox8.Text

    End Sub

    ''' <summary>
    ''' Gates TextBox2, whose text becomes the sv_runspeed value. Unchecking empties it, so an
    ''' unchecked option adds nothing to a save.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            TextBox2.Enabled = True
        Else
            TextBox2.Enabled = False
            TextBox2.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Gates TextBox3, whose text becomes the rconpassword value. Unchecking empties it, so an
    ''' unchecked option adds nothing to a save.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            TextBox3.Enabled = True
        Else
            TextBox3.Enabled = False
            TextBox3.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Gates TextBox4, the scoreboard message box. Unchecking empties it and, through
    ''' TextBox4_TextChanged, also resets the scoreboard line.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            TextBox4.Enabled = True
        Else
            TextBox4.Enabled = False
            ' Emptying TextBox4 raises TextBox4_TextChanged, which rebuilds TextBox9 from TextBox7
            ' and TextBox8 alone. The scoreboard line returns to its empty form, and the saves
            ' leave it out.
            TextBox4.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Gathers every setting into locals, asks for a .cfg path, and writes the file only when the
    ''' dialog returns OK. Each setting with text becomes three lines: a comment, the seta line and
    ''' a blank line. A setting with empty text is left out entirely.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim gravity = ""
        Dim speed = ""
        Dim rcon = ""
        Dim scoreboard = ""
        Dim inactiveSpectate = ""
        Dim inactiveKick = ""
        Dim gizmo1 = ""
        Dim gizmo2 = ""
        Dim gizmo3 = ""
        ' Each copy happens only for non-empty text, so otherwise the local stays "". The later
        ' tests on the locals alone then decide which sections reach the file.
        If TextBox1.Text <> "" Then
            gravity = TextBox1.Text
        End If
        If TextBox2.Text <> "" Then
            speed = TextBox2.Text
        End If
        If TextBox3.Text <> "" Then
            rcon = TextBox3.Text
        End If
        ' TextBox9 equals emptyScoreboard's text exactly when the message box is empty. TextBox7
        ' plus "" plus TextBox8 gives seta g_obj_alliedtext3 "" in both. Typing Welcome gives seta
        ' g_obj_alliedtext3 "Welcome", which differs and is kept. If TextBox7 or TextBox8 is
        ' edited, the match no longer holds, and an empty message is then written.
        If TextBox9.Text <> emptyScoreboard.Text Then
            scoreboard = TextBox9.Text
        End If
        ' Form2 is reached through its default instance, which is created on first access. Its
        ' boxes are therefore read whether or not the inactivity window has ever been opened.
        If Form2.TextBox1.Text <> "" Then
            inactiveSpectate = Form2.TextBox1.Text
        End If
        If Form2.TextBox2.Text <> "" Then
            inactiveKick = Form2.TextBox2.Text
        End If
        If giz1 <> "" Then
            gizmo1 = giz1
        End If
        If giz2 <> "" Then
            gizmo2 = giz2
        End If
        If giz3 <> "" Then
            gizmo3 = giz3
        End If
        Dim save As New SaveFileDialog
        ' The dialog opens in the user's My Documents folder, and the filter offers only .cfg
        ' files.
        save.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        save.Filter = "Configuration File|*.cfg"

        ' ShowDialog(Me) blocks until the dialog closes. Any result other than OK, such as Cancel,
        ' skips all writing, and no file is created or changed.
        If save.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Late binding to the COM FileSystemObject: every call on fileSystem and objwrite is
            ' resolved at run time, so a misspelled method fails only when a save runs.
            Dim fileSystem As Object = CreateObject("Scripting.FileSystemObject")
            ' FileSystemObject mode 2 opens for writing and replaces any existing content, and
            ' True creates the file if it does not exist.
            Dim objwrite = fileSystem.OpenTextFile(save.FileName, 2, True)


            ' The file always follows this order: header, gravity, speed, rcon, scoreboard, gizmos
            ' 1 to 3, spectate time, kick, footer. This differs from the order in which the values
            ' were gathered above.
            objwrite.WriteLine("//This config was created with MoHConfig. Thankyou for using MoHConfig")
            objwrite.writeline("")

            If gravity <> "" Then
                objwrite.writeline("//Sets the Gravity")
                ' A gravity text of 800 gives the line seta sv_gravity 800. The value is appended
                ' after one space with no quoting or checking, and the same holds for speed, rcon
                ' and both inactivity values.
                objwrite.writeline("seta sv_gravity " & gravity)
                objwrite.writeline("")
            End If
            If speed <> "" Then
                objwrite.writeline("//Sets the Speed")
                objwrite.writeline("seta sv_runspeed " & speed)
                objwrite.writeline("")
            End If

            If rcon <> "" Then
                objwrite.writeline("//Sets the Rcon Password")
                objwrite.writeline("seta rconpassword " & rcon)
                objwrite.writeline("")
            End If

            If scoreboard <> "" Then
                objwrite.writeline("//Sets the ScoreBoard Message")
                ' The scoreboard text is written as it stands because TextBox9 already holds a
                ' whole seta line, and the gizmo slots below are written the same way.
                objwrite.writeline(scoreboard)
                objwrite.writeline("")
            End If

            If gizmo1 <> "" Then
                objwrite.writeline("//Sets the 1st Gizmo")
                objwrite.writeline(gizmo1)
                objwrite.writeline("")
            End If
            If gizmo2 <> "" Then
                objwrite.writeline("//Sets the 2nd Gizmo")
                objwrite.writeline(gizmo2)
                objwrite.writeline("")
            End If
            If gizmo3 <> "" Then
                objwrite.writeline("//Sets the 3rd Gizmo")
                objwrite.writeline(gizmo3)
                objwrite.writeline("")
            End If
            If inactiveSpectate <> "" Then
                objwrite.writeline("//Sets the Inactivity Spectator Time")
                objwrite.writeline("seta g_inactivespectate " & inactiveSpectate)
                objwrite.writeline("")
            End If

            If inactiveKick <> "" Then
                objwrite.writeline("//Sets the Inactivity Kick")
                objwrite.writeline("seta g_inactivekick " & inactiveKick)
                objwrite.writeline("")
            End If
            ' The footer is written on every save, so a form with nothing filled in still produces
            ' a file holding only the header and footer comments.
            objwrite.writeline("")
            objwrite.writeline("//This config was created by MoHConfig")
            objwrite.writeline("")
            objwrite.writeline("//Feel free to modify the contents of this file in anyway")
            objwrite.writeline("")
            objwrite.writeline("//This is a file which was simply generated by a program but does not belong to us.")
            objwrite.writeline("")
            objwrite.writeline("//Thankyou for using MoHConfig")
            ' Close flushes the TextStream and releases the file. Clearing both variables
            ' afterwards drops the references to the COM objects.
            objwrite.Close()
            objwrite = Nothing
            fileSystem = Nothing
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Shows the about box's default instance without blocking this form.
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Runs on every edit of TextBox4, including the clear done by CheckBox4, so TextBox9 always
    ''' holds TextBox7, then the message, then TextBox8. Until TextBox4 first changes, TextBox9
    ''' keeps the text built at load.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        TextBox9.Text = TextBox7.Text + TextBox4.Text + TextBox8.Text
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Form2 holds the inactivity spectate and kick values that every save reads.
        Form2.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()

    End Sub

    Private Sub CheckVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckVersionToolStripMenuItem.Click
        ' vbCr breaks the lines inside the message box, and the version shown is the application's
        ' assembly version from My.Application.Info.
        MsgBox("MohConfig:" & vbCr & vbCr & "Version: " & My.Application.Info.Version.ToString, MsgBoxStyle.OkOnly, "MoHConfig Version")

    End Sub

    Private Sub CheckToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckToolStripMenuItem.Click
        ' When loaded is 1, it is reset to 0 and webber is closed first. Closing disposes the
        ' default instance, so the Show after it opens a new window. Otherwise the existing window is
        ' shown.
        If webber.loaded = 1 Then
            webber.loaded = 0
            webber.Close()
            webber.Show()
        Else
            webber.Show()

        End If
    End Sub


    Private Sub MoHConfigHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoHConfigHelpToolStripMenuItem.Click
        ' Shows the help window's default instance without blocking this form.
        help.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Opens the Gizmo window. Timer1 later copies that window's TextBox1 into the slot chosen
        ' by gizmoSlot.
        Gizmo.Show()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One tick fills at most one slot. Unless gizmoSlot is set to another number first, the
        ' next copy overwrites the same slot.
        If gizmoSlot = 1 Then
            ' Copies the Gizmo text as it is when the tick fires. Later edits in that window reach
            ' giz1 only after another start of Timer1 with gizmoSlot still at 1.
            giz1 = Gizmo.TextBox1.Text
            Timer1.Stop()

        ElseIf gizmoSlot = 2 Then
            giz2 = Gizmo.TextBox1.Text
            Timer1.Stop()

        ElseIf gizmoSlot = 3 Then
            giz3 = Gizmo.TextBox1.Text
            Timer1.Stop()

        End If


        ' Stops the timer even when gizmoSlot matches no slot, so every start yields exactly one
        ' tick. With an Interval of 1 the copy follows almost at once.
        Timer1.Stop()
    End Sub

    Private Sub InsertGizmoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertGizmoToolStripMenuItem.Click
        ' Opens the same Gizmo window as Button1.
        Gizmo.Show()
    End Sub

    ''' <summary>
    ''' Same gather-and-write sequence as Button2, also with the .cfg filter. A change to the file
    ''' layout has to be made in all four save handlers to keep their output identical.
    ''' </summary>
    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        Dim gravity = ""
        Dim speed = ""
        Dim rcon = ""
        Dim scoreboard = ""
        Dim inactiveSpectate = ""
        Dim inactiveKick = ""
        Dim gizmo1 = ""
        Dim gizmo2 = ""
        Dim gizmo3 = ""
        If TextBox1.Text <> "" Then
            gravity = TextBox1.Text
        End If
        If TextBox2.Text <> "" Then
            speed = TextBox2.Text
        End If
        If TextBox3.Text <> "" Then
            rcon = TextBox3.Text
        End If
        ' Same emptyScoreboard test as in Button2: TextBox9 is kept only when it differs from the
        ' empty form.
        If TextBox9.Text <> emptyScoreboard.Text Then
            scoreboard = TextBox9.Text
        End If
        If Form2.TextBox1.Text <> "" Then
            inactiveSpectate = Form2.TextBox1.Text
        End If
        If Form2.TextBox2.Text <> "" Then
            inactiveKick = Form2.TextBox2.Text
        End If
        If giz1 <> "" Then
            gizmo1 = giz1
        End If
        If giz2 <> "" Then
            gizmo2 = giz2
        End If
        If giz3 <> "" Then
            gizmo3 = giz3
        End If
        Dim save As New SaveFileDialog
        save.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        save.Filter = "Configuration File|*.cfg"

        If save.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim fileSystem As Object = CreateObject("Scripting.FileSystemObject")
            Dim objwrite = fileSystem.OpenTextFile(save.FileName, 2, True)


            objwrite.WriteLine("//This config was created with MoHConfig. Thankyou for using MoHConfig")
            objwrite.writeline("")

            If gravity <> "" Then
                objwrite.writeline("//Sets the Gravity")
                objwrite.writeline("seta sv_gravity " & gravity)
                objwrite.writeline("")
            End If
            If speed <> "" Then
                objwrite.writeline("//Sets the Speed")
                objwrite.writeline("seta sv_runspeed " & speed)
                objwrite.writeline("")
            End If

            If rcon <> "" Then
                objwrite.writeline("//Sets the Rcon Password")
                objwrite.writeline("seta rconpassword " & rcon)
                objwrite.writeline("")
            End If

            If scoreboard <> "" Then
                objwrite.writeline("//Sets the ScoreBoard Message")
                objwrite.writeline(scoreboard)
                objwrite.writeline("")
            End If

            If gizmo1 <> "" Then
                objwrite.writeline("//Sets the 1st Gizmo")
                objwrite.writeline(gizmo1)
                objwrite.writeline("")
            End If
            If gizmo2 <> "" Then
                objwrite.writeline("//Sets the 2nd Gizmo")
                objwrite.writeline(gizmo2)
                objwrite.writeline("")
            End If
            If gizmo3 <> "" Then
                objwrite.writeline("//Sets the 3rd Gizmo")
                objwrite.writeline(gizmo3)
                objwrite.writeline("")
            End If
            If inactiveSpectate <> "" Then
                objwrite.writeline("//Sets the Inactivity Spectator Time")
                objwrite.writeline("seta g_inactivespectate " & inactiveSpectate)
                objwrite.writeline("")
            End If

            If inactiveKick <> "" Then
                objwrite.writeline("//Sets the Inactivity Kick")
                objwrite.writeline("seta g_inactivekick " & inactiveKick)
                objwrite.writeline("")
            End If
            objwrite.writeline("")
            objwrite.writeline("//This config was created by MoHConfig")
            objwrite.writeline("")
            objwrite.writeline("//Feel free to modify the contents of this file in anyway")
            objwrite.writeline("")
            objwrite.writeline("//This is a file which was simply generated by a program but does not belong to us.")
            objwrite.writeline("")
            objwrite.writeline("//Thankyou for using MoHConfig")
            objwrite.Close()
            objwrite = Nothing
            fileSystem = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Writes the same content as the .cfg saves. Only the dialog filter differs: it offers .txt
    ''' files.
    ''' </summary>
    Private Sub SpecialSaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialSaveToolStripMenuItem.Click
        Dim gravity = ""
        Dim speed = ""
        Dim rcon = ""
        Dim scoreboard = ""
        Dim inactiveSpectate = ""
        Dim inactiveKick = ""
        Dim gizmo1 = ""
        Dim gizmo2 = ""
        Dim gizmo3 = ""
        If TextBox1.Text <> "" Then
            gravity = TextBox1.Text
        End If
        If TextBox2.Text <> "" Then
            speed = TextBox2.Text
        End If
        If TextBox3.Text <> "" Then
            rcon = TextBox3.Text
        End If
        If TextBox9.Text <> emptyScoreboard.Text Then
            scoreboard = TextBox9.Text
        End If
        If Form2.TextBox1.Text <> "" Then
            inactiveSpectate = Form2.TextBox1.Text
        End If
        If Form2.TextBox2.Text <> "" Then
            inactiveKick = Form2.TextBox2.Text
        End If
        If giz1 <> "" Then
            gizmo1 = giz1
        End If
        If giz2 <> "" Then
            gizmo2 = giz2
        End If
        If giz3 <> "" Then
            gizmo3 = giz3
        End If

        Dim save As New SaveFileDialog
        save.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        ' Only this filter line differs from the Normal save. The dialog still opens in My
        ' Documents.
        save.Filter = "Special Save - Text File|*.txt"

        If save.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim fileSystem As Object = CreateObject("Scripting.FileSystemObject")
            ' Same COM file opening as in Button2, so an existing file at the chosen path is
            ' overwritten.
            Dim objwrite = fileSystem.OpenTextFile(save.FileName, 2, True)


            objwrite.WriteLine("//This config was created with MoHConfig. Thankyou for using MoHConfig")
            objwrite.writeline("")

            If gravity <> "" Then
                objwrite.writeline("//Sets the Gravity")
                objwrite.writeline("seta sv_gravity " & gravity)
                objwrite.writeline("")
            End If
            If speed <> "" Then
                objwrite.writeline("//Sets the Speed")
                objwrite.writeline("seta sv_runspeed " & speed)
                objwrite.writeline("")
            End If

            If rcon <> "" Then
                objwrite.writeline("//Sets the Rcon Password")
                objwrite.writeline("seta rconpassword " & rcon)
                objwrite.writeline("")
            End If

            If scoreboard <> "" Then
                objwrite.writeline("//Sets the ScoreBoard Message")
                objwrite.writeline(scoreboard)
                objwrite.writeline("")
            End If

            If gizmo1 <> "" Then
                objwrite.writeline("//Sets the 1st Gizmo")
                objwrite.writeline(gizmo1)
                objwrite.writeline("")
            End If
            If gizmo2 <> "" Then
                objwrite.writeline("//Sets the 2nd Gizmo")
                objwrite.writeline(gizmo2)
                objwrite.writeline("")
            End If
            If gizmo3 <> "" Then
                objwrite.writeline("//Sets the 3rd Gizmo")
                objwrite.writeline(gizmo3)
                objwrite.writeline("")
            End If
            If inactiveSpectate <> "" Then
                objwrite.writeline("//Sets the Inactivity Spectator Time")
                objwrite.writeline("seta g_inactivespectate " & inactiveSpectate)
                objwrite.writeline("")
            End If

            If inactiveKick <> "" Then
                objwrite.writeline("//Sets the Inactivity Kick")
                objwrite.writeline("seta g_inactivekick " & inactiveKick)
                objwrite.writeline("")
            End If
            objwrite.writeline("")
            objwrite.writeline("//This config was created by MoHConfig")
            objwrite.writeline("")
            objwrite.writeline("//Feel free to modify the contents of this file in anyway")
            objwrite.writeline("")
            objwrite.writeline("//This is a file which was simply generated by a program but does not belong to us.")
            objwrite.writeline("")
            objwrite.writeline("//Thankyou for using MoHConfig")
            objwrite.Close()
            objwrite = Nothing
            fileSystem = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Resets the form. Setting Checked to False raises CheckedChanged only for a box that was
    ''' checked, and that handler empties the matching TextBox. Through TextBox4 this also returns
    ''' TextBox9 to its empty scoreboard form.
    ''' </summary>
    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        ' With gizmoSlot at 0, a later Timer1 tick copies nothing.
        gizmoSlot = 0
        ' Empty slots make every later save skip all three gizmo sections.
        giz1 = ""
        giz2 = ""
        giz3 = ""
        ' Empties the spectate and kick controls on this form.
        spectate.Text = ""
        kick.Text = ""
        Form2.TextBox1.Text = ""
        Form2.TextBox1.Text = ""
        ' Unchecks both of Form2's check boxes through its default instance.
        Form2.CheckBox1.Checked = False
        Form2.CheckBox2.Checked = False
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Closes this form. The saves write nothing unless asked, so unsaved settings are simply
        ' dropped.
        Close()

    End Sub

    ''' <summary>
    ''' Same gather-and-write sequence as the Special save, with the .txt filter. Its output is
    ''' identical to the other three save handlers.
    ''' </summary>
    Private Sub CompileToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CompileToolStripMenuItem1.Click
        Dim gravity = ""
        Dim speed = ""
        Dim rcon = ""
        Dim scoreboard = ""
        Dim inactiveSpectate = ""
        Dim inactiveKick = ""
        Dim gizmo1 = ""
        Dim gizmo2 = ""
        Dim gizmo3 = ""
        If TextBox1.Text <> "" Then
            gravity = TextBox1.Text
        End If
        If TextBox2.Text <> "" Then
            speed = TextBox2.Text
        End If
        If TextBox3.Text <> "" Then
            rcon = TextBox3.Text
        End If
        If TextBox9.Text <> emptyScoreboard.Text Then
            scoreboard = TextBox9.Text
        End If
        If Form2.TextBox1.Text <> "" Then
            inactiveSpectate = Form2.TextBox1.Text
        End If
        If Form2.TextBox2.Text <> "" Then
            inactiveKick = Form2.TextBox2.Text
        End If
        If giz1 <> "" Then
            gizmo1 = giz1
        End If
        If giz2 <> "" Then
            gizmo2 = giz2
        End If
        If giz3 <> "" Then
            gizmo3 = giz3
        End If

        Dim save As New SaveFileDialog
        save.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        save.Filter = "Special Save - Text File|*.txt"

        If save.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim fileSystem As Object = CreateObject("Scripting.FileSystemObject")
            ' Opens the chosen file for writing with the same mode and create flag as in Button2.
            Dim objwrite = fileSystem.OpenTextFile(save.FileName, 2, True)


            objwrite.WriteLine("//This config was created with MoHConfig. Thankyou for using MoHConfig")
            objwrite.writeline("")

            If gravity <> "" Then
                objwrite.writeline("//Sets the Gravity")
                objwrite.writeline("seta sv_gravity " & gravity)
                objwrite.writeline("")
            End If
            If speed <> "" Then
                objwrite.writeline("//Sets the Speed")
                objwrite.writeline("seta sv_runspeed " & speed)
                objwrite.writeline("")
            End If

            If rcon <> "" Then
                objwrite.writeline("//Sets the Rcon Password")
                objwrite.writeline("seta rconpassword " & rcon)
                objwrite.writeline("")
            End If

            If scoreboard <> "" Then
                objwrite.writeline("//Sets the ScoreBoard Message")
                objwrite.writeline(scoreboard)
                objwrite.writeline("")
            End If

            If gizmo1 <> "" Then
                objwrite.writeline("//Sets the 1st Gizmo")
                objwrite.writeline(gizmo1)
                objwrite.writeline("")
            End If
            If gizmo2 <> "" Then
                objwrite.writeline("//Sets the 2nd Gizmo")
                objwrite.writeline(gizmo2)
                objwrite.writeline("")
            End If
            If gizmo3 <> "" Then
                objwrite.writeline("//Sets the 3rd Gizmo")
                objwrite.writeline(gizmo3)
                objwrite.writeline("")
            End If
            If inactiveSpectate <> "" Then
                objwrite.writeline("//Sets the Inactivity Spectator Time")
                objwrite.writeline("seta g_inactivespectate " & inactiveSpectate)
                objwrite.writeline("")
            End If

            If inactiveKick <> "" Then
                objwrite.writeline("//Sets the Inactivity Kick")
                objwrite.writeline("seta g_inactivekick " & inactiveKick)
                objwrite.writeline("")
            End If
            objwrite.writeline("")
            objwrite.writeline("//This config was created by MoHConfig")
            objwrite.writeline("")
            objwrite.writeline("//Feel free to modify the contents of this file in anyway")
            objwrite.writeline("")
            objwrite.writeline("//This is a file which was simply generated by a program but does not belong to us.")
            objwrite.writeline("")
            objwrite.writeline("//Thankyou for using MoHConfig")
            objwrite.Close()
            objwrite = Nothing
            fileSystem = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same reset as ToolStripMenuItem1, reached from another menu item.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        gizmoSlot = 0
        giz1 = ""
        giz2 = ""
        giz3 = ""
        spectate.Text = ""
        kick.Text = ""
        Form2.TextBox1.Text = ""
        Form2.TextBox1.Text = ""
        Form2.CheckBox1.Checked = False
        Form2.CheckBox2.Checked = False
    End Sub

    ''' <summary>
    ''' Same reset again, reached from a third menu item. All three reset handlers need to stay in
    ''' step when state is added.
    ''' </summary>
    Private Sub NewToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem1.Click
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        gizmoSlot = 0
        giz1 = ""
        giz2 = ""
        giz3 = ""
        spectate.Text = ""
        kick.Text = ""
        Form2.TextBox1.Text = ""
        Form2.TextBox1.Text = ""
        Form2.CheckBox1.Checked = False
        Form2.CheckBox2.Checked = False
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        help.Show()
    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Same reopen logic for webber as CheckToolStripMenuItem, reached from a second menu.
    ''' </summary>
    Private Sub CheckToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckToolStripMenuItem1.Click
        If webber.loaded = 1 Then
            webber.loaded = 0
            webber.Close()
            webber.Show()
        Else
            webber.Show()

        End If
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        ' Closes this form, like ExitToolStripMenuItem.
        Close()
    End Sub

    Private Sub ReportABugToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportABugToolStripMenuItem.Click
        ' Shows the bugweb window's default instance without blocking this form.
        bugweb.Show()
    End Sub
End Class
