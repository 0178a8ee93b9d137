' Handles the swatch, colour-picker and option controls of the main form. Each swatch click sets
' SelectedColor and copies its red, green and blue parts into RCode, GCode and BCode. Thumb
' swatches then pass those parts to BackColorCode and paint both preview boxes. Txt swatches
' recolour Label3 and store a dashed hex string in AppSettings.TileForecolor through
' ForeColorCode. Both kinds share SelectedColor and the three code fields, so most picks of either
' kind overwrite what the other stored. The remaining handlers filter the display name as it is
' typed, toggle the logo and admin controls, and open pages in the browser.
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every thumb handler follows the same order: it fills the code fields from SelectedColor,
    ''' calls BackColorCode, and only then gives both preview boxes the colour. It never touches
    ''' Label3 or TileForecolor.
    ''' </summary>
    Private Sub thumb12_Click(sender As Object, e As EventArgs) Handles thumb12.Click
        SelectedColor = Color.FromArgb(255, 125, 35)
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        BackColorCode(RCode, GCode, BCode)

        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    ''' <summary>
    ''' Same steps as thumb12; these handlers differ only in the constant passed to Color.FromArgb.
    ''' </summary>
    Private Sub thumb13_Click(sender As Object, e As EventArgs) Handles thumb13.Click
        SelectedColor = Color.FromArgb(145, 209, 0)
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        BackColorCode(RCode, GCode, BCode)

        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor


    End Sub
    Private Sub thumb14_Click(sender As Object, e As EventArgs) Handles thumb14.Click
        SelectedColor = Color.FromArgb(25, 153, 0)
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        BackColorCode(RCode, GCode, BCode)

        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb15_Click(sender As Object, e As EventArgs) Handles thumb15.Click
        SelectedColor = Color.FromArgb(0, 216, 204)
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        BackColorCode(RCode, GCode, BCode)

        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb16_Click(sender As Object, e As EventArgs) Handles thumb16.Click
        SelectedColor = Color.FromArgb(0, 164, 164)
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        BackColorCode(RCode, GCode, BCode)

        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb17_Click(sender As Object, e As EventArgs) Handles thumb17.Click
        SelectedColor = Color.FromArgb(38, 115, 236)
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        BackColorCode(RCode, GCode, BCode)

        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb18_Click(sender As Object, e As EventArgs) Handles thumb18.Click
        SelectedColor = Color.FromArgb(0, 106, 193)
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        BackColorCode(RCode, GCode, BCode)

        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb19_Click(sender As Object, e As EventArgs) Handles thumb19.Click
        SelectedColor = Color.FromArgb(114, 0, 172)
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        BackColorCode(RCode, GCode, BCode)

        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    Private Sub thumb20_Click(sender As Object, e As EventArgs) Handles thumb20.Click
        SelectedColor = Color.FromArgb(141, 24, 200)
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        BackColorCode(RCode, GCode, BCode)

        picpreview.BackColor = SelectedColor
        picsmall.BackColor = SelectedColor
    End Sub
    '-----------------------------------------ForeColor Handles here-------------------------------------------------------------------
    Private Sub txtpicker_Click(sender As Object, e As EventArgs) Handles txtpicker.Click
        ' The dialog is created anew on each click, so it opens on its default colour rather than
        ' on the last colour picked.
        Dim CD As New ColorDialog()
        ' Cancelling leaves SelectedColor, the code fields, Label3 and TileForecolor as they were.
        If CD.ShowDialog = Windows.Forms.DialogResult.OK Then
            SelectedColor = CD.Color
            Label3.ForeColor = CD.Color
            RCode = SelectedColor.R
            GCode = SelectedColor.G
            BCode = SelectedColor.B

            ForeColorCode(RCode, GCode, BCode)

        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Builds the stored text-colour string from three channel values, each of which must convert
    ''' to an integer from 0 to 255.
    ''' </summary>
    Sub ForeColorCode(ByVal R As String, ByVal G As String, ByVal B As String)
        ' The string arguments are converted implicitly to integers. A non-numeric value fails the
        ' conversion, and an out-of-range value makes FromArgb throw.
        HTMLPreCodeF = ColorTranslator.ToHtml(Color.FromArgb(R, G, B))
        ' A colour made with FromArgb comes back from ToHtml as '#' plus six hex digits. With '#'
        ' removed, each Substring takes exactly two digits per channel.
        HTMLPreCodeF = HTMLPreCodeF.Replace("#", "")
        Dim Red As String = HTMLPreCodeF.Substring(0, 2)
        Dim Green As String = HTMLPreCodeF.Substring(2, 2)
        Dim Blue As String = HTMLPreCodeF.Substring(4, 2)
        ' For 255, 125, 35 the HTML code is #FF7D23, so the stored value is FF-7D-23-, with a dash
        ' after every channel including the last.
        AppSettings.TileForecolor = Red + "-" + Green + "-" + Blue + "-"
    End Sub
    ''' <summary>
    ''' The txt handlers are the text-colour counterpart of the thumb handlers. They recolour Label3
    ''' and write TileForecolor, but never call BackColorCode or change the preview boxes.
    ''' </summary>
    Private Sub txt20_Click(sender As Object, e As EventArgs) Handles txt20.Click
        SelectedColor = Color.FromArgb(141, 24, 200)

        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt19_Click(sender As Object, e As EventArgs) Handles txt19.Click
        SelectedColor = Color.FromArgb(114, 0, 172)

        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt18_Click(sender As Object, e As EventArgs) Handles txt18.Click
        SelectedColor = Color.FromArgb(0, 106, 193)

        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt17_Click(sender As Object, e As EventArgs) Handles txt17.Click
        SelectedColor = Color.FromArgb(38, 115, 236)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt16_Click(sender As Object, e As EventArgs) Handles txt16.Click
        SelectedColor = Color.FromArgb(0, 164, 164)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt15_Click(sender As Object, e As EventArgs) Handles txt15.Click
        SelectedColor = Color.FromArgb(0, 216, 204)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt14_Click(sender As Object, e As EventArgs) Handles txt14.Click
        SelectedColor = Color.FromArgb(25, 153, 0)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt13_Click(sender As Object, e As EventArgs) Handles txt13.Click
        SelectedColor = Color.FromArgb(145, 209, 0)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt12_Click(sender As Object, e As EventArgs) Handles txt12.Click
        SelectedColor = Color.FromArgb(255, 125, 35)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    ''' <summary>
    ''' Same pattern as txt20, with only the constant differing.
    ''' </summary>
    Private Sub txt11_Click(sender As Object, e As EventArgs) Handles txt11.Click
        SelectedColor = Color.FromArgb(255, 152, 29)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt10_Click(sender As Object, e As EventArgs) Handles txt10.Click
        SelectedColor = Color.FromArgb(225, 183, 0)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt9_Click(sender As Object, e As EventArgs) Handles txt9.Click
        SelectedColor = Color.FromArgb(244, 242, 0)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt8_Click(sender As Object, e As EventArgs) Handles txt8.Click
        SelectedColor = Color.FromArgb(255, 118, 188)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt7_Click(sender As Object, e As EventArgs) Handles txt7.Click
        SelectedColor = Color.FromArgb(255, 29, 119)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt6_Click(sender As Object, e As EventArgs) Handles txt6.Click
        SelectedColor = Color.FromArgb(174, 17, 61)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt5_Click(sender As Object, e As EventArgs) Handles txt5.Click
        SelectedColor = Color.FromArgb(176, 30, 0)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt4_Click(sender As Object, e As EventArgs) Handles txt4.Click
        SelectedColor = Color.FromArgb(99, 47, 0)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt3_Click(sender As Object, e As EventArgs) Handles txt3.Click
        ' Black is written directly in the format ForeColorCode produces. SelectedColor and the
        ' code fields are not updated, so they keep the previous pick.
        AppSettings.TileForecolor = "00-00-00-"
        Label3.ForeColor = Color.Black
    End Sub
    Private Sub txt2_Click(sender As Object, e As EventArgs) Handles txt2.Click
        SelectedColor = Color.FromArgb(42, 41, 41)
        Label3.ForeColor = SelectedColor
        RCode = SelectedColor.R
        GCode = SelectedColor.G
        BCode = SelectedColor.B

        ForeColorCode(RCode, GCode, BCode)

    End Sub
    Private Sub txt1_Click(sender As Object, e As EventArgs) Handles txt1.Click
        ' Like txt3, this writes the setting string directly and leaves SelectedColor and the code
        ' fields unchanged.
        AppSettings.TileForecolor = "FF-FF-FF-"
        Label3.ForeColor = Color.White
    End Sub

    ''' <summary>
    ''' Checking the box removes the logo: it clears the path text, drops both preview images, and
    ''' locks the logo controls so no new logo can be chosen.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            txtlogo.Text = ""
            ' The image is disposed before both references are cleared, so neither box keeps an
            ' image that has already been released.
            If picsmall.BackgroundImage IsNot Nothing Then picsmall.BackgroundImage.Dispose()
            picpreview.BackgroundImage = Nothing
            picsmall.BackgroundImage = Nothing

            txtlogo.Enabled = False
            btnlogo.Enabled = False

        Else
            ' Unchecking only unlocks the controls; the cleared path and images are not brought
            ' back.
            txtlogo.Enabled = True
            btnlogo.Enabled = True

        End If
    End Sub
    ''' <summary>
    ''' Strips every character not found in AppSettings.ValidChars, copies the result into the
    ''' preview label, and keeps the caret where the user was typing.
    ''' </summary>
    Private Sub txtname_TextChanged(sender As Object, e As EventArgs) Handles txtname.TextChanged
        Dim input As String = txtname.Text
        Dim SelStart As Integer = txtname.SelectionStart

        Dim modified As Boolean = False
        Dim RemovedBeforeCaret As Integer = 0
        ' The loop walks the text as it was before filtering. Replace removes all copies of a bad
        ' character at once, but each copy is still visited, so every removed position is counted.
        For i As Integer = 0 To (txtname.Text.Length - 1)
            Dim CharAt As String = txtname.Text.Substring(i, 1)
            If (AppSettings.ValidChars.Contains(CharAt) = False) Then
                input = input.Replace(CharAt, String.Empty)
                modified = True
                ' For example, typing an invalid character at the end of "ab" gives caret 3. One
                ' removal before the caret leaves "ab" with the caret at 2.
                If i < SelStart Then RemovedBeforeCaret += 1
            End If
        Next

        ' Assigning Text can raise TextChanged again. That nested run finds nothing to remove, and
        ' the selection this call sets afterwards is the one that remains.
        txtname.Text = input

        ' The two leading spaces pad the name inside the preview label.
        Label3.Text = "  " + input
        If Not modified Then
            ' Setting Text moves the caret, so it is put back even when nothing was removed.
            Me.txtname.Select(SelStart, 0)
        Else
            ' The caret moves back one place for each character removed before it.
            Me.txtname.Select((SelStart - RemovedBeforeCaret), 0)
        End If
    End Sub
    ''' <summary>
    ''' The path is cleared whenever the target type changes, because a path of the old type no
    ''' longer fits.
    ''' </summary>
    Private Sub optfile_CheckedChanged(sender As Object, e As EventArgs) Handles optfile.CheckedChanged
        If txtpath.Text IsNot Nothing Then txtpath.Text = Nothing

        If optfile.Checked = True Then
            chkadmin.Enabled = True
        Else
            chkadmin.Enabled = False
        End If
    End Sub
    Private Sub optdirectory_CheckedChanged(sender As Object, e As EventArgs) Handles optdirectory.CheckedChanged
        If txtpath.Text IsNot Nothing Then txtpath.Text = Nothing

        If optdirectory.Checked = True Then
            ' The admin box is unchecked as well as disabled, so a directory target never keeps an
            ' admin setting left over from a file target.
            chkadmin.Checked = False
            chkadmin.Enabled = False
        Else
            chkadmin.Enabled = True
        End If
    End Sub
    Private Sub optweb_CheckedChanged(sender As Object, e As EventArgs) Handles optweb.CheckedChanged
        If txtpath.Text IsNot Nothing Then txtpath.Text = Nothing

        ' A web page opens in a browser, so it has no admin setting either.
        If optweb.Checked = True Then
            ' This handler has no else branch. When the web option is left, chkadmin is set by the
            ' newly checked option's own handler.
            chkadmin.Checked = False
            chkadmin.Enabled = False
        End If
    End Sub
    Private Sub chkname_CheckedChanged(sender As Object, e As EventArgs) Handles chkname.CheckedChanged
        ' The preview shows the display name only while it is to be shown on the tile.
        Label3.Visible = chkname.Checked
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        OpenPage(AppSettings.DonatePage)
    End Sub
    ''' <summary>
    ''' The same page opens from both the picture box and the lbltwc label.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click, lbltwc.Click
        OpenPage(AppSettings.MakerPage)
    End Sub
    Sub OpenPage(ByVal Page As String)
        ' The page opens in the default browser; without one the user is told so.
        Try
            ' Passing a page address to Process.Start opens it through the shell. Any failure, not
            ' only a missing browser, ends in the message box.
            Process.Start(Page)
        Catch ex As Exception
            MsgBox("Unable to open " & Page)
        End Try
    End Sub

End Class
