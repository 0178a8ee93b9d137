Imports Modern_Tile_Maker

''' <summary>
''' xUnit makes a new instance for each test, so the constructor writes a fresh logo and Dispose
''' removes the tile folder, backup, shortcut and logo that a test may leave.
''' </summary>
Public Class TileTests
    Implements IDisposable

    Private Const Name As String = "Test Tile"
    Private ReadOnly TileFolder As String = Path.Combine(Application.StartupPath, "Tiles", Name)
    Private ReadOnly Backup As String = Path.Combine(Application.StartupPath, "Backups", Name & ".txt")
    Private ReadOnly Shortcut As String = Environment.GetFolderPath(Environment.SpecialFolder.Programs) & "\" & Name & " - Modern Tile Maker Generated.lnk"
    Private ReadOnly Logo As String = Path.GetTempFileName()

    Sub New()
        ' The image is 40 wide, which leaves the tile's corner pixel uncovered. It is 151 high,
        ' one more than the 150-pixel tile, which sets the preview layouts checked when a tile is
        ' reopened.
        Using Image As New Bitmap(40, 151)
            Image.Save(Logo, Imaging.ImageFormat.Png)
        End Using
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(TileFolder) Then Directory.Delete(TileFolder, True)
        File.Delete(Backup)
        File.Delete(Shortcut)
        File.Delete(Logo)
    End Sub

    ''' <summary>
    ''' Fills only the name and target, and leaves the target kind and colours as the form starts.
    ''' </summary>
    Private Function FilledForm(ByVal Target As String) As Main
        Dim Form = Shown()
        Form.txtname.AppendText(Name)
        Form.txtpath.Text = Target
        Return Form
    End Function

    ' The target and the arguments that follow the 76-byte header, and the RunAsUser bit
    Private Function ReadShortcut() As String()
        Dim Link() As Byte = File.ReadAllBytes(Shortcut)
        Dim Strings As New List(Of String)
        Dim At As Integer = 76
        Do While At < Link.Length
            ' Each string is a 2-byte count of UTF-16 characters, then the characters themselves.
            ' For example, "/usr/bin/env" has 12 characters, so it takes 2 + 24 bytes and the next
            ' string starts at 102.
            Dim Length As Integer = BitConverter.ToInt16(Link, At)
            Strings.Add(Text.Encoding.Unicode.GetString(Link, At + 2, Length * 2))
            At += 2 + Length * 2
        Loop
        ' LinkFlags starts at byte 20, after the 4-byte size and the 16-byte CLSID. Bit &H20 of
        ' byte 21 is flag &H2000, RunAsUser. The Boolean is added as "True" or "False".
        Strings.Add((Link(21) And &H20) <> 0)
        Return Strings.ToArray()
    End Function

    <Fact>
    Sub PinAFileTileWithAnImageRunningAsAdministrator()
        Using Form = FilledForm("/usr/bin/env")
            Form.txtlogo.Text = Logo
            Form.chkadmin.Checked = True
            Click(Form.thumb20)
            Click(Form.btncreate)

            Using Tile As New Bitmap(Path.Combine(TileFolder, Name & ".png"))
                Assert.Equal(New Size(150, 150), Tile.Size)
                ' The corner pixel outside the centred logo shows the tile colour.
                Assert.Equal(Color.FromArgb(141, 24, 200), Tile.GetPixel(0, 0))
            End Using
            Assert.Contains("BackgroundColor=""#8D18C8""", File.ReadAllText(Path.Combine(TileFolder, Name & ".VisualElementsManifest.xml")))
            ' The list has no arguments entry, because a file tile's shortcut holds only the
            ' target.
            Assert.Equal({"/usr/bin/env", "True"}, ReadShortcut())
            ' Only the first nine backup lines are compared. They are the name, target, logo,
            ' kind, three flags and the two colour codes.
            Assert.Equal({Name, "/usr/bin/env", Logo, "File", "True", "True", "False", "8D-18-C8-", "FF-FF-FF-"}, File.ReadAllLines(Backup).Take(9))
            Assert.Contains(Name, Form.ListBox1.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Sub PinAWebTileOpenedByTheBrowser()
        Using Form = Shown()
            Form.optweb.Checked = True
            Form.txtname.AppendText(Name)
            Form.txtpath.Text = "https://example.com/news"
            AppSettings.TheBrowser = "/usr/bin/browser"
            ' A web tile's shortcut targets the browser and passes the URL as its argument.
            ' Administrator mode is not set, so the last entry is "False".
            Form.CreateTile()
            Assert.Equal({"/usr/bin/browser", "https://example.com/news", "False"}, ReadShortcut())
        End Using
    End Sub

    <Fact>
    Sub PinWithoutANameOrAPathStopsWithItsMessage()
        Using Form = Shown()
            Assert.Equal("Please insert a Display Name", ClickPastMessage(Form.btncreate))
            Form.txtname.AppendText(Name)
            ' With the name given, the empty path stops creation with the second message.
            Assert.Equal("You must enter a File\Directory path", ClickPastMessage(Form.btncreate))
        End Using
        Assert.False(Directory.Exists(TileFolder))
        Assert.False(File.Exists(Backup))
    End Sub

    <Fact>
    Sub ReopenATileEditItAndPinItAgain()
        Using Form = FilledForm("/tmp")
            Form.txtlogo.Text = Logo
            Click(Form.txt20)
            Click(Form.btncreate)
        End Using
        ' Removing the shortcut makes the reopened tile unpinned, and lblpinned shows this.
        File.Delete(Shortcut)

        Using Form = Shown()
            Form.ListBox1.SelectedItem = Name
            ' The click loads the selected backup back into the form.
            Click(Form.ListBox1)
            Assert.Equal(Name, Form.txtname.Text)
            Assert.Equal("/tmp", Form.txtpath.Text)
            Assert.True(Form.optfile.Checked)
            Assert.Equal(Color.FromArgb(141, 24, 200), Form.Label3.ForeColor)
            ' Only the name colour was changed, so the tile keeps the default 42, 41, 41.
            Assert.Equal(Color.FromArgb(42, 41, 41), Form.picpreview.BackColor)
            ' 151 pixels high: centred in the large preview, stretched in the small one
            Assert.Equal(ImageLayout.Center, Form.picpreview.BackgroundImageLayout)
            Assert.Equal(ImageLayout.Stretch, Form.picsmall.BackgroundImageLayout)
            Assert.True(Form.lblpinned.Visible)

            Click(Form.thumb20)
            Click(Form.btncreate)
            Using Tile As New Bitmap(Path.Combine(TileFolder, Name & ".png"))
                Assert.Equal(Color.FromArgb(141, 24, 200), Tile.GetPixel(0, 0))
            End Using
            ' Pinning a tile that is already listed must not add a second entry.
            Assert.Equal(1, Form.ListBox1.Items.Cast(Of String).Count(Function(Item) Item = Name))
            Assert.False(Form.lblpinned.Visible)
            Assert.Equal("False", Form.WorkingOnBackup)

            ' Reloading now finds the shortcut present, so lblpinned stays hidden.
            Click(Form.ListBox1)
            Assert.False(Form.lblpinned.Visible)
        End Using
    End Sub

    <Fact>
    Sub RefreshTouchesTheShortcuts()
        File.WriteAllText(Shortcut, "")
        ' The old date makes any refresh visible as a write within the last minute.
        File.SetLastWriteTime(Shortcut, New Date(2020, 1, 1))
        Using Form = Shown()
            Click(Form.PictureBox1)
        End Using
        Assert.True(File.GetLastWriteTime(Shortcut) > Now.AddMinutes(-1))
    End Sub

End Class
