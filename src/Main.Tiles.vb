Imports System.Drawing.Imaging ' For Pixel Format Stuff
Imports System.IO   ' For Files and Directories
Imports System.Drawing ' For Bitmap
Imports System.Xml
Imports System.Security.Permissions
Imports Microsoft.Win32.Registry ' For Retrieving Theme Colour
Imports System.Environment ' For Special Folders

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AppSettings.Load()

        'Set the Title Colors on form load
        Timer1.Enabled = True

        'Sets the Default tile colours and backcolour
        SelectedColor = Color.FromArgb(42, 41, 41)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor

        ' Each channel is two hex digits followed by a dash, the same format BackColorCode
        ' produces.
        TileForecolor = "FF-FF-FF-"

        Label3.ForeColor = Color.White
        Label3.Text = Nothing

        ' The code of the colour the preview shows, "2A-29-29-".
        BackColorCode(SelectedColor.R, SelectedColor.G, SelectedColor.B)
        OpenedTileFolder = ""
        WorkingOnBackup = "False"

        'Disable Pin to start until select a project to pin
        lblpinned.Visible = False
        picpinned.Visible = False

        'Sets a initial directory for new tile folder images
        PFD.InitialDirectory = Application.StartupPath & "\Tile Images"

        ' For Expander/Collapsing
        Collapse()

        ' Get Backups
        Backups()

    End Sub

    Sub Backups()

        ' To add all Backups to Restore / Edit listbox
        Dim LastIndex As Integer   ' For removing Blank space after all items added to listbox
        Dim itemname As String  ' For getting item name from file path
        Dim TileFilePath As String  ' For FOR EACH, to get current file path

        ' Sorting stays off while items are added and is switched on afterwards, so the list is
        ' sorted once after loading.
        ListBox1.Sorted = False ' Ensure that list box sorted is disabled

        ' Every file in the folder is listed, whatever its extension. AppSettings.Load makes the
        ' Backups folder when it is missing.
        Dim BackupFiles() As String = Directory.GetFiles(Application.StartupPath & "\Backups") ' Gets File Path for all files with this file type

        For Each TileFilePath In BackupFiles

            itemname = Path.GetFileNameWithoutExtension(TileFilePath)   ' Gets Item name
            ListBox1.Items.Add(itemname)    ' Adds item to ListBox

        Next

        LastIndex = ListBox1.Items.Count - 1   ' Selects item equal to the total items - 1
        ListBox1.Items.Remove(LastIndex)   ' Removes item

        ListBox1.Sorted = True  ' Enable sorting for alphabetical order

    End Sub

    ' The collapsed size shows every control but the spare TextBox1 to its right.
    Sub Collapse()
        Me.ClientSize = New Size(700, 527)
    End Sub

    'Updates the Color and Label every second (Timer set to 1 second)
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'Gets the Theme color and translates it into the RGB color code

        Dim colorizecolor = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Windows\DWM", "ColorizationColor", "00000000") ' Zero as default value
        ' ColorizationColor is stored as a packed ARGB DWORD, so CInt gives the Int32 that
        ' FromArgb expects. If the value is missing, the "00000000" default converts to 0, which
        ' gives black.
        Dim cl As System.Drawing.Color = System.Drawing.Color.FromArgb(CInt(colorizecolor)) ' Get the colour from windows

        'Change title colouring
        lbltitle.BackColor = Color.FromArgb(cl.R, cl.G, cl.B) ' The software colourizing
        lbltwc.BackColor = Color.FromArgb(cl.R, cl.G, cl.B) ' The Windows colourizing

    End Sub

#Region "Tile Properties"

    ' Sets Tile Properties
    Private Sub btnpath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnpath.Click

        If optfile.Checked = True Then

            ' OFD is shared with the browser picker in btncreate_Click, so its title, filter and
            ' folder are set again before each use.
            OFD.InitialDirectory = Environment.GetFolderPath(SpecialFolder.Desktop)
            OFD.RestoreDirectory = False
            OFD.Title = "Select File to attach to Tile."
            OFD.Filter = "All files (*.*)|*.*|All files (*.*)|*.*"
            ' FilterIndex is 1-based, so 2 selects the second filter entry.
            OFD.FilterIndex = 2
            If OFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtpath.Text = OFD.FileName
            Else
                Exit Sub
            End If

        ElseIf optdirectory.Checked = True Then

            If FBD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                txtpath.Text = FBD.SelectedPath
            Else
                Exit Sub
            End If

        End If

    End Sub

#End Region

#Region "Tile Images"

    Private Sub btnlogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnlogo.Click

        ' This is reset on every click so the dialog always opens on the bundled Tile Images
        ' folder.
        PFD.InitialDirectory = Application.StartupPath & "\Tile Images"
        PFD.Title = "Select Tile Image."
        PFD.Filter = "All Images|*.bmp;*.gif;*.jpe;*.jpg;*.jpeg;*.ico;*.png;*.tif;*.tiff" _
          & "|Bitmap Image(*.bmp)|*.bmp" _
          & "|Gif Image(*.gif)|*.gif" _
          & "|JPG Image(*.jpg;*.jpe;*.jpeg)|*.jpe;*.jpg;*.jpeg" _
          & "|Icon Image(*.ico)|*.ico" _
          & "|Png image(*.png)|*.png" _
          & "|TIFF Image(*.tif;*.tiff)|*.tif;*.tiff"
        PFD.FilterIndex = 1

        If PFD.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' This code gets the file path for the image and loads it into the picturebox
            txtlogo.Text = PFD.FileName
            ShowTileImage(PFD.FileName)
        Else
            Exit Sub
        End If

    End Sub

    ' Shows the tile image in the small and the large preview
    Sub ShowTileImage(ByVal FileName As String)

        Dim ThumbnailImage As System.Drawing.Bitmap

        ' Bitmap.FromFile keeps the image file open for as long as this Bitmap is alive, so the
        ' image it replaces is disposed.
        ThumbnailImage = CType(Bitmap.FromFile(FileName), Bitmap)
        If picsmall.BackgroundImage IsNot Nothing Then picsmall.BackgroundImage.Dispose()

        If ThumbnailImage.Height > 31 Then
            picsmall.BackgroundImageLayout = ImageLayout.Stretch
            picsmall.BackgroundImage = ThumbnailImage
        Else
            picsmall.BackgroundImageLayout = ImageLayout.Center
            picsmall.BackgroundImage = ThumbnailImage
        End If

        If ThumbnailImage.Height > 151 Then
            picpreview.BackgroundImageLayout = ImageLayout.Stretch
            picpreview.BackgroundImage = ThumbnailImage
        Else
            picpreview.BackgroundImageLayout = ImageLayout.Center
            picpreview.BackgroundImage = ThumbnailImage
        End If

    End Sub

#End Region

#Region "Create Tile"

    Private Sub btncreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncreate.Click

        'Setup Tile Directory Properties and Save Tile to XML
        'Will ask for Apps Directory Path
        Try

            ' In VB, comparing a String with = Nothing treats Nothing as "", so an empty text box
            ' matches here.
            If txtname.Text = Nothing Then
                MsgBox("Please insert a Display Name")
                Exit Sub
            ElseIf txtpath.Text = Nothing Then
                MsgBox("You must enter a File\Directory path")
                Exit Sub
            End If

            'Choose Image Colour
            If txtlogo.Text = Nothing Then
                ' With no image chosen, CheckBox2 is forced on before the tile is built.
                CheckBox2.Checked = True
            End If

        Catch ex As Exception
            MsgBox("Error generating Tile!")
        End Try

        'Set the Browser Path
        Try

            If optweb.Checked = True Then
                ' RestoreDirectory is not set here, so it keeps whatever value the file picker
                ' last gave it.
                OFD.InitialDirectory = Environment.GetFolderPath(SpecialFolder.ProgramFiles)
                OFD.Title = "Select Browser to launch Webpage"
                OFD.Filter = "Browser (*.exe)|*.exe|Browser (*.exe)|*.exe"
                OFD.FilterIndex = 2
                If OFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    TheBrowser = OFD.FileName()

                Else
                    MsgBox("You must choose a Browser to launch the webpage! Tile creation has been cancelled.")
                    ' Leaving here skips both the backup removal and CreateTile, so nothing is
                    ' changed on disk.
                    Exit Sub
                End If

            End If

        Catch ex As Exception

        End Try

        'Backup Stuff
        Try

            If WorkingOnBackup = "True" Then
                ' If opening backup, delete original file if it exists
                If OpenedTileFolder IsNot Nothing Then

                    If Directory.Exists(OpenedTileFolder) Then
                        ' The True argument deletes the folder recursively, with all its contents.
                        Directory.Delete(OpenedTileFolder, True)
                    End If

                    ' This path is rebuilt from the current display name, so only a shortcut under
                    ' that exact name is removed.
                    If File.Exists(Environment.GetFolderPath(SpecialFolder.Programs) & "\" & txtname.Text & " - Modern Tile Maker Generated.lnk") Then
                        File.Delete(Environment.GetFolderPath(SpecialFolder.Programs) & "\" & txtname.Text & " - Modern Tile Maker Generated.lnk")
                    End If

                    ' The backup file is matched by the current display name in the same way.
                    If File.Exists(Application.StartupPath & "\Backups\" & txtname.Text & ".txt") Then
                        File.Delete(Application.StartupPath & "\Backups\" & txtname.Text & ".txt")
                    End If

                End If
            End If
        Catch ex As Exception
            ' Tile creation still continues after this message.
            MsgBox("The current Tile exists but the application was unable to remove it to update new Tile!")
        End Try


        'Create Tile
        CreateTile()

    End Sub

    ' The tile's folder with its image and visual elements, its Start menu shortcut and its backup
    Sub CreateTile()

        Try

            Dim TileFolder As String = Application.StartupPath & "\Tiles\" & txtname.Text
            Directory.CreateDirectory(TileFolder)

            ' The tile image, drawn as the preview shows it. GDI+ is given streams, not paths.
            ThePNG = TileFolder & "\" & txtname.Text & ".png"
            Using TileImage As New Bitmap(150, 150, PixelFormat.Format32bppArgb)
                Using TileGraphics As Graphics = Graphics.FromImage(TileImage)
                    TileGraphics.Clear(CodeToColor(TileBackColor))
                    If txtlogo.Text <> Nothing Then
                        Using LogoStream As New FileStream(txtlogo.Text, FileMode.Open, FileAccess.Read), Logo As Image = Image.FromStream(LogoStream)
                            If Logo.Height > 150 Then
                                TileGraphics.DrawImage(Logo, 0, 0, 150, 150)
                            Else
                                TileGraphics.DrawImage(Logo, (150 - Logo.Width) \ 2, (150 - Logo.Height) \ 2, Logo.Width, Logo.Height)
                            End If
                        End Using
                    End If
                    If chkname.Checked Then
                        Using TextBrush As New SolidBrush(CodeToColor(TileForecolor)), Bottom As New StringFormat With {.LineAlignment = StringAlignment.Far}
                            TileGraphics.DrawString(Label3.Text, Label3.Font, TextBrush, New RectangleF(0, 0, 150, 150), Bottom)
                        End Using
                    End If
                End Using
                Using PNGStream As New FileStream(ThePNG, FileMode.Create)
                    TileImage.Save(PNGStream, ImageFormat.Png)
                End Using
            End Using

            ' The visual elements: the name is in the image, the background is the tile colour
            HTMLCode = "#" & TileBackColor.Replace("-", "")
            Using Manifest As XmlWriter = XmlWriter.Create(TileFolder & "\" & txtname.Text & ".VisualElementsManifest.xml", New XmlWriterSettings With {.Indent = True})
                Manifest.WriteStartElement("Application")
                Manifest.WriteStartElement("VisualElements")
                Manifest.WriteAttributeString("ShowNameOnSquare150x150Logo", "off")
                Manifest.WriteAttributeString("Square150x150Logo", Path.GetFileName(ThePNG))
                Manifest.WriteAttributeString("Square70x70Logo", Path.GetFileName(ThePNG))
                Manifest.WriteAttributeString("ForegroundText", "light")
                Manifest.WriteAttributeString("BackgroundColor", HTMLCode)
                Manifest.WriteEndElement()
                Manifest.WriteEndElement()
            End Using

            ' The Start menu shortcut. A web page is opened by the chosen browser.
            Dim ShortcutPath As String = TileShortcut()
            Dim Shortcut = CreateObject("WScript.Shell").CreateShortcut(ShortcutPath)
            If optweb.Checked = True Then
                Shortcut.TargetPath = TheBrowser
                Shortcut.Arguments = txtpath.Text
            Else
                Shortcut.TargetPath = txtpath.Text
            End If
            Shortcut.Save()

            ' Run as administrator is the RunAsUser bit of the saved shortcut's LinkFlags
            If chkadmin.Checked = True Then
                Dim LinkBytes() As Byte = File.ReadAllBytes(ShortcutPath)
                LinkBytes(21) = LinkBytes(21) Or &H20
                File.WriteAllBytes(ShortcutPath, LinkBytes)
            End If

            ' The backup, one value a line, read again by ListBox1_Click
            Dim TileKind As String = If(optweb.Checked, "Web", If(optdirectory.Checked, "Directory", "File"))
            File.WriteAllLines(Application.StartupPath & "\Backups\" & txtname.Text & ".txt", New String() {txtname.Text, txtpath.Text, txtlogo.Text, TileKind, chkadmin.Checked, chkname.Checked, CheckBox2.Checked, TileBackColor, TileForecolor, TheBrowser})

            If Not ListBox1.Items.Contains(txtname.Text) Then ListBox1.Items.Add(txtname.Text)
            lblpinned.Visible = False
            picpinned.Visible = False
            WorkingOnBackup = "False"

        Catch ex As Exception
            MsgBox("Error generating Tile!")
        End Try

    End Sub

    ' The Start menu shortcut of the tile named in txtname
    Function TileShortcut() As String
        Return Environment.GetFolderPath(SpecialFolder.Programs) & "\" & txtname.Text & " - Modern Tile Maker Generated.lnk"
    End Function

    ' Turns a colour code such as "2A-29-29-" back into its colour
    Function CodeToColor(ByVal Code As String) As Color
        Return ColorTranslator.FromHtml("#" & Code.Replace("-", ""))
    End Function

    ' Opens a created tile from its backup to edit it
    Private Sub ListBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.Click

        If ListBox1.SelectedItem Is Nothing Then Exit Sub

        Try

            Dim Backup() As String = File.ReadAllLines(Application.StartupPath & "\Backups\" & ListBox1.SelectedItem & ".txt")

            txtname.Text = Backup(0)
            ' Changing the kind clears the path, so the path comes after it
            Select Case Backup(3)
                Case "Web" : optweb.Checked = True
                Case "Directory" : optdirectory.Checked = True
                Case Else : optfile.Checked = True
            End Select
            txtpath.Text = Backup(1)
            chkadmin.Checked = Backup(4)
            chkname.Checked = Backup(5)
            CheckBox2.Checked = Backup(6)
            txtlogo.Text = Backup(2)
            If picsmall.BackgroundImage IsNot Nothing Then picsmall.BackgroundImage.Dispose()
            picpreview.BackgroundImage = Nothing
            picsmall.BackgroundImage = Nothing
            If txtlogo.Text <> Nothing Then ShowTileImage(txtlogo.Text)

            TileBackColor = Backup(7)
            picpreview.BackColor = CodeToColor(TileBackColor)
            picsmall.BackColor = CodeToColor(TileBackColor)
            TileForecolor = Backup(8)
            Label3.ForeColor = CodeToColor(TileForecolor)
            TheBrowser = Backup(9)

            ' Pinning again replaces this tile
            WorkingOnBackup = "True"
            OpenedTileFolder = Application.StartupPath & "\Tiles\" & txtname.Text

            Dim Pinned As Boolean = File.Exists(TileShortcut())
            lblpinned.Visible = Not Pinned
            picpinned.Visible = Not Pinned

        Catch ex As Exception
            MsgBox("Unable to open the Tile backup!")
        End Try

    End Sub

    ' The Start screen reads a tile again when its shortcut changes
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        Dim Programs As String = Environment.GetFolderPath(SpecialFolder.Programs) & "\"
        For Each Shortcut As String In Directory.GetFiles(Programs, "* - Modern Tile Maker Generated.lnk")
            ' Joined again by name: off Windows the Programs folder is empty, and the paths found in
            ' "\" begin "\\", which reads as a network share.
            File.SetLastWriteTime(Programs & Path.GetFileName(Shortcut), Now)
        Next

    End Sub

    Private Sub thumbpicker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumbpicker.Click

        Dim colourpicker As New ColorDialog()

        If colourpicker.ShowDialog() = Windows.Forms.DialogResult.OK Then
            picpreview.BackColor = colourpicker.Color
            picsmall.BackColor = colourpicker.Color
            SelectedColor = colourpicker.Color
            ' The channels pass through strings and are converted back with CInt. Their 0–255
            ' range always fits.
            RCode = CStr(SelectedColor.R)
            GCode = CStr(SelectedColor.G)
            BCode = CStr(SelectedColor.B)
            BackColorCode(RCode, GCode, BCode)
        Else
            Exit Sub
        End If


    End Sub

    ' Used to send the hex code to the tile properties
    Sub BackColorCode(ByVal R As String, ByVal G As String, ByVal B As String)

        ' The colour comes from FromArgb, so it is never a named colour and ToHtml returns
        ' "#RRGGBB". That fixed six-digit form is what the Substring calls below rely on.
        HTMLPreCode = ColorTranslator.ToHtml(Color.FromArgb(CInt(R), CInt(G), CInt(B)))
        HTMLPreCode = HTMLPreCode.Replace("#", "")

        'Carries the new string
        Dim Red As String = HTMLPreCode.Substring(0, 2) ' Takes 2 characters from string (index, length)
        Dim Green As String = HTMLPreCode.Substring(2, 2)
        Dim Blue As String = HTMLPreCode.Substring(4, 2)

        ' For example, (42, 41, 41) gives "#2A2929", which becomes "2A-29-29-". This is the same
        ' two-digits-plus-dash format as TileForecolor.
        TileBackColor = Red & "-" & Green & "-" & Blue & "-"

    End Sub

    ' These buttons control the preselected tile colours and backgrounds
    Private Sub thumb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb1.Click
        ' This sets TileBackColor directly and leaves SelectedColor as it was.
        TileBackColor = "FF-FF-FF-"
        picpreview.BackColor = Color.White
        picsmall.BackColor = Color.White
    End Sub
    Private Sub thumb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb2.Click

        SelectedColor = Color.FromArgb(42, 41, 41)
        RCode = CStr(SelectedColor.R)
        GCode = CStr(SelectedColor.G)
        BCode = CStr(SelectedColor.B)
        BackColorCode(RCode, GCode, BCode)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor

    End Sub
    Private Sub thumb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb3.Click
        ' As with thumb1, SelectedColor is not updated here.
        TileBackColor = "00-00-00-"
        picpreview.BackColor = Color.Black
        picsmall.BackColor = Color.Black
    End Sub
    Private Sub thumb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb4.Click

        SelectedColor = Color.FromArgb(99, 47, 0)
        RCode = CStr(SelectedColor.R)
        GCode = CStr(SelectedColor.G)
        BCode = CStr(SelectedColor.B)
        BackColorCode(RCode, GCode, BCode)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb5.Click
        SelectedColor = Color.FromArgb(176, 30, 0)
        RCode = CStr(SelectedColor.R)
        GCode = CStr(SelectedColor.G)
        BCode = CStr(SelectedColor.B)
        BackColorCode(RCode, GCode, BCode)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb6.Click
        SelectedColor = Color.FromArgb(174, 17, 61)
        RCode = CStr(SelectedColor.R)
        GCode = CStr(SelectedColor.G)
        BCode = CStr(SelectedColor.B)
        BackColorCode(RCode, GCode, BCode)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb7.Click
        SelectedColor = Color.FromArgb(255, 29, 119)
        RCode = CStr(SelectedColor.R)
        GCode = CStr(SelectedColor.G)
        BCode = CStr(SelectedColor.B)
        BackColorCode(RCode, GCode, BCode)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb8.Click
        SelectedColor = Color.FromArgb(255, 118, 188)
        RCode = CStr(SelectedColor.R)
        GCode = CStr(SelectedColor.G)
        BCode = CStr(SelectedColor.B)
        BackColorCode(RCode, GCode, BCode)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb9.Click
        SelectedColor = Color.FromArgb(244, 242, 0)
        RCode = CStr(SelectedColor.R)
        GCode = CStr(SelectedColor.G)
        BCode = CStr(SelectedColor.B)
        BackColorCode(RCode, GCode, BCode)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb10.Click
        SelectedColor = Color.FromArgb(225, 183, 0)
        RCode = CStr(SelectedColor.R)
        GCode = CStr(SelectedColor.G)
        BCode = CStr(SelectedColor.B)
        BackColorCode(RCode, GCode, BCode)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thumb11.Click
        SelectedColor = Color.FromArgb(255, 152, 29)
        RCode = CStr(SelectedColor.R)
        GCode = CStr(SelectedColor.G)
        BCode = CStr(SelectedColor.B)
        BackColorCode(RCode, GCode, BCode)
        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub

#End Region

End Class
