Imports Microsoft.Win32
Imports Modern_Tile_Maker

Public Class FormTests

    ''' <summary>
    ''' Showing the form creates this folder and lists every .txt file in it, so the tests clear it
    ''' or add files to it before showing a form.
    ''' </summary>
    Private ReadOnly Backups As String = Path.Combine(Application.StartupPath, "Backups")

    <Fact>
    Sub StartMakesBackupsAndListsTheCreatedTiles()
        ' The folder is deleted first, so its existence afterwards can only come from showing the
        ' form.
        If Directory.Exists(Backups) Then Directory.Delete(Backups, True)
        Using Form = Shown()
            Assert.True(Directory.Exists(Backups))
            Assert.Equal(New Size(700, 527), Form.ClientSize)
        End Using

        File.WriteAllText(Path.Combine(Backups, "Notes.txt"), "")
        File.WriteAllText(Path.Combine(Backups, "Browser.txt"), "")
        Using Form = Shown()
            ' Backup files are listed without their extension and in alphabetical order: Browser
            ' comes before Notes even though Notes.txt was written first.
            Assert.Equal({"Browser", "Notes"}, Form.ListBox1.Items.Cast(Of String)())
        End Using
        Directory.Delete(Backups, True)
    End Sub

    <Fact>
    Sub TitleTakesTheThemeColour()
        Using DWM = Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\DWM"), Form = Shown()
            ' In &HC4106090 the top byte C4 is alpha. The assertions expect only the low three
            ' bytes 10, 60 and 90, as an opaque colour.
            DWM.SetValue("ColorizationColor", &HC4106090, RegistryValueKind.DWord)
            ' Calling OnTick runs the tick handler at once, with no wait for the timer's interval.
            Raise(Form.Timer1, "OnTick")
            ' The value is removed before the assertions, so a failing assertion cannot leave it
            ' in the registry.
            DWM.DeleteValue("ColorizationColor")
            Assert.Equal(Color.FromArgb(&H10, &H60, &H90), Form.lbltitle.BackColor)
            Assert.Equal(Color.FromArgb(&H10, &H60, &H90), Form.lbltwc.BackColor)
        End Using
    End Sub

    <Fact>
    Sub DisplayNameLosesCharactersAFileNameCannotHold()
        Using Form = Shown()
            Form.txtname.AppendText("My*Tile/1")
            ' The "*" and "/" are dropped as they arrive, and the preview name gets two leading
            ' spaces.
            Assert.Equal("MyTile1", Form.txtname.Text)
            Assert.Equal("  MyTile1", Form.Label3.Text)
        End Using
    End Sub

    <Fact>
    Sub ShowNameHidesAndShowsThePreviewName()
        Using Form = Shown()
            Form.chkname.Checked = False
            Assert.False(Form.Label3.Visible)
            Form.chkname.Checked = True
            Assert.True(Form.Label3.Visible)
        End Using
    End Sub

    <Fact>
    Sub TextSwatchSetsTheNameColour()
        Using Form = Shown()
            Click(Form.txt20)
            Assert.Equal(Color.FromArgb(141, 24, 200), Form.Label3.ForeColor)
            ' The code is each RGB byte in hex followed by a dash: 141, 24 and 200 become 8D, 18
            ' and C8.
            Assert.Equal("8D-18-C8-", AppSettings.TileForecolor)
        End Using
    End Sub

    <Fact>
    Sub TileSwatchSetsBothPreviewsAndTheCode()
        Using Form = Shown()
            ' The colour the preview starts with is the colour a tile gets
            Assert.Equal(Color.FromArgb(42, 41, 41), Form.picpreview.BackColor)
            ' 42, 41 and 41 give 2A-29-29-.
            Assert.Equal("2A-29-29-", AppSettings.TileBackColor)

            Click(Form.thumb20)
            Assert.Equal(Color.FromArgb(141, 24, 200), Form.picpreview.BackColor)
            Assert.Equal(Color.FromArgb(141, 24, 200), Form.picsmall.BackColor)
            Assert.Equal("8D-18-C8-", AppSettings.TileBackColor)
        End Using
    End Sub

    <Fact>
    Sub TargetKindClearsThePathAndOffersAdminForFilesOnly()
        Using Form = Shown()
            Form.chkadmin.Checked = True
            ' Each kind differs from the one before, so every assignment is a real switch.
            For Each Kind In {Form.optweb, Form.optdirectory, Form.optweb, Form.optfile}
                ' The path is refilled each time, so the clearing is checked on every switch.
                Form.txtpath.Text = "C:\Tiles"
                Kind.Checked = True
                Assert.Equal("", Form.txtpath.Text)
                Assert.Equal(Kind Is Form.optfile, Form.chkadmin.Enabled)
                ' chkadmin is ticked only before the first switch, so later passes check that it
                ' stays unticked.
                Assert.False(Form.chkadmin.Checked)
            Next
        End Using
    End Sub

    <Fact>
    Sub ColourOnlyClearsAndLocksTheImage()
        Using Form = Shown(), Image As New Bitmap(30, 30)
            Form.txtlogo.Text = "logo.png"
            Form.picpreview.BackgroundImage = Image
            Form.picsmall.BackgroundImage = Image
            Form.CheckBox2.Checked = True
            Assert.Equal("", Form.txtlogo.Text)
            Assert.Null(Form.picpreview.BackgroundImage)
            Assert.Null(Form.picsmall.BackgroundImage)
            Assert.False(Form.btnlogo.Enabled)
        End Using
    End Sub

    <Fact>
    Sub DonateAndTheMakersPageOpenTheirPages()
        ' The script appends one line to this temp file each time it runs, so the file counts how
        ' many pages were opened.
        Dim Opened As String = Path.GetTempFileName()
        Dim Browser As String = Opened & ".sh"
        File.WriteAllText(Browser, "#!/bin/sh" & vbLf & "echo opened >> '" & Opened & "'" & vbLf)
        ' The script must be executable so it can be started as the page.
        Process.Start("chmod", "+x '" & Browser & "'").WaitForExit()
        AppSettings.DonatePage = Browser
        AppSettings.MakerPage = Browser
        Using Form = Shown()
            Click(Form.PictureBox4)
            Click(Form.PictureBox5)
            Click(Form.lbltwc)
        End Using
        ' The pages open in separate processes that can finish after the form closes, so this
        ' polls for up to ten seconds.
        Dim Deadline = Now.AddSeconds(10)
        Do While File.ReadAllLines(Opened).Length < 3 AndAlso Now < Deadline
            Threading.Thread.Sleep(50)
        Loop
        ' The count must be exactly three, so a page opened twice also fails.
        Assert.Equal(3, File.ReadAllLines(Opened).Length)
        File.Delete(Opened)
        File.Delete(Browser)
    End Sub

End Class
