''' <summary>
''' Drives the main window only through its controls inside Ui.Run, and checks the config text that
''' its save entries write. A test takes the window from MainWindow, sets check boxes, text boxes
''' and the giz fields, runs a save entry through Save, and compares the result with ConfigFile
''' built from heading and setting pairs. ConfigFile with no pairs is a file that holds no settings.
''' Inactivity values live on Form2's default instance, so tests set them there. The last tests
''' cover New, Check Version, Report a Bug and Exit.
''' </summary>
Public Class Form1Tests

    <Fact>
    Sub TickingEnablesABoxAndUntickingClearsIt()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   ' Each check box is paired with its text box: ticking enables the box, and
                   ' unticking disables it and empties it.
                   For Each pair In {Tuple.Create(main.CheckBox1, main.TextBox1), Tuple.Create(main.CheckBox2, main.TextBox2),
                                     Tuple.Create(main.CheckBox3, main.TextBox3), Tuple.Create(main.CheckBox4, main.TextBox4)}
                       pair.Item1.Checked = True
                       Assert.True(pair.Item2.Enabled)
                       ' Text is typed while the box is ticked so that unticking has something to
                       ' clear.
                       pair.Item2.Text = "800"
                       pair.Item1.Checked = False
                       Assert.False(pair.Item2.Enabled)
                       Assert.Equal("", pair.Item2.Text)
                   Next
                   ' With all four boxes unticked and emptied, a save writes no settings.
                   Assert.Equal(ConfigFile(), Save(AddressOf main.Button2.PerformClick))
               End Sub)
    End Sub

    <Fact>
    Sub CompileToConfigWritesTheTickedSettingsInOrder()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   ' Boxes are ticked in the order 3, 1, 2, yet the expected file lists Gravity,
                   ' Speed, then Rcon Password, so the save code fixes the order.
                   main.CheckBox3.Checked = True
                   main.TextBox3.Text = "secret"
                   main.CheckBox1.Checked = True
                   main.TextBox1.Text = "800"
                   main.CheckBox2.Checked = True
                   main.TextBox2.Text = "300"
                   ' CheckBox4 is ticked but TextBox4 stays empty, so the expected file has no
                   ' ScoreBoard Message block.
                   main.CheckBox4.Checked = True
                   Assert.Equal(ConfigFile("Gravity", "seta sv_gravity 800", "Speed", "seta sv_runspeed 300", "Rcon Password", "seta rconpassword secret"),
                                Save(AddressOf main.Button2.PerformClick))

                   ' Cancelling the dialog writes no file.
                   Assert.Null(Save(AddressOf main.Button2.PerformClick, answer:="Cancel"))
               End Sub)
    End Sub

    <Fact>
    Sub ScoresMessageIsWrittenAsTheScoreBoardBlock()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   main.CheckBox4.Checked = True
                   main.TextBox4.Text = "Welcome"
                   ' Unlike the numeric settings, the message value is written inside double
                   ' quotes.
                   Assert.Equal(ConfigFile("ScoreBoard Message", "seta g_obj_alliedtext3 ""Welcome"""), Save(AddressOf main.Button2.PerformClick))
                   ' The box is still ticked, but empty text alone drops the block.
                   main.TextBox4.Text = ""
                   Assert.Equal(ConfigFile(), Save(AddressOf main.Button2.PerformClick))
               End Sub)
    End Sub

    <Fact>
    Sub EverySaveEntryWritesTheSameFile()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   main.CheckBox1.Checked = True
                   main.TextBox1.Text = "800"
                   main.CheckBox4.Checked = True
                   main.TextBox4.Text = "Welcome"
                   ' giz2 is set directly, without going through the Gizmo window and the timer.
                   main.giz2 = "seta sv_fps 30"
                   ' Form2 is reached through its default instance, which is the one Form1 reads
                   ' when it saves.
                   Forms.Form2.CheckBox2.Checked = True
                   Forms.Form2.TextBox2.Text = "120"
                   ' Expected order: Gravity, ScoreBoard Message, 2nd Gizmo, then Inactivity Kick.
                   Dim expected = ConfigFile("Gravity", "seta sv_gravity 800", "ScoreBoard Message", "seta g_obj_alliedtext3 ""Welcome""",
                                             "2nd Gizmo", "seta sv_fps 30", "Inactivity Kick", "seta g_inactivekick 120")
                   Assert.Equal(expected, Save(AddressOf main.Button2.PerformClick))
                   Assert.Equal(expected, Save(AddressOf main.NormalToolStripMenuItem.PerformClick))
                   ' The special save and the second compile entry are saved with a ".txt"
                   ' extension, yet the content must match the other entries.
                   Assert.Equal(expected, Save(AddressOf main.SpecialSaveToolStripMenuItem.PerformClick, ".txt"))
                   Assert.Equal(expected, Save(AddressOf main.CompileToolStripMenuItem1.PerformClick, ".txt"))
               End Sub)
    End Sub

    <Fact>
    Sub NewClearsEverySetting()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   ' All three New entries are checked, and every setting is refilled before each
                   ' click so that each entry has to clear all of them.
                   For Each entry In {main.ToolStripMenuItem1, main.NewToolStripMenuItem, main.NewToolStripMenuItem1}
                       For Each box In {main.CheckBox1, main.CheckBox2, main.CheckBox3, main.CheckBox4}
                           box.Checked = True
                       Next
                       main.TextBox1.Text = "800"
                       main.TextBox2.Text = "300"
                       main.TextBox3.Text = "secret"
                       main.TextBox4.Text = "Welcome"
                       main.giz1 = "seta sv_maxclients 20"
                       main.giz2 = "seta sv_fps 30"
                       main.giz3 = "seta g_gametype 1"
                       Forms.Form2.CheckBox1.Checked = True
                       Forms.Form2.TextBox1.Text = "60"
                       Forms.Form2.CheckBox2.Checked = True
                       Forms.Form2.TextBox2.Text = "120"
                       entry.PerformClick()
                       Assert.Equal(ConfigFile(), Save(AddressOf main.Button2.PerformClick))
                   Next
               End Sub)
    End Sub

    <Fact>
    Sub CheckVersionShowsTheVersion()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   ' The version in the message must be the assembly's own version string.
                   Assert.Contains(Forms.Form1.GetType().Assembly.GetName().Version.ToString(), Message(AddressOf main.CheckVersionToolStripMenuItem.PerformClick))
               End Sub)
    End Sub

    <Fact>
    Sub ReportABugThanksThenOpensTheBugReport()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   Assert.Contains("grateful to those who report bugs", Message(AddressOf main.ReportABugToolStripMenuItem.PerformClick))
                   ' The thank-you message comes first, and after it the bug report window is
                   ' showing.
                   Assert.True(Forms.bugweb.Visible)
                   Assert.Equal("Bug Report", Forms.bugweb.Text)
               End Sub)
    End Sub

    <Fact>
    Sub ExitClosesTheMainWindow()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   main.ExitToolStripMenuItem.PerformClick()
                   ' Exit has to dispose the window, not just hide it.
                   Assert.True(main.IsDisposed)
               End Sub)
    End Sub
End Class
