''' <summary>The windows that Form1 opens, each through Form1's own buttons and menus.</summary>
Public Class WindowsTests

    ''' <summary>
    ''' Timer1 only ticks while this thread processes messages, so this pumps the loop until done
    ''' holds or 10 seconds pass; at the deadline it returns quietly and the next assertion fails.
    ''' </summary>
    Sub PumpUntil(ByVal done As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do Until done() OrElse DateTime.Now > deadline
            Application.DoEvents()
        Loop
    End Sub

    <Fact>
    Sub InactivityTimesOutliveClosingTheirWindowAndNewClearsThem()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   ' Button4 shows Form2's default instance, the one Form1 reads at save time.
                   main.Button4.PerformClick()
                   Dim inactivity = Forms.Form2
                   Assert.True(inactivity.Visible)
                   inactivity.CheckBox1.Checked = True
                   inactivity.TextBox1.Text = "60"
                   inactivity.CheckBox2.Checked = True
                   inactivity.TextBox2.Text = "120"
                   ' Close called from code counts as UserClosing, so Form2 only hides and keeps
                   ' these values for the save.
                   inactivity.Close()
                   Assert.Equal(ConfigFile("Inactivity Spectator Time", "seta g_inactivespectate 60", "Inactivity Kick", "seta g_inactivekick 120"),
                                Save(AddressOf main.Button2.PerformClick))
                   ' This New entry must also clear the values held on Form2.
                   main.ToolStripMenuItem1.PerformClick()
                   Assert.Equal(ConfigFile(), Save(AddressOf main.Button2.PerformClick))
               End Sub)
    End Sub

    <Fact>
    Sub GizmoLinesFillTheirSlots()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   ' Button1 opens the Gizmo window.
                   main.Button1.PerformClick()
                   Forms.Gizmo.TextBox1.Text = "seta sv_maxclients 20"
                   Forms.Gizmo.Button1.PerformClick()
                   ' Waiting for the timer to stop lets its tick copy TextBox1 before the next
                   ' line overwrites it.
                   PumpUntil(Function() Not main.Timer1.Enabled)
                   Forms.Gizmo.TextBox1.Text = "seta sv_fps 30"
                   Forms.Gizmo.Button3.PerformClick()
                   PumpUntil(Function() Not main.Timer1.Enabled)
                   ' Slot 2 was never filled, so the file has no 2nd Gizmo block.
                   Assert.Equal(ConfigFile("1st Gizmo", "seta sv_maxclients 20", "3rd Gizmo", "seta sv_fps 30"), Save(AddressOf main.Button2.PerformClick))

                   ' Filling slot 1 again replaces its line and leaves slot 3 as it was.
                   Forms.Gizmo.TextBox1.Text = "seta sv_maxclients 32"
                   Forms.Gizmo.Button1.PerformClick()
                   PumpUntil(Function() Not main.Timer1.Enabled)
                   Assert.Equal(ConfigFile("1st Gizmo", "seta sv_maxclients 32", "3rd Gizmo", "seta sv_fps 30"), Save(AddressOf main.Button2.PerformClick))
               End Sub)
    End Sub

    <Fact>
    Sub AboutShowsTheVersion()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   main.Button3.PerformClick()
                   Dim about = Forms.AboutBox1
                   Dim version = main.GetType().Assembly.GetName().Version.ToString()
                   Assert.True(about.Visible)
                   ' Any control may carry the version text, so every control of the window is
                   ' searched.
                   Assert.Contains(AllControls(about), Function(c) c.Text.Contains(version))
                   about.OKButton.PerformClick()
                   Assert.True(about.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Sub HelpOpensTheHelpWindow()
        Ui.Run(Sub()
                   MainWindow().MoHConfigHelpToolStripMenuItem.PerformClick()
                   Assert.True(Forms.help.Visible)
                   Assert.Equal("MoHConfig Help", Forms.help.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CheckingForUpdatesAgainOpensAFreshWindow()
        Ui.Run(Sub()
                   Dim main = MainWindow()
                   main.CheckToolStripMenuItem.PerformClick()
                   Dim first = Forms.webber
                   ' A second check must dispose the loaded window and show a new default
                   ' instance.
                   main.CheckToolStripMenuItem.PerformClick()
                   Assert.True(first.IsDisposed)
                   Assert.NotSame(first, Forms.webber)
                   Assert.True(Forms.webber.Visible)
                   ' loaded is 1, which proves the new window ran its Load handler.
                   Assert.Equal(1, Forms.webber.loaded)
               End Sub)
    End Sub
End Class
