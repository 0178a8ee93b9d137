<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlthumbs As System.Windows.Forms.Panel
    Friend WithEvents thumb20 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb19 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb18 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb17 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb16 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb15 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb5 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb14 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb13 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb12 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb11 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb10 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb9 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb8 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb7 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb6 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb4 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb3 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb2 As System.Windows.Forms.PictureBox
    Friend WithEvents thumb1 As System.Windows.Forms.PictureBox
    Friend WithEvents thumbpicker As System.Windows.Forms.PictureBox
    Friend WithEvents picpreview As System.Windows.Forms.PictureBox
    Friend WithEvents lbltitle As System.Windows.Forms.Label
    Friend WithEvents grp1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnlogo As System.Windows.Forms.Button
    Friend WithEvents btnpath As System.Windows.Forms.Button
    Friend WithEvents lblogo2 As System.Windows.Forms.Label
    Friend WithEvents lbllogo As System.Windows.Forms.Label
    Friend WithEvents txtlogo As System.Windows.Forms.TextBox
    Friend WithEvents lblpath As System.Windows.Forms.Label
    Friend WithEvents txtpath As System.Windows.Forms.TextBox
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents chkadmin As System.Windows.Forms.CheckBox
    Friend WithEvents chkname As System.Windows.Forms.CheckBox
    Friend WithEvents lbltilecolor As System.Windows.Forms.Label
    Friend WithEvents grp3 As System.Windows.Forms.GroupBox
    Friend WithEvents btncreate As System.Windows.Forms.Button
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents lbltwc As Label
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents picsmall As PictureBox
    Friend WithEvents picborder As PictureBox
    Friend WithEvents imgicon As ImageList
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtpicker As PictureBox
    Friend WithEvents txt20 As PictureBox
    Friend WithEvents txt19 As PictureBox
    Friend WithEvents txt18 As PictureBox
    Friend WithEvents txt17 As PictureBox
    Friend WithEvents txt16 As PictureBox
    Friend WithEvents txt15 As PictureBox
    Friend WithEvents txt5 As PictureBox
    Friend WithEvents txt14 As PictureBox
    Friend WithEvents txt13 As PictureBox
    Friend WithEvents txt12 As PictureBox
    Friend WithEvents txt11 As PictureBox
    Friend WithEvents txt10 As PictureBox
    Friend WithEvents txt9 As PictureBox
    Friend WithEvents txt8 As PictureBox
    Friend WithEvents txt7 As PictureBox
    Friend WithEvents txt6 As PictureBox
    Friend WithEvents txt4 As PictureBox
    Friend WithEvents txt3 As PictureBox
    Friend WithEvents txt2 As PictureBox
    Friend WithEvents txt1 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents optdirectory As RadioButton
    Friend WithEvents optfile As RadioButton
    Friend WithEvents FBD As FolderBrowserDialog
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents lblpinned As Label
    Friend WithEvents picpinned As PictureBox
    Friend WithEvents OFD As OpenFileDialog
    Friend WithEvents PFD As OpenFileDialog
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents optweb As RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents TT As System.Windows.Forms.ToolTip
End Class
